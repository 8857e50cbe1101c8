' Gives the application's forms access to its OLE DB data: the tractor, tyre, condition and
' prediction tables go through m_ConString_Read for reads and m_ConString_Write for writes, while
' messages, control captions, list titles and report template texts come from a second store
' reached with m_ConString_DDFF. Each method opens its own connection, builds SQL text with
' positional "?" placeholders, adds one parameter per placeholder in the same order, and closes
' the connection in Finally. Read methods copy result columns by ordinal into form controls
' through getReaderValue and getReaderString. Write methods turn text boxes into numbers with
' Val(DecimalPoint(...)) and replace commas with AnulaComma before INSERT or UPDATE. Problems
' reach the user as message boxes: an exception shows its own message, a connection that is not
' open shows the localised NOCONNECT text from LeeMensaje, and write results show INSERTOK/KO,
' UPDATEOK/KO or DELETEOK/KO through MessageTimeOut.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Module vbmBaseDatos

    ''' <summary>
    ''' Module-level SQL client objects; the methods below create their own local OleDb connection,
    ''' command and reader objects in each call and do not go through these.
    ''' </summary>
    Dim myC As SqlConnection

    Dim mCm As SqlCommand

    Dim myR As SqlDataReader

    Dim res As String

    ''' <summary>
    ''' Opens a connection to the catalogue database and reports the state in a message box; if Open
    ''' throws, the exception text is shown instead, and Finally closes the connection in both
    ''' cases.
    ''' </summary>
    Public Sub TestConnect()

        ' Uses the read connection string, so this tests only the catalogue database and says
        ' nothing about the DDFF store used for messages and captions.
        Dim db_con As New OleDbConnection(m_ConString_Read)

        Try

            db_con.Open()

            ' Open either succeeds or throws, so the Else branch is reached only if the connection
            ' reports another state after returning.
            If db_con.State = ConnectionState.Open Then

                MsgBox("Connected")

            Else

                MsgBox("Not Connected!")
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            ' Closing in Finally also runs when Open failed; OleDbConnection.Close on a connection
            ' that never opened does nothing and does not throw.
            db_con.Close()

        End Try

    End Sub

    ' Buscar en la BBDD de los Tractores

    Public Sub Buscar_BBDD(ByVal NombreTabla As String, ByVal txtRefer As String,
                           ByVal txtModelo As String, ByVal txtTipo As String, ByVal txtMarca As String,
                           ByVal txtRefTra As String, ByVal txtRefNeT As String, ByVal txtRefNeD As String,
                           ByVal txtRefCond As String,
                           ByRef myDataGrid As DataGridView, ByVal txtRefSelected As String)

        ' Builds a filtered SELECT over NombreTabla, binds the rows to myDataGrid and selects one
        ' row: the row whose first cell equals txtRefSelected, or the first row when
        ' txtRefSelected is empty. Filters that are empty strings add nothing, so with every
        ' filter empty the whole table is listed, ordered by cod_referencia.
        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        ' Index of the grid row to make current when the caller asks to reselect a known
        ' reference.
        Dim INDICE As Integer

        Dim sqString As String
        ' Stays True until the first condition is appended; it decides whether the next condition
        ' opens with " WHERE " or is joined with " OR ".
        Dim primerWhere As Boolean
        ' The command is created from db_con, so it is already tied to this connection and only
        ' needs its text set once the connection is open.
        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' The table name is placed in the SQL text itself; the branches below compare it to the
        ' exact strings "NeumatiTra", "NeumatiDel", "Tractores" and "Predicciones", so any other
        ' name gets only the reference filter.
        sqString = "SELECT * FROM " + NombreTabla

        primerWhere = True

        ' The reference filter applies to every table and, being tested first, is always the
        ' condition that opens the WHERE clause when it is present.
        If txtRefer <> "" Then

            If primerWhere Then
                primerWhere = False
                sqString = sqString & " WHERE "

            End If

            ' Each "?" receives its value in the next line; OLE DB binds parameters by position,
            ' so the Parameters collection must be filled in the same order the placeholders
            ' appear in the text.
            sqString = sqString & "cod_referencia LIKE ?"
            ' Surrounding the text with % turns the test into a substring match, e.g. "R1" matches
            ' "R1", "XR1" and "R12".
            db_cmd.Parameters.AddWithValue("?", "%" & txtRefer & "%")

        End If

        ' Model, type and brand filters apply to the tyre tables, and the model filter to Tractores,
        ' whose list passes no type or brand; for other tables these texts are ignored.
        If NombreTabla = "NeumatiTra" Or NombreTabla = "NeumatiDel" Or NombreTabla = "Tractores" Then

            ' Each filter below follows the same pattern: open the WHERE clause if it is the first
            ' condition, otherwise append with OR, then add its parameter.
            If txtModelo <> "" Then

                ' Conditions are joined with OR, so a row appears when it matches any one filled
                ' filter. Example: reference "A" and model "B" give "WHERE cod_referencia LIKE ?
                ' OR cod_modelo LIKE ?" with parameters "%A%" and "%B%", returning rows whose
                ' reference contains A or whose model contains B.
                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_modelo LIKE ?"

                Else
                    sqString = sqString & " OR cod_modelo LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtModelo & "%")

            End If

            If txtTipo <> "" Then

                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_tipo LIKE ?"

                Else
                    sqString = sqString & " OR cod_tipo LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtTipo & "%")

            End If

            If txtMarca <> "" Then

                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_marca LIKE ?"

                Else
                    sqString = sqString & " OR cod_marca LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtMarca & "%")

            End If

        End If

        ' Prediction searches filter on the four referenced catalogue keys stored in each
        ' prediction row, joined with OR like the other filters.
        If NombreTabla = "Predicciones" Then

            ' These four texts are ignored for every other table, just as model, type and brand
            ' are ignored for Predicciones.
            If txtRefTra <> "" Then

                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_RefTrac LIKE ?"

                Else
                    sqString = sqString & " OR cod_RefTrac LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtRefTra & "%")

            End If

            If txtRefNeT <> "" Then

                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_RefNeuTra LIKE ?"

                Else
                    sqString = sqString & " OR cod_RefNeuTra LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtRefNeT & "%")

            End If

            If txtRefNeD <> "" Then

                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_RefNeuDel LIKE ?"

                Else
                    sqString = sqString & " OR cod_RefNeuDel LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtRefNeD & "%")

            End If

            If txtRefCond <> "" Then

                If primerWhere Then
                    primerWhere = False
                    sqString = sqString & " WHERE cod_RefCondi LIKE ?"

                Else
                    sqString = sqString & " OR cod_RefCondi LIKE ?"

                End If
                db_cmd.Parameters.AddWithValue("?", "%" & txtRefCond & "%")

            End If

        End If

        ' Every searched table is expected to have cod_referencia, since both the first filter and
        ' this ordering use it.
        sqString = sqString & " ORDER BY cod_referencia"

        Try

            db_con.Open()

            ' Fill the table:
            If db_con.State = ConnectionState.Open Then

                ' The command text is assigned only now, after all parameters have been added in
                ' placeholder order.
                db_cmd.CommandText = sqString

                db_Adap.SelectCommand = db_cmd

                ' The connection is already open, so Fill uses it and leaves it open; the Finally
                ' block closes it.
                db_Adap.Fill(tablaCpy)

                ' Each search binds a new DataTable, replacing whatever the grid showed before.
                myDataGrid.DataSource = tablaCpy

                ' With no rows nothing is selected and the grid does not take focus.
                If myDataGrid.Rows.Count > 0 Then
                    ' Without a reference to restore, the first row is selected and focus moves to
                    ' the grid.
                    If txtRefSelected = "" Then
                        myDataGrid.Rows.Item(0).Selected = True
                        myDataGrid.Select()
                    Else

                        ' indexReferencia also clears the selection of every row; the row found
                        ' becomes the current one, so only it stays highlighted.
                        INDICE = indexReferencia(myDataGrid, txtRefSelected)

                        ' Setting CurrentCell to the first column of the found row moves the
                        ' grid's current position there; if the reference was not found
                        ' indexReferencia returns 0, so the first row becomes current.
                        myDataGrid.CurrentCell = myDataGrid.Rows(INDICE).Cells(0)
                        myDataGrid.Rows(INDICE).Selected = True

                        myDataGrid.Select()

                    End If

                End If

            Else

                ' Reached only when the connection is not open; the message text is fetched from
                ' the DDFF store and nothing is shown if that lookup finds no text.
                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Walks every row of the grid, clearing each row's selection, and returns the index of the
    ''' last row whose first cell, trimmed, equals txtRefSelected trimmed. When no row matches it
    ''' returns 0, the same value as a match on the first row. Example: first cells "A", "B ", "B"
    ''' with txtRefSelected "B" give 2, because the loop does not stop at the first match.
    ''' </summary>
    Private Function indexReferencia(ByRef dataGV As DataGridView, ByVal txtRefSelected As String) As Integer

        Dim INDICE As Integer = 0

        ' With zero rows the loop body never runs and 0 is returned; Buscar_BBDD calls this only
        ' after checking that the grid has rows.
        For rec As Integer = 0 To dataGV.Rows.Count - 1  ' Revisión 401

            dataGV.Rows.Item(rec).Selected = False

            ' Trimming both sides lets a stored "R1 " match a typed "R1".
            If Trim(CType(dataGV.Rows(rec).Cells(0).Value, String)) = Trim(txtRefSelected) Then

                ' A later match overwrites an earlier one, so duplicates resolve to the last row.
                INDICE = rec

            End If

        Next 'rec

        ' The caller uses the index directly with Rows(INDICE), so it must be within the grid's
        ' row range.
        Return INDICE

    End Function

    Public Function Actualizar_Tabla(ByVal Adodc As DataSet, ByVal xti_TipOpera As String, ByRef Refrescar As Boolean) As Boolean

    End Function

    ''' <summary>
    ''' Returns True when NombreTabla already holds a row whose cod_referencia equals ValorCodigo
    ''' exactly (no wildcards, unlike the LIKE search). A False result also comes back when the
    ''' connection fails or the query throws, so False means "not found or not checked".
    ''' </summary>
    Public Function ClaveDuplicada(ByVal NombreTabla As String, ByVal ValorCodigo As String) As Boolean

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim exis As Boolean

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' The table name is part of the SQL text; only the reference value travels as a parameter.
        sqString = "SELECT * FROM " + NombreTabla + " where cod_referencia = ?"
        db_cmd.Parameters.AddWithValue("?", ValorCodigo)

        ' Starting False means every path other than a returned row yields False.
        exis = False

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                ' HasRows only tests for existence; no row is read.
                If db_cmd_reader.HasRows Then

                    exis = True

                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

        ' The result is decided inside the Try; the Finally close runs before the value is
        ' returned.
        Return exis

    End Function

    ''' <summary>
    ''' Fetches the caption for one control of one form in one language from IdioControl in the DDFF
    ''' store, returning True and setting Titulo when a row matches. With no match the function
    ''' keeps its default False and Titulo keeps the value the caller passed in; with several
    ''' matches the last row read wins.
    ''' </summary>
    Public Function RegIdioma(ByVal Formulario As String, ByVal Control As String, ByVal Indice As Integer, ByVal TipControl As String, ByVal Idioma As String, ByRef Titulo As String) As Boolean

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        ' Captions live in the DDFF store, not in the catalogue database.
        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        sqString = "SELECT des_titulo From IdioControl"
        sqString = sqString & " where cod_formulario = ?"
        sqString = sqString & " and cod_control = ?"
        ' Indice is an Integer written into the text as a number, so it has no placeholder; the
        ' four parameters added below therefore bind, in order, to form, control, control type and
        ' language.
        sqString = sqString & " and num_indice = " & Indice
        sqString = sqString & " and cod_TipControl = ?"
        sqString = sqString & " and cod_idioma = ?"

        ' Parameter order must stay form, control, type, language to line up with the four "?" in
        ' the text.
        db_cmd.Parameters.AddWithValue("?", Formulario)
        db_cmd.Parameters.AddWithValue("?", Control)
        db_cmd.Parameters.AddWithValue("?", TipControl)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ' The return value is set before reading the column, so if GetString throws
                    ' (for a NULL title) the function still returns True while Titulo is left
                    ' unchanged and the exception message is shown.
                    RegIdioma = True
                    Titulo = db_cmd_reader.GetString(0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Loads the tractor whose reference is in txtRefer into the tractor form's text boxes.
    ''' Declared without a return type, so it returns an Object: True when a row was read, otherwise
    ''' Nothing. Column ordinals 1 to 10 below follow the SELECT list; column 0, the reference, is
    ''' not copied back because the form already holds it.
    ''' </summary>
    Public Function Select_Tractor(ByRef m_frm As frmTractores)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        ' Tractor data is read from the catalogue database through the read connection string.
        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913
        sqString = "SELECT cod_referencia, cod_modelo, qnu_potencia, qnu_PesEjeTra, qnu_PesEjeDel, qnu_PesEstTot,"
        sqString = sqString & " qnu_Batalla, qnu_AltEngan, qnu_AbsCentMas, qnu_RelMecani, txt_descripcion From Tractores"
        sqString = sqString & " where cod_referencia = ?"
        ' The lookup key is the reference typed or shown in txtRefer, compared exactly.
        db_cmd.Parameters.AddWithValue("?", m_frm.txtRefer.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                ' cod_referencia is the lookup key, so at most one row is normally expected; if
                ' several match, the last one's values remain in the controls.
                While db_cmd_reader.Read()

                    Select_Tractor = True

                    ' Text columns go through getReaderString, which yields "" for a NULL or
                    ' non-string column instead of throwing.
                    m_frm.txtModelo.Text = getReaderString(db_cmd_reader, 1)

                    'E0109

                    m_frm.txtPoten.Text = getReaderValue(db_cmd_reader, 2)

                    ' Numeric columns go through getReaderValue, which returns the raw column
                    ' value; assigning it to Text converts it to its string form.
                    m_frm.txtPesEjeTra.Text = getReaderValue(db_cmd_reader, 3)
                    m_frm.txtPesEjeDel.Text = getReaderValue(db_cmd_reader, 4)

                    m_frm.txtPesTot.Text = getReaderValue(db_cmd_reader, 5)
                    m_frm.txtBatalla.Text = getReaderValue(db_cmd_reader, 6)
                    m_frm.txtAltEng.Text = getReaderValue(db_cmd_reader, 7)
                    m_frm.txtCentMasa.Text = getReaderValue(db_cmd_reader, 8)

                    m_frm.txtRelMeca.Text = getReaderValue(db_cmd_reader, 9)

                    ' If the SELECT list is reordered, every ordinal in this block must be
                    ' renumbered to match.
                    m_frm.txtDescr.Text = getReaderString(db_cmd_reader, 10)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Loads the rear tyre whose reference is in txtRef into frmNeumaTra. Returns True as an Object
    ''' when a row was read, otherwise Nothing. Ordinals 1 to 12 follow the 13-column SELECT list;
    ''' column 0 is the key and is not copied.
    ''' </summary>
    Public Function Select_NeumaticoTrasero(ByRef m_frm As frmNeumaTra)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913
        sqString = "SELECT cod_referencia, cod_tipo, cod_marca, cod_modelo, qnu_anchobalon, qnu_diameLlanta, qnu_pulgadas,"
        sqString = sqString & " qnu_diameSinCar, qnu_PresInfla, qnu_radioEst, qnu_radioRod, qnu_PesoMax, txt_descripcion From NeumatiTra"
        sqString = sqString & " where cod_referencia = ?"
        ' The key comes from txtRef and is matched exactly against cod_referencia.
        db_cmd.Parameters.AddWithValue("?", m_frm.txtRef.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_NeumaticoTrasero = True

                    ' Type, brand, model and description are text columns read with
                    ' getReaderString; the numeric measurements in between use getReaderValue.
                    m_frm.txtTipo.Text = getReaderString(db_cmd_reader, 1)

                    m_frm.txtMarca.Text = getReaderString(db_cmd_reader, 2)

                    m_frm.txtModelo.Text = getReaderString(db_cmd_reader, 3)

                    ' Ordinal 6 (qnu_pulgadas) feeds the inch field beside the rim diameter of
                    ' ordinal 5.
                    m_frm.txtBalon.Text = getReaderValue(db_cmd_reader, 4)
                    m_frm.txtDiamLl.Text = getReaderValue(db_cmd_reader, 5)
                    m_frm.txtDiamLl_Pulg.Text = getReaderValue(db_cmd_reader, 6)
                    m_frm.txtDiamSC.Text = getReaderValue(db_cmd_reader, 7)
                    m_frm.txtPresInf.Text = getReaderValue(db_cmd_reader, 8)
                    m_frm.txtRadEst.Text = getReaderValue(db_cmd_reader, 9)
                    m_frm.txtRadRod.Text = getReaderValue(db_cmd_reader, 10)
                    m_frm.txtPesMax.Text = getReaderValue(db_cmd_reader, 11)

                    m_frm.txtDescr.Text = getReaderString(db_cmd_reader, 12)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Same reading as Select_NeumaticoTrasero but from NeumatiDel into frmNeumaDel; both use the
    ''' same 13-column list and the same ordinal-to-control mapping, so a change to one list belongs
    ''' in the other as well.
    ''' </summary>
    Public Function Select_NeumaticoDelantero(ByRef m_frm As frmNeumaDel)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913
        sqString = "SELECT cod_referencia, cod_tipo, cod_marca, cod_modelo, qnu_anchobalon, qnu_diameLlanta, qnu_pulgadas,"
        sqString = sqString & " qnu_diameSinCar, qnu_PresInfla, qnu_radioEst, qnu_radioRod, qnu_PesoMax, txt_descripcion From NeumatiDel"
        sqString = sqString & " where cod_referencia = ?"
        ' The key comes from the front tyre form's txtRef.
        db_cmd.Parameters.AddWithValue("?", m_frm.txtRef.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_NeumaticoDelantero = True

                    m_frm.txtTipo.Text = getReaderString(db_cmd_reader, 1)

                    m_frm.txtMarca.Text = getReaderString(db_cmd_reader, 2)

                    m_frm.txtModelo.Text = getReaderString(db_cmd_reader, 3)

                    m_frm.txtBalon.Text = getReaderValue(db_cmd_reader, 4)
                    m_frm.txtDiamLl.Text = getReaderValue(db_cmd_reader, 5)
                    m_frm.txtDiamLl_Pulg.Text = getReaderValue(db_cmd_reader, 6)
                    m_frm.txtDiamSC.Text = getReaderValue(db_cmd_reader, 7)
                    m_frm.txtPresInf.Text = getReaderValue(db_cmd_reader, 8)
                    m_frm.txtRadEst.Text = getReaderValue(db_cmd_reader, 9)
                    m_frm.txtRadRod.Text = getReaderValue(db_cmd_reader, 10)
                    m_frm.txtPesMax.Text = getReaderValue(db_cmd_reader, 11)

                    m_frm.txtDescr.Text = getReaderString(db_cmd_reader, 12)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Loads the working condition whose reference is in txtRef into frmCondiciones: two numeric
    ''' columns and the description. Returns True as an Object when a row was read, otherwise
    ''' Nothing.
    ''' </summary>
    Public Function Select_Condicion(ByRef m_frm As frmCondiciones)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913

        sqString = "SELECT cod_referencia, qnu_IndCono, qnu_TracHor, txt_descripcion From Condiciones"
        sqString = sqString & " where cod_referencia = ?"
        ' Exact match on cod_referencia, as for the other catalogue lookups.
        db_cmd.Parameters.AddWithValue("?", m_frm.txtRef.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_Condicion = True

                    ' Ordinals 1 and 2 are numeric and go through getReaderValue; ordinal 3 is the
                    ' description text.
                    m_frm.txtIndCono.Text = getReaderValue(db_cmd_reader, 1)
                    m_frm.txtFuerTracHor.Text = getReaderValue(db_cmd_reader, 2)
                    m_frm.txtDescr.Text = getReaderString(db_cmd_reader, 3)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Appends to ControlCombo one item per row of the list named by TipoCombo; existing items are
    ''' not removed, so calling it twice on the same combo lists every value twice unless the caller
    ''' clears it first. Reference lists come from the catalogue database; the theory, traction and
    ''' language lists come from the DDFF store.
    ''' </summary>
    Public Sub CargarCombo(ByVal TipoCombo As String, ByVal Idioma As String, ByRef ControlCombo As ComboBox)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        ' This first connection is replaced immediately by one of the two below, chosen from
        ' TipoCombo.
        Dim db_con As New OleDbConnection

        ' These three list types live in the DDFF store; every other value uses the catalogue
        ' database.
        If TipoCombo = "TeoriaPred" Or TipoCombo = "TraccPred" Or TipoCombo = "Idioma" Then

            db_con = New OleDbConnection(m_ConString_DDFF)
        Else

            db_con = New OleDbConnection(m_ConString_Read)
        End If

        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' An unrecognised TipoCombo leaves the query text unset, so ExecuteReader throws and the
        ' exception message is shown; the combo gets no items.
        If TipoCombo = "RefTractores" Then

            ' The four reference lists use DISTINCT but no ORDER BY, so their order is whatever
            ' the database returns.
            sqString = "SELECT distinct(cod_referencia) From Tractores"
        ElseIf TipoCombo = "RefNeumaTra" Then

            sqString = "SELECT distinct(cod_referencia) From NeumatiTra"

        ElseIf TipoCombo = "RefNeumaDel" Then

            sqString = "SELECT distinct(cod_referencia) From NeumatiDel"

        ElseIf TipoCombo = "RefCondicion" Then

            sqString = "SELECT distinct(cod_referencia) From Condiciones"

        ElseIf TipoCombo = "TeoriaPred" Then

            ' Theory and traction titles are filtered to the requested language and sorted by
            ' title, so the combo shows only titles of that language.
            sqString = "SELECT des_titulo From LisTeoria WHERE cod_idioma = ? ORDER BY des_titulo"
            db_cmd.Parameters.AddWithValue("?", Idioma)

        ElseIf TipoCombo = "TraccPred" Then

            sqString = "SELECT des_titulo From LisTracc WHERE cod_idioma = ? ORDER BY des_titulo"
            db_cmd.Parameters.AddWithValue("?", Idioma)

        ElseIf TipoCombo = "Idioma" Then

            ' The language list is every distinct language code present in the control caption
            ' table.
            sqString = "Select distinct(cod_idioma) from IdioControl"

        End If

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ' The raw column value is added as the item object; the combo displays its
                    ' string form.
                    ControlCombo.Items.Add(getReaderValue(db_cmd_reader, 0))

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Returns the cod_orden of the theory whose title is TipoTeoria in language Idioma, or -1 when
    ''' no row matches or the read fails. The column value from getReaderValue is converted to
    ''' Integer on assignment; with several matches the last row wins.
    ''' </summary>
    Public Function OrdenTeoria(ByVal TipoTeoria As String, ByVal Idioma As String) As Integer

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Matching is by the localised title, so the same theory has a different title per
        ' language and the language must be passed.
        sqString = "Select cod_orden from LisTeoria where des_titulo = ? and  cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", TipoTeoria)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        ' -1 is set before the Try so that a missing row, a closed connection and an exception all
        ' yield -1.
        OrdenTeoria = -1

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()
                    OrdenTeoria = getReaderValue(db_cmd_reader, 0)
                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Same as OrdenTeoria but for traction types in LisTracc: title plus language in, cod_orden
    ''' out, -1 when nothing is found.
    ''' </summary>
    Public Function OrdenTipoTraccion(ByVal TipoTraccion As String, ByVal Idioma As String) As Integer

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        sqString = "Select cod_orden from LisTracc where des_titulo = ? and  cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", TipoTraccion)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        ' -1 is the "not found" result for every failure path.
        OrdenTipoTraccion = -1

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    OrdenTipoTraccion = getReaderValue(db_cmd_reader, 0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Loads the prediction whose reference is in txtReferencia into frmPrediccion, then fills the
    ''' tractor, rear tyre, front tyre and condition blocks from the references it has just put in
    ''' the combos. Returns True as an Object when the prediction row was read, otherwise Nothing;
    ''' the results of the four follow-up lookups are not reflected in the return value.
    ''' </summary>
    Public Function Select_Prediccion(ByRef m_frm As frmPrediccion)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913

        sqString = "SELECT cod_referencia, cod_RefTrac, cod_RefNeuTra, cod_RefNeuDel, cod_RefCondi, xti_TipTeoria, xti_TipTracc,"
        sqString = sqString & " qnu_ResiRod_RK1, qnu_ResiRod_RK2, qnu_Deslizam_D, qnu_CoefTrac_mut, qnu_CoefTrac_mun,"
        sqString = sqString & " qnu_ResRodV_RK, qnu_ReaVeSu_R1y, qnu_ReaVeSu_R2y, qnu_FuerTan_Ft, qnu_Version, qnu_PariRod_Mk,"
        sqString = sqString & " qnu_CoefRod_k1, qnu_CoefRod_k2, qnu_NumCar_CN1, qnu_NumCar_CN2, qnu_FuerTan2_Ft, qnu_Deslizam_D2,"
        sqString = sqString & " qnu_Deflexion_D1, qnu_Deflexion_D2, qnu_AltSecTo_h1, qnu_AltSecTo_h2, qnu_DefleMod_Dm1, qnu_DefleMod_Dm2,"
        sqString = sqString & " qnu_Coefi_BN1, qnu_Coefi_BN2, qnu_Coefi_MN1, qnu_Coefi_MN2"
        ' The column list has 34 entries and the ordinals 1 to 33 below must follow it exactly;
        ' column 0 is the key.
        sqString = sqString & " FROM Predicciones WHERE cod_referencia = ?"
        db_cmd.Parameters.AddWithValue("?", m_frm.txtReferencia.Text)

        ' The theory and traction values stored in the row are codes; they are held here so they
        ' can be turned into localised titles.
        Dim TipoTeo As String
        Dim TipoTra As String

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ' Ordinals 1 to 4 are the catalogue references; they go into the combos' Text
                    ' so the lookups after this loop can read them.
                    Select_Prediccion = True

                    m_frm.cmbRefTractor.Text = getReaderString(db_cmd_reader, 1)

                    m_frm.cmbRefNeuTra.Text = getReaderString(db_cmd_reader, 2)

                    m_frm.cmbRefNeuDel.Text = getReaderString(db_cmd_reader, 3)

                    m_frm.cmbRefCondi.Text = getReaderString(db_cmd_reader, 4)

                    ' Ordinals 5 and 6 hold codes, not display text.
                    TipoTeo = getReaderString(db_cmd_reader, 5)
                    TipoTra = getReaderString(db_cmd_reader, 6)

                    ' The stored code is shown as its title in the current language via
                    ' TituloTeoria and TituloTraccion; saving reverses this with ReferenciaTeoria
                    ' and ReferenciaTraccion. A code with no title in m_Idioma shows as an empty
                    ' combo text.
                    m_frm.cmbTeoriaPred.Text = TituloTeoria(TipoTeo, m_Idioma)
                    m_frm.cmbTraccPred.Text = TituloTraccion(TipoTra, m_Idioma)

                    ' Ordinals 7 to 16 are the values that Insert_Prediccion and UPDATE_Prediccion
                    ' write; ordinals 17 to 33 are the ones written only by
                    ' UPDATE_PrediccionRestoCampos.
                    m_frm.txtRK1.Text = getReaderValue(db_cmd_reader, 7)
                    m_frm.txtRK2.Text = getReaderValue(db_cmd_reader, 8)
                    m_frm.txtDelta.Text = getReaderValue(db_cmd_reader, 9)
                    m_frm.txtMUt.Text = getReaderValue(db_cmd_reader, 10)
                    m_frm.txtMUn.Text = getReaderValue(db_cmd_reader, 11)
                    m_frm.txtRKV.Text = getReaderValue(db_cmd_reader, 12)

                    m_frm.txtReacVer1.Text = getReaderValue(db_cmd_reader, 13)
                    m_frm.txtReacVer2.Text = getReaderValue(db_cmd_reader, 14)
                    m_frm.txtFT.Text = getReaderValue(db_cmd_reader, 15)

                    m_frm.txtVersPred.Text = getReaderValue(db_cmd_reader, 16)

                    m_frm.txtPariRod_Mk.Text = getReaderValue(db_cmd_reader, 17)
                    m_frm.txtCoefRod_k1.Text = getReaderValue(db_cmd_reader, 18)
                    m_frm.txtCoefRod_k2.Text = getReaderValue(db_cmd_reader, 19)
                    m_frm.txtNumCar_CN1.Text = getReaderValue(db_cmd_reader, 20)
                    m_frm.txtNumCar_CN2.Text = getReaderValue(db_cmd_reader, 21)
                    m_frm.txtFuerTan2_Ft.Text = getReaderValue(db_cmd_reader, 22)

                    m_frm.txtDelta2.Text = getReaderValue(db_cmd_reader, 23)
                    m_frm.txtDeflexion_D1.Text = getReaderValue(db_cmd_reader, 24)
                    m_frm.txtDeflexion_D2.Text = getReaderValue(db_cmd_reader, 25)
                    m_frm.txtAltSecTo_h1.Text = getReaderValue(db_cmd_reader, 26)
                    m_frm.txtAltSecTo_h2.Text = getReaderValue(db_cmd_reader, 27)
                    m_frm.txtDefleMod_Dm1.Text = getReaderValue(db_cmd_reader, 28)
                    m_frm.txtDefleMod_Dm2.Text = getReaderValue(db_cmd_reader, 29)

                    m_frm.txtCoefi_BN1.Text = getReaderValue(db_cmd_reader, 30)
                    m_frm.txtCoefi_BN2.Text = getReaderValue(db_cmd_reader, 31)
                    m_frm.txtCoefi_MN1.Text = getReaderValue(db_cmd_reader, 32)
                    m_frm.txtCoefi_MN2.Text = getReaderValue(db_cmd_reader, 33)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

        ' These four lookups run after the connection is closed and also run when no prediction
        ' row was found or the read failed; they then use whatever the combos held before.
        Select_TractorPrediccion(m_frm)

        ' "Tra" and "Del" are appended to "Neumati" to name the rear and front tyre tables, and
        ' also decide which set of controls is filled.
        Select_NeumaticoPrediccion(m_frm, "Tra", m_frm.cmbRefNeuTra.Text)

        Select_NeumaticoPrediccion(m_frm, "Del", m_frm.cmbRefNeuDel.Text)

        Select_CondicionPrediccion(m_frm)

    End Function

    ''' <summary>
    ''' Fills the tractor block of the prediction form from the tractor whose reference is in
    ''' cmbRefTractor. Returns True as an Object when a row was read, otherwise Nothing.
    ''' </summary>
    Public Function Select_TractorPrediccion(ByRef m_frm As frmPrediccion)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)

        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913
        sqString = "SELECT cod_referencia, cod_modelo, qnu_RelMecani, qnu_AltEngan, qnu_PesEjeTra, qnu_Batalla, qnu_PesEjeDel,"
        sqString = sqString & " qnu_PesEstTot From Tractores"
        sqString = sqString & " where cod_referencia = ?"
        ' The key is the combo text, so it must hold an exact tractor reference for any field to
        ' be filled.
        db_cmd.Parameters.AddWithValue("?", m_frm.cmbRefTractor.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_TractorPrediccion = True

                    m_frm.txtModTract.Text = getReaderString(db_cmd_reader, 1)

                    m_frm.txtRelMeca.Text = getReaderValue(db_cmd_reader, 2)
                    m_frm.txtAltEng.Text = getReaderValue(db_cmd_reader, 3)
                    m_frm.txtPesEjeTra.Text = getReaderValue(db_cmd_reader, 4)
                    m_frm.txtBatalla.Text = getReaderValue(db_cmd_reader, 5)
                    m_frm.txtPesEjeDel.Text = getReaderValue(db_cmd_reader, 6)
                    m_frm.txtPesTot.Text = getReaderValue(db_cmd_reader, 7)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Reads one tractor's qnu_AbsCentMas into the ByRef AbsCentMas. Returns True as an Object when
    ''' a row was read, otherwise Nothing, in which case AbsCentMas keeps the value the caller
    ''' passed.
    ''' </summary>
    Public Function Select_TractorOtrosCampos(ByVal Referencia As String, ByRef AbsCentMas As Double)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Only the centre-of-mass abscissa is read; the other tractor fields used by the
        ' prediction form come from Select_TractorPrediccion.
        sqString = "Select qnu_AbsCentMas from Tractores where cod_referencia = ?"
        db_cmd.Parameters.AddWithValue("?", Referencia)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_TractorOtrosCampos = True
                    ' The raw column value is converted to Double on assignment to the ByRef
                    ' argument.
                    AbsCentMas = getReaderValue(db_cmd_reader, 0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Fills one tyre block of the prediction form from the tyre with the given reference. Tipo
    ''' both completes the table name and picks the controls: "Tra" reads NeumatiTra into the
    ''' controls ending in 1, any other value reads "Neumati" plus that value into the controls
    ''' ending in 2. Returns True as an Object when a row was read, otherwise Nothing.
    ''' </summary>
    Public Function Select_NeumaticoPrediccion(ByRef m_frm As frmPrediccion, ByVal Tipo As String, ByVal Referencia As String)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913
        sqString = "SELECT cod_referencia, qnu_anchobalon, qnu_radioRod, qnu_diameSinCar From Neumati" & Tipo
        ' Example: Tipo "Del" and Referencia "N5" query NeumatiDel for cod_referencia "N5".
        sqString = sqString & " where cod_referencia = ?"
        db_cmd.Parameters.AddWithValue("?", Referencia)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_NeumaticoPrediccion = True

                    ' Ordinal 3 is qnu_diameSinCar, which is shown in the txtDiamLl1 or txtDiamLl2
                    ' field.
                    If Tipo = "Tra" Then
                        m_frm.txtBalon1.Text = getReaderValue(db_cmd_reader, 1)
                        m_frm.txtRadRod1.Text = getReaderValue(db_cmd_reader, 2)
                        m_frm.txtDiamLl1.Text = getReaderValue(db_cmd_reader, 3)
                    Else
                        m_frm.txtBalon2.Text = getReaderValue(db_cmd_reader, 1)
                        m_frm.txtRadRod2.Text = getReaderValue(db_cmd_reader, 2)
                        m_frm.txtDiamLl2.Text = getReaderValue(db_cmd_reader, 3)

                    End If

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Reads six tyre values into the ByRef arguments RC, DLL, PMAX, Pulgadas, Modelo and DiamSC,
    ''' in the order of the SELECT list. Returns True as an Object when a row was read, otherwise
    ''' Nothing; with no row every output keeps the value the caller passed.
    ''' </summary>
    Public Function Select_NeumaticoOtrosCampos(ByVal Tipo As String, ByVal Referencia As String, ByRef RC As Double, ByRef DLL As Double, ByRef PMAX As Double, ByRef Pulgadas As Double, ByRef Modelo As String, ByRef DiamSC As Double)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' "Tra" selects the rear tyre table; any other Tipo selects the front tyre table.
        If Tipo = "Tra" Then
            sqString = "Select qnu_radioEst, qnu_diameLlanta, qnu_PesoMax, qnu_pulgadas, cod_modelo, qnu_diameSinCar from NeumatiTra where cod_referencia = ?"
        Else
            sqString = "Select qnu_radioEst, qnu_diameLlanta, qnu_PesoMax, qnu_pulgadas, cod_modelo, qnu_diameSinCar from NeumatiDel where cod_referencia = ?"
        End If
        db_cmd.Parameters.AddWithValue("?", Referencia)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ' Numeric outputs are converted from the raw column value on assignment; the
                    ' model goes through getReaderString so a NULL model gives "".
                    Select_NeumaticoOtrosCampos = True
                    RC = getReaderValue(db_cmd_reader, 0)
                    DLL = getReaderValue(db_cmd_reader, 1)
                    PMAX = getReaderValue(db_cmd_reader, 2)
                    Pulgadas = getReaderValue(db_cmd_reader, 3)
                    Modelo = getReaderString(db_cmd_reader, 4)
                    DiamSC = getReaderValue(db_cmd_reader, 5)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Fills the condition block of the prediction form from the condition whose reference is in
    ''' cmbRefCondi. Returns True as an Object when a row was read, otherwise Nothing.
    ''' </summary>
    Public Function Select_CondicionPrediccion(ByRef m_frm As frmPrediccion)

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Revision 913
        sqString = "SELECT cod_referencia, qnu_IndCono, qnu_TracHor From Condiciones"

        sqString = sqString & " where cod_referencia = ?"
        ' The key is the condition combo's text, matched exactly.
        db_cmd.Parameters.AddWithValue("?", m_frm.cmbRefCondi.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    Select_CondicionPrediccion = True

                    m_frm.txtIndiceCono.Text = getReaderValue(db_cmd_reader, 1)
                    m_frm.txtFuerTracHor.Text = getReaderValue(db_cmd_reader, 2)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Returns the raw value of column Index from the current row, or "" when reading it throws,
    ''' for example for an index beyond the column count. Declared without a return type, so callers
    ''' receive an Object and convert it on assignment.
    ''' </summary>
    Private Function getReaderValue(ByVal Reader As OleDbDataReader, ByVal Index As Integer)

        Dim myValue As Object

        Try

            ' GetValue returns DBNull.Value for a NULL column rather than throwing, so NULLs are
            ' passed through, not turned into "".
            myValue = Reader.GetValue(Index)

        Catch ex As Exception

            ' The empty string is the fallback for any read error.
            myValue = ""
        End Try

        Return myValue

    End Function

    ''' <summary>
    ''' Returns the column as a String, or "" when GetString throws. GetString throws for a NULL
    ''' column and for a column that is not of a string type, so both come back as "". Example:
    ''' calling it on a numeric column yields "", which is why numeric columns use getReaderValue.
    ''' </summary>
    Private Function getReaderString(ByVal Reader As OleDbDataReader, ByVal Index As Integer)

        Dim myValue As Object

        Try

            ' Only the current row of an already advanced reader is read; the caller must have
            ' called Read.
            myValue = Reader.GetString(Index)

        Catch ex As Exception

            myValue = ""
        End Try

        Return myValue

    End Function

    ''' <summary>
    ''' Normalises a number typed by the user into text that Val can parse: grouping separators are
    ''' removed and the decimal separator becomes a point. With m_decimalSeparator "," the text
    ''' "1.234,5" becomes "1234,5" and then "1234.5"; with any other separator "1,234.5" becomes
    ''' "1234.5". Val("1234.5") then gives 1234.5.
    ''' </summary>
    Public Function DecimalPoint(ByVal Valor As String) As String

        ' The Integer 0 is converted to the String "0", so a blank field is stored as 0 by the
        ' callers.
        If Valor = "" Then Return 0

        ' Points are treated as thousands separators only when the configured decimal separator is
        ' a comma; removing them first keeps "1.234,5" from turning into "1.234.5".
        If m_decimalSeparator = "," Then

            Valor = Valor.Replace(".", "")
            DecimalPoint = Valor.Replace(",", ".")
        Else
            ' In point-decimal mode commas are grouping separators and are dropped; the text is
            ' otherwise returned unchanged.
            Valor = Valor.Replace(",", "")
            DecimalPoint = Valor

        End If

    End Function

    ''' <summary>
    ''' Replaces every comma with a semicolon, e.g. "R1, old" becomes "R1; old"; the write methods
    ''' apply it to each text value they store.
    ''' </summary>
    Public Function AnulaComma(ByVal Valor As String) As String

        AnulaComma = Valor.Replace(",", ";")

    End Function

    ' INSERCION DE TRACTORES
    Public Function Insert_Tractor(ByRef m_frm As frmTractores)

        ' Inserts a tractor built from the text boxes of frmTractores. The eleven placeholders
        ' match the eleven columns, and the eleven parameters below are added in that same column
        ' order: two texts, eight numbers, then the description.
        Dim sqString As String

        ' Writes use the write connection string, not the one used for reading.
        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913
        sqString = "INSERT INTO Tractores (cod_referencia, cod_modelo, qnu_potencia, qnu_PesEjeTra, qnu_PesEjeDel, qnu_PesEstTot,"
        sqString = sqString & " qnu_Batalla, qnu_AltEngan, qnu_AbsCentMas, qnu_RelMecani, txt_descripcion) VALUES ("
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?)"

        ' The command is created unattached; its connection and text are set only after the
        ' connection has opened.
        Dim Comando As New OleDbCommand

        ' Reference and model are stored with commas replaced by semicolons.
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtRefer.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtModelo.Text))
        ' Each numeric field becomes a Double through DecimalPoint and Val: "2,5" with a comma
        ' decimal separator gives 2.5, a blank field gives 0, and Val stops at the first character
        ' it cannot read, so "12kg" gives 12.
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPoten.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesEjeTra.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesEjeDel.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesTot.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtBatalla.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtAltEng.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCentMasa.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRelMeca.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                ' Attaching the connection here means the command only ever runs against an open
                ' connection.
                Comando.Connection = db_con
                Comando.CommandText = sqString

                ' One or more affected rows counts as success; zero rows gives the failure
                ' message, and errors raised by the database go to the Catch and show the
                ' exception text instead.
                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTOK", m_Idioma, textoMensaje) Then
                        ' Write results are shown through MessageTimeOut, while connection
                        ' problems and exceptions use MsgBox.
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            ' Any exception, including one from a parameter value the database rejects, ends here
            ' and leaves the table unchanged for this call.
            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Updates the tractor whose reference is in txtRefer with the other ten fields of
    ''' frmTractores. The ten SET placeholders come first and the key last, so the reference
    ''' parameter is added last; the reference itself is never changed here.
    ''' </summary>
    Public Function UPDATE_Tractor(ByRef m_frm As frmTractores)

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913
        sqString = "UPDATE Tractores SET cod_modelo=?,"
        sqString = sqString & " qnu_potencia=?, qnu_PesEjeTra=?"
        sqString = sqString & ", qnu_PesEjeDel=?, qnu_PesEstTot=?,"
        sqString = sqString & " qnu_Batalla=?, qnu_AltEngan=?,"
        sqString = sqString & " qnu_AbsCentMas=?, qnu_RelMecani=?,"
        sqString = sqString & " txt_descripcion=? WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        ' Parameters follow the SET list order exactly: model, nine numbers, description, then the
        ' WHERE key.
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtModelo.Text))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPoten.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesEjeTra.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesEjeDel.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesTot.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtBatalla.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtAltEng.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCentMasa.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRelMeca.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))
        ' The key is passed as typed, without AnulaComma.
        Comando.Parameters.AddWithValue("?", m_frm.txtRefer.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                ' Zero affected rows means no tractor has that reference, which shows UPDATEKO
                ' rather than raising an error.
                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' INSERCION DE NEUMATICO TRASERO
    Public Function Insert_NeumaticoTra(ByRef m_frm As frmNeumaTra)

        ' Inserts a rear tyre from frmNeumaTra: thirteen columns, thirteen placeholders and
        ' thirteen parameters in the same order (reference, type, brand, model, eight numbers,
        ' description).
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913

        sqString = "INSERT INTO NeumatiTra (cod_referencia, cod_tipo, cod_marca, cod_modelo, qnu_anchobalon, qnu_diameLlanta,"
        sqString = sqString & " qnu_pulgadas, qnu_diameSinCar, qnu_PresInfla, qnu_radioEst, qnu_radioRod, qnu_PesoMax, txt_descripcion)"
        sqString = sqString & " VALUES(?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?)"

        Dim Comando As New OleDbCommand

        ' Text columns pass through AnulaComma and numeric ones through Val(DecimalPoint(...)), as
        ' for tractors.
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtRef.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtTipo.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtMarca.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtModelo.Text))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtBalon.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl_Pulg.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamSC.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPresInf.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadEst.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadRod.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesMax.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' ACTUALIZACION DE NEUMATICO TRASERO
    Public Function UPDATE_NeumaticoTra(ByRef m_frm As frmNeumaTra)

        ' Updates the rear tyre whose reference is in txtRef: twelve SET placeholders followed by
        ' the key, so thirteen parameters with the reference added last.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913
        sqString = "UPDATE NeumatiTra SET cod_tipo=?, cod_marca=?,"
        sqString = sqString & " cod_modelo=?, qnu_anchobalon= ?,"
        sqString = sqString & " qnu_diameLlanta=?, qnu_pulgadas=?"
        sqString = sqString & ", qnu_diameSinCar=?, qnu_PresInfla=?,"
        sqString = sqString & " qnu_radioEst=?, qnu_radioRod=?,"
        sqString = sqString & " qnu_PesoMax=?, txt_descripcion=? "
        sqString = sqString & " WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtTipo.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtMarca.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtModelo.Text))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtBalon.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl_Pulg.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamSC.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPresInf.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadEst.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadRod.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesMax.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))
        ' The key goes last to match the single placeholder in the WHERE clause.
        Comando.Parameters.AddWithValue("?", m_frm.txtRef.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' INSERCION DE NEUMATICO DELANTERO
    Public Function Insert_NeumaticoDel(ByRef m_frm As frmNeumaDel)

        ' Inserts a front tyre from frmNeumaDel into NeumatiDel with the same thirteen-column
        ' layout and parameter order as Insert_NeumaticoTra.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913

        sqString = "INSERT INTO NeumatiDel (cod_referencia, cod_tipo, cod_marca, cod_modelo, qnu_anchobalon, qnu_diameLlanta,"
        sqString = sqString & " qnu_pulgadas, qnu_diameSinCar, qnu_PresInfla, qnu_radioEst, qnu_radioRod, qnu_PesoMax, txt_descripcion)"
        sqString = sqString & " VALUES(?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?)"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtRef.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtTipo.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtMarca.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtModelo.Text))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtBalon.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl_Pulg.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamSC.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPresInf.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadEst.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadRod.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesMax.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' ACTUALIZACION DE NEUMATICO DELANTERO
    Public Function UPDATE_NeumaticoDel(ByRef m_frm As frmNeumaDel)

        ' Updates the front tyre whose reference is in txtRef, with the same twelve SET values and
        ' trailing key as UPDATE_NeumaticoTra.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913
        sqString = "UPDATE NeumatiDel SET cod_tipo=?, cod_marca=?,"
        sqString = sqString & " cod_modelo=?, qnu_anchobalon= ?,"
        sqString = sqString & " qnu_diameLlanta=?, qnu_pulgadas=?"
        sqString = sqString & ", qnu_diameSinCar=?, qnu_PresInfla=?,"
        sqString = sqString & " qnu_radioEst=?, qnu_radioRod=?,"
        sqString = sqString & " qnu_PesoMax=?, txt_descripcion=? "
        sqString = sqString & " WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtTipo.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtMarca.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtModelo.Text))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtBalon.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamLl_Pulg.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDiamSC.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPresInf.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadEst.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRadRod.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPesMax.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))
        Comando.Parameters.AddWithValue("?", m_frm.txtRef.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' INSERCION DE Condiciones
    Public Function Insert_Condicion(ByRef m_frm As frmCondiciones)

        ' Inserts a condition from frmCondiciones: reference, two numeric values and description,
        ' four placeholders and four parameters in that order.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913

        sqString = "INSERT INTO Condiciones (cod_referencia, qnu_IndCono, qnu_TracHor, txt_descripcion)"
        sqString = sqString & " VALUES(?,?,"
        sqString = sqString & "?,?)"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtRef.Text))
        ' Blank numeric fields are stored as 0 through DecimalPoint and Val.
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtIndCono.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtFuerTracHor.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' ACTUALIZACION DE CONDICION
    Public Function UPDATE_Condicion(ByRef m_frm As frmCondiciones)

        ' Updates the condition whose reference is in txtRef: three SET values then the key, four
        ' parameters in all.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' Revision 913

        sqString = "UPDATE Condiciones SET qnu_IndCono=?, qnu_TracHor="
        sqString = sqString & "?, txt_descripcion=? "
        sqString = sqString & " WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtIndCono.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtFuerTracHor.Text)))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtDescr.Text))
        ' The reference is bound last to the WHERE placeholder and is not itself updated.
        Comando.Parameters.AddWithValue("?", m_frm.txtRef.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Returns the cod_referencia of the theory whose title is TipoTeoria in language Idioma, or ""
    ''' when none is found or the read fails. It is the inverse of TituloTeoria and turns the title
    ''' chosen in a combo into the code stored with a prediction.
    ''' </summary>
    Public Function ReferenciaTeoria(ByVal TipoTeoria As String, ByVal Idioma As String) As String

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' "" is set first so every failure path returns an empty code.
        ReferenciaTeoria = ""
        sqString = "Select cod_referencia from LisTeoria where des_titulo = ? and  cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", TipoTeoria)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ' With several matching rows the last one read wins.
                    ReferenciaTeoria = getReaderValue(db_cmd_reader, 0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Same as ReferenciaTeoria but for traction types in LisTracc: title plus language in, stored
    ''' code out, "" when not found.
    ''' </summary>
    Public Function ReferenciaTraccion(ByVal TipoTeoria As String, ByVal Idioma As String) As String

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ReferenciaTraccion = ""
        sqString = "Select cod_referencia from LisTracc where des_titulo = ? and  cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", TipoTeoria)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ReferenciaTraccion = getReaderValue(db_cmd_reader, 0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Returns the title in language Idioma of the theory with code RefTeoria, or "" when none is
    ''' found or the read fails; Select_Prediccion uses it to show a stored code as text.
    ''' </summary>
    Public Function TituloTeoria(ByVal RefTeoria As String, ByVal Idioma As String) As String

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' The empty default is also what a code without a title in the requested language
        ' produces.
        TituloTeoria = ""
        sqString = "Select des_titulo from LisTeoria where cod_referencia = ? and  cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", RefTeoria)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    TituloTeoria = getReaderValue(db_cmd_reader, 0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Same as TituloTeoria but for traction types in LisTracc: stored code plus language in, title
    ''' out, "" when not found.
    ''' </summary>
    Public Function TituloTraccion(ByVal RefTeoria As String, ByVal Idioma As String) As String

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        TituloTraccion = ""
        sqString = "Select des_titulo from LisTracc where cod_referencia = ? and  cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", RefTeoria)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    TituloTraccion = getReaderValue(db_cmd_reader, 0)

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' INSERCION DE PREDICCIÓN

    Public Function Insert_Prediccion(ByRef m_frm As frmPrediccion)

        ' Inserts a prediction built from frmPrediccion. Seventeen columns, seventeen placeholders
        ' and seventeen parameters in the same order. The remaining result columns that
        ' Select_Prediccion reads are written only by UPDATE_PrediccionRestoCampos, which works on
        ' an existing row.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        Dim RefTeoPred As String
        Dim RefTracPred As String

        ' The combos show localised titles; they are converted to stored codes in the current
        ' language before saving. A title with no match yields "", which is then stored as the
        ' code.
        RefTeoPred = ReferenciaTeoria(m_frm.cmbTeoriaPred.Text, m_Idioma)
        RefTracPred = ReferenciaTraccion(m_frm.cmbTraccPred.Text, m_Idioma)

        ' Revision 913

        'E0304

        sqString = "INSERT INTO Predicciones (cod_referencia, cod_RefTrac, cod_RefNeuTra, cod_RefNeuDel, cod_RefCondi, xti_TipTeoria, "
        sqString = sqString & " xti_TipTracc, qnu_ResiRod_RK1, qnu_ResiRod_RK2, qnu_Deslizam_D, qnu_CoefTrac_mut, qnu_CoefTrac_mun,"
        sqString = sqString & " qnu_ResRodV_RK, qnu_ReaVeSu_R1y, qnu_ReaVeSu_R2y, qnu_FuerTan_Ft, qnu_Version) "
        sqString = sqString & " VALUES(?,?,"
        sqString = sqString & "?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,?,"
        sqString = sqString & "?,?,"
        sqString = sqString & "?,?)"

        Dim Comando As New OleDbCommand

        ' The prediction reference and the four catalogue references pass through AnulaComma like
        ' the other stored texts.
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.txtReferencia.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefTractor.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefNeuTra.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefNeuDel.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefCondi.Text))
        ' The theory and traction codes are bound as returned, in the sixth and seventh positions
        ' that match xti_TipTeoria and xti_TipTracc.
        Comando.Parameters.AddWithValue("?", RefTeoPred)
        Comando.Parameters.AddWithValue("?", RefTracPred)
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRK1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRK2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDelta.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtMUt.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtMUn.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRKV.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtReacVer1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtReacVer2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtFT.Text)))
        ' The version value is converted like the other numbers, so a blank field stores 0.
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtVersPred.Text)))

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("INSERTKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception
            'E0304
            MsgBox(sqString)
            ' For prediction writes the SQL text is shown first and the exception message second.
            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' ACTUAALIZACION DE PREDICCIÓN

    Public Function UPDATE_Prediccion(ByRef m_frm As frmPrediccion)

        ' Updates the prediction whose reference is in txtReferencia: sixteen SET values followed
        ' by the key, seventeen parameters in all. The theory and traction titles are turned back
        ' into codes first, as in Insert_Prediccion.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        Dim RefTeoPred As String
        Dim RefTracPred As String

        ' Both lookups open their own DDFF connections before the write connection is opened.
        RefTeoPred = ReferenciaTeoria(m_frm.cmbTeoriaPred.Text, m_Idioma)
        RefTracPred = ReferenciaTraccion(m_frm.cmbTraccPred.Text, m_Idioma)

        ' Revision 913

        sqString = "UPDATE Predicciones SET cod_RefTrac=?, cod_RefNeuTra=?"
        sqString = sqString & ", cod_RefNeuDel=?, cod_RefCondi=?"
        'E0304
        sqString = sqString & ", xti_TipTeoria=?, xti_TipTracc=?"
        sqString = sqString & ", qnu_ResiRod_RK1=?, qnu_ResiRod_RK2=?"
        sqString = sqString & ", qnu_Deslizam_D=?, qnu_CoefTrac_mut=?"
        sqString = sqString & ", qnu_CoefTrac_mun=?, qnu_ResRodV_RK=?"
        sqString = sqString & ", qnu_ReaVeSu_R1y=?, qnu_ReaVeSu_R2y=?"
        sqString = sqString & ", qnu_FuerTan_Ft=?, qnu_Version= ?"
        sqString = sqString & " WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefTractor.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefNeuTra.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefNeuDel.Text))
        Comando.Parameters.AddWithValue("?", AnulaComma(m_frm.cmbRefCondi.Text))
        Comando.Parameters.AddWithValue("?", RefTeoPred)
        Comando.Parameters.AddWithValue("?", RefTracPred)
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRK1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRK2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDelta.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtMUt.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtMUn.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtRKV.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtReacVer1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtReacVer2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtFT.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtVersPred.Text)))
        ' The key is bound last and is not itself changed.
        Comando.Parameters.AddWithValue("?", m_frm.txtReferencia.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception
            'E0304
            MsgBox(sqString)
            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    'REVISION 61

    Public Function UPDATE_PrediccionRestoCampos(ByRef m_frm As frmPrediccion)

        ' Writes the seventeen further result columns of an existing prediction, identified by
        ' txtReferencia; it changes no row when that reference does not yet exist, which shows
        ' UPDATEKO.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        'E0304

        sqString = "UPDATE Predicciones SET qnu_PariRod_Mk=?"
        sqString = sqString & ", qnu_CoefRod_k1=?, qnu_CoefRod_k2=?"
        sqString = sqString & ", qnu_NumCar_CN1=?, qnu_NumCar_CN2=?"
        sqString = sqString & ", qnu_FuerTan2_Ft=?, qnu_Deslizam_D2=?"
        sqString = sqString & ", qnu_Deflexion_D1=?, qnu_Deflexion_D2=?"
        sqString = sqString & ", qnu_AltSecTo_h1=?, qnu_AltSecTo_h2=?"
        sqString = sqString & ", qnu_DefleMod_Dm1=?, qnu_DefleMod_Dm2=?"
        sqString = sqString & ", qnu_Coefi_BN1=?, qnu_Coefi_BN2= ?"
        sqString = sqString & ", qnu_Coefi_MN1=?, qnu_Coefi_MN2= ?"
        sqString = sqString & " WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        ' Parameters follow the SET list order; txtDelta2 feeds qnu_Deslizam_D2, matching the
        ' ordinal Select_Prediccion uses to fill it.
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtPariRod_Mk.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCoefRod_k1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCoefRod_k2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtNumCar_CN1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtNumCar_CN2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtFuerTan2_Ft.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDelta2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDeflexion_D1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDeflexion_D2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtAltSecTo_h1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtAltSecTo_h2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDefleMod_Dm1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtDefleMod_Dm2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCoefi_BN1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCoefi_BN2.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCoefi_MN1.Text)))
        Comando.Parameters.AddWithValue("?", Val(DecimalPoint(m_frm.txtCoefi_MN2.Text)))
        ' Eighteenth parameter: the key for the WHERE placeholder.
        Comando.Parameters.AddWithValue("?", m_frm.txtReferencia.Text)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("UPDATEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception
            'E0304
            MsgBox(sqString)
            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' BORRADO EN LAS TABLAS REFERENCIALES

    Public Function DELETE_Tabla(ByVal TablaName As String, ByVal Referencia As String)

        ' Deletes every row of TablaName whose cod_referencia equals Referencia and reports
        ' DELETEOK when at least one row went, DELETEKO when none matched. It does not check
        ' whether a prediction still refers to that reference; ExisteRefer answers that question.
        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Write)

        ' The table name is placed in the SQL text; only the reference value is a parameter.
        sqString = "DELETE * FROM " & TablaName & " WHERE cod_referencia=?"

        Dim Comando As New OleDbCommand

        Comando.Parameters.AddWithValue("?", Referencia)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                Comando.Connection = db_con
                Comando.CommandText = sqString

                ' The affected-row count decides between the two messages.
                If Comando.ExecuteNonQuery() > 0 Then

                    Dim textoMensaje As String = ""

                    If LeeMensaje("DELETEOK", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                Else
                    Dim textoMensaje As String = ""

                    If LeeMensaje("DELETEKO", m_Idioma, textoMensaje) Then
                        Call MessageTimeOut(textoMensaje, "", 1)
                    End If
                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Looks up the text of message IDMensaje in language Idioma from the Mensajes table of the
    ''' DDFF store. Returns True and sets DESMensaje when a row matches; otherwise returns the
    ''' default False and leaves DESMensaje as passed, and callers then show nothing.
    ''' </summary>
    Public Function LeeMensaje(ByVal IDMensaje As String, ByVal Idioma As String, ByRef DESMensaje As String) As Boolean

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        ' Every localised message in this module, including NOCONNECT, comes through this lookup
        ' on the DDFF store.
        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        sqString = "SELECT des_mensaje From Mensajes"
        sqString = sqString & " where cod_mensaje = ?"
        sqString = sqString & " and cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", IDMensaje)
        db_cmd.Parameters.AddWithValue("?", Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                ' With several rows for the same key and language the last one's text is kept.
                While db_cmd_reader.Read()

                    LeeMensaje = True
                    ' GetString throws on a NULL message text; the exception message is then shown
                    ' and the function returns True with DESMensaje unchanged.
                    DESMensaje = db_cmd_reader.GetString(0)

                End While

            Else

                Dim textoMensaje As String = ""

                ' When this method's own connection is not open it asks for the NOCONNECT text
                ' through a fresh call to itself, which opens a new connection to the same store.
                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ''' <summary>
    ''' Returns True when some row of Predicciones has ValorCodigo in column NombreCampo, e.g.
    ''' ExisteRefer("cod_RefTrac", "T1") tells whether any prediction uses tractor T1. Returns False
    ''' when no row matches and also when the connection or query fails.
    ''' </summary>
    Public Function ExisteRefer(ByVal NombreCampo As String, ByVal ValorCodigo As String) As Boolean

        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim db_con As New OleDbConnection(m_ConString_Read)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        sqString = "SELECT * FROM Predicciones "

        ' The column name is part of the SQL text; only the value is a parameter.
        sqString = sqString & " where " & NombreCampo & " = ?"
        db_cmd.Parameters.AddWithValue("?", ValorCodigo)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                ' Only existence is checked; no rows are read.
                If db_cmd_reader.HasRows Then

                    ExisteRefer = True
                Else
                    ExisteRefer = False

                End If

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Function

    ' TEXTOS DE LAS PLANTILLAS DE INFORME

    Public Sub TextoIdiomaPlantilla(ByVal ApExcel As Microsoft.Office.Interop.Excel.Application, ByVal TipoPlant As String)

        ' Writes the localised literals of one report template into Excel: each IdioPlantilla row
        ' for template TipoPlant in the current language gives a text, a row number and a column
        ' number, and the text is written to that cell. The language comes from m_Idioma, not from
        ' a parameter.
        Dim Command_db As OleDbCommand = New OleDbCommand()

        Dim tablaCpy As DataTable = New DataTable()

        Dim db_Adap As OleDbDataAdapter = New OleDbDataAdapter()

        Dim sqString As String

        Dim Literal As String
        Dim Fila As Integer
        Dim Columna As Integer

        Dim db_con As New OleDbConnection(m_ConString_DDFF)
        Dim db_cmd As OleDbCommand = db_con.CreateCommand()

        ' Each row carries its own target cell, so the template layout is held in the table rather
        ' than in code.
        sqString = "SELECT des_literal, num_fila, num_columna From IdioPlantilla"

        sqString = sqString & " where cod_TipoPlant = ?"
        sqString = sqString & " and cod_idioma = ?"
        db_cmd.Parameters.AddWithValue("?", TipoPlant)
        ' Language is taken from the module-wide m_Idioma setting.
        db_cmd.Parameters.AddWithValue("?", m_Idioma)

        Try

            db_con.Open()

            If db_con.State = ConnectionState.Open Then

                db_cmd.CommandText = sqString

                Dim db_cmd_reader As OleDbDataReader = db_cmd.ExecuteReader()

                While db_cmd_reader.Read()

                    ' Row and column numbers are converted to Integer on assignment from the raw
                    ' column values.
                    Literal = getReaderString(db_cmd_reader, 0)
                    Fila = getReaderValue(db_cmd_reader, 1)
                    Columna = getReaderValue(db_cmd_reader, 2)

                    ' Cells on the Excel Application object addresses the active worksheet with
                    ' 1-based row and column numbers, so num_fila 2 and num_columna 3 land in cell
                    ' C2.
                    ApExcel.Cells(Fila, Columna).Value = Literal

                End While

            Else

                Dim textoMensaje As String = ""

                If LeeMensaje("NOCONNECT", m_Idioma, textoMensaje) Then
                    MsgBox(textoMensaje)
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            db_con.Close()

        End Try

    End Sub

End Module
