' Shared Windows Forms helpers for converting number strings between the regional decimal
' separator and a dot, handling focus and validation of text boxes, disabling input controls,
' exporting a grid to Excel, opening a help document in Word, and resizing list forms.
' GotFocus_Alfanumerico or GotFocus_Numerico saves one control's text in the module fields, and
' LostFocus_Numerico later reads it back through SaveRecoverValue. Only one control is held at a
' time, so the save has to come from the same control before its LostFocus. DesCargaCaption
' appends "@"-separated caption records keyed by form name, control name, index and type. The
' CargaCaption routines look records up with those same key fields plus m_Idioma through
' RegIdioma, and change a caption only when it returns True.
Option Strict Off
Option Explicit On

Module vbmControles

    'Variables para guardar el último valor
    'y su nombre de control cuando se produce GotFocus
    Private p_ValorSave As String
    ''' <summary>
    ''' Name of the control whose text is in p_ValorSave. A recover is matched on this name alone,
    ''' so controls with the same Name on different forms count as the same control.
    ''' </summary>
    Private p_CtrlSave As String


    ''' <summary>
    ''' Scans the input from right to left, so the rightmost regional separator becomes "." and
    ''' every other separator character is dropped. Example with a comma locale: "1.234,5" gives
    ''' "5", then ".5" at the comma, then "234.5", the "." is skipped as grouping, and the result is
    ''' "1234.5". A repeated separator keeps only the last one as decimal, so "1,2,3" gives "12.3".
    ''' Any other character, signs included, is copied unchanged, and an empty input returns "".
    ''' </summary>
    Public Function FormatoPtoDec(ByVal Cadena As String) As String
        'Formatea la cadena numerica que recibe para que el separador decimal sea '.' independientemente de la
        'configuracion regional de Windows
        'Estara definida [-|+]ddddd.dddd

        Dim n As Integer
        Dim i As Integer
        Dim Caracter As String
        Dim Cadena_Res, Un_Medio As String
        Dim Num As Single
        Cadena_Res = ""

        ' Formats 1/2 with one decimal in the current regional format, giving a string such as
        ' "0.5" or "0,5". The second character is then taken as the decimal separator and picks
        ' which branch runs.
        Num = 1
        Dim Cociente As Single
        Cociente = 2

        Un_Medio = FormatNumber(Num / Cociente, 1)


        ' Dot branch: "." is the separator to keep and "," is treated as grouping and discarded.
        If Mid(Un_Medio, 2, 1) = "." Then
            Dim Separador As String
            Dim NotSeparador As String
            Separador = "."
            NotSeparador = ","

            n = Len(Cadena)
            Dim Marca As Boolean
            Marca = False
            Cadena_Res = ""

            ' The walk runs backwards because Marca has to catch the rightmost separator first.
            ' Every separator met after that is ignored.
            For i = n To 1 Step -1
                Caracter = Mid(Cadena, i, 1)
                If Caracter = Separador Then
                    If Not Marca Then
                        Marca = True
                        Cadena_Res = "." & Cadena_Res
                    End If
                ElseIf Caracter = NotSeparador Then
                Else
                    Cadena_Res = Caracter & Cadena_Res
                End If
            Next i
        Else
            ' Comma branch: "," is the separator and becomes ".", while "." is treated as grouping
            ' and discarded. Both branches build their output in the same way and differ only in
            ' which character is kept.
            Dim Separador As String
            Dim NotSeparador As String
            Separador = ","
            NotSeparador = "."

            n = Len(Cadena)
            Dim Marca As Boolean
            Marca = False
            Cadena_Res = ""

            For i = n To 1 Step -1
                Caracter = Mid(Cadena, i, 1)
                If Caracter = Separador Then
                    If Not Marca Then
                        Marca = True
                        Cadena_Res = "." & Cadena_Res
                    End If
                ElseIf Caracter = NotSeparador Then
                Else
                    Cadena_Res = Caracter & Cadena_Res
                End If
            Next i
        End If
        FormatoPtoDec = Cadena_Res
    End Function

    ''' <summary>
    ''' Formats the number with NumDigitos decimals using the regional format, grouping included. It
    ''' then returns a string that has only a "." as its decimal point and no grouping characters.
    ''' </summary>
    Public Function FormatoNumero(ByVal Numero As Double, ByVal NumDigitos As Integer) As String
        Dim n As Integer
        Dim i As Integer
        Dim Caracter As String
        Dim Cadena, Cadena_Res As String
        Cadena_Res = ""

        ' FormatNumber rounds to NumDigitos places and may add grouping characters. Example:
        ' 1234.5 with 2 digits becomes "1.234,50" under a comma locale or "1,234.50" under a dot
        ' locale.
        Cadena = FormatNumber(Numero, NumDigitos)

        n = Len(Cadena)
        Dim Marca As Boolean
        Marca = False
        Cadena_Res = ""

        ' Unlike FormatoPtoDec, both "." and "," count as separators here. The rightmost one
        ' becomes "." and the rest are removed, so both examples above end as "1234.50".
        For i = n To 1 Step -1
            Caracter = Mid(Cadena, i, 1)
            If Caracter = "." Or Caracter = "," Then
                If Not Marca Then
                    Marca = True
                    Cadena_Res = "." & Cadena_Res
                End If
            Else
                Cadena_Res = Caracter & Cadena_Res
            End If

        Next i
        FormatoNumero = Cadena_Res
    End Function


    ''' <summary>
    ''' Reverse of FormatoPtoDec: accepts a string that uses either separator and returns a Double.
    ''' The rightmost separator is replaced by the regional one, so CDbl, which parses by the
    ''' current culture, reads it as the decimal point.
    ''' </summary>
    Public Function DblFormatoNumero(ByVal Cadena As String) As Double
        Dim n As Integer
        Dim i As Integer
        Dim Caracter As String
        Dim Cadena_Res, Un_Medio As String
        Dim Num, Cociente As Single

        Dim Separador As String

        ' An empty string returns 0 without parsing. Any other text that is not numeric once
        ' rewritten makes CDbl throw an InvalidCastException to the caller.
        If Cadena = "" Then
            DblFormatoNumero = 0
            Exit Function
        End If

        Num = 1
        Cociente = 2
        Un_Medio = FormatNumber(Num / Cociente, 1)

        ' Same probe as FormatoPtoDec: the second character of the formatted 1/2 is taken as the
        ' separator that CDbl will expect.
        If Mid(Un_Medio, 2, 1) = "." Then
            Separador = "."
        Else
            Separador = ","
        End If

        n = Len(Cadena)
        Cadena_Res = ""
        Dim Marca As Boolean
        Marca = False

        ' Example with a comma locale: "1,234.5" is scanned from the end, the "." becomes ",", the
        ' earlier "," is dropped, and "1234,5" is what CDbl receives, giving 1234.5.
        For i = n To 1 Step -1
            Caracter = Mid(Cadena, i, 1)
            If Caracter = "." Or Caracter = "," Then
                If Not Marca Then
                    Marca = True
                    Cadena_Res = Separador & Cadena_Res
                End If
            Else
                Cadena_Res = Caracter & Cadena_Res
            End If

        Next i
        ' Signs, spaces and letters are passed to CDbl unchanged, so the conversion rules of CDbl
        ' decide whether they are accepted.
        DblFormatoNumero = CDbl(Cadena_Res)
    End Function

    ''' <summary>
    ''' Meant for a KeyPress handler. KeyAscii is ByRef, so the change reaches the caller's
    ''' variable, and a typed comma arrives as a point.
    ''' </summary>
    Public Sub Sustituye_Coma_Punto(ByRef KeyAscii As Integer)

        If KeyAscii = Asc(",") Then KeyAscii = Asc(".")


    End Sub
    ''' <summary>
    ''' Returns True for an empty box, for exactly "0", and for any text IsNumeric accepts.
    ''' Otherwise it shows the "NUMERICO" message, puts back the text saved at GotFocus and returns
    ''' False.
    ''' </summary>
    Public Function LostFocus_Numerico(ByVal ctr As System.Windows.Forms.TextBox) As Boolean

        'Si el control está vacio o tiene un valor cero
        'no se hace ningún chequeo, de lo contrario
        'si no tiene un valor numerico se presenta un
        'mensaje de error y el control retoma el valor
        'que tenia cuando se cogio el foco
        Dim Long_Texto As Integer
        Dim Primer_Caracter, Resto_Texto As String

        LostFocus_Numerico = True

        If ctr.Text <> "" And ctr.Text <> "0" Then

            Long_Texto = Len(ctr.Text)
            Primer_Caracter = Left(ctr.Text, 1)

            If Primer_Caracter = "+" Or Primer_Caracter = "-" Then
                Resto_Texto = Right(ctr.Text, Long_Texto - 1)
            Else
                Resto_Texto = ctr.Text
            End If

            ' IsNumeric is tested on the whole text and uses the current culture, so a leading
            ' sign, grouping characters and the regional decimal separator are accepted.
            If IsNumeric(ctr.Text) Then
                LostFocus_Numerico = True
            Else
                LostFocus_Numerico = False
                Call PresentarMensaje("NUMERICO")
                ' Restores the value saved by GotFocus_Numerico or GotFocus_Alfanumerico. If the
                ' last save came from a differently named control, SaveRecoverValue returns 0, and
                ' the box is left showing "0".
                ctr.Text = SaveRecoverValue(ctr, "RECOVER")
            End If
        End If

    End Function
    ''' <summary>
    ''' An empty Text fails, shows "REQUERIDO" and sends focus back to the box. Text that holds only
    ''' spaces counts as filled.
    ''' </summary>
    Public Function Validar_Requerido(ByVal ctr As System.Windows.Forms.TextBox) As Boolean
        Validar_Requerido = True

        If ctr.Text = "" Then
            Validar_Requerido = False
            Call PresentarMensaje("REQUERIDO")
            ctr.Focus()
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Same check for a combo box, but focus is not moved. The Text that is checked is whatever is
    ''' shown, whether typed or selected.
    ''' </summary>
    Public Function Validar_Requerido_Combo(ByVal ctr As System.Windows.Forms.ComboBox) As Boolean
        Validar_Requerido_Combo = True

        If ctr.Text = "" Then
            Validar_Requerido_Combo = False
            Call PresentarMensaje("REQUERIDO")
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Always returns True. Non-empty text is cut to at most 50 characters, converted to upper case
    ''' and trimmed, and the order matters.
    ''' </summary>
    Public Function LostFocus_Alfanumerico(ByVal ctr As System.Windows.Forms.TextBox) As Boolean

        Dim n As Integer

        LostFocus_Alfanumerico = True


        If ctr.Text <> "" Then

            n = Len(ctr.Text)
            ' The cut happens before the trim, so leading spaces count toward the 50. A text of 2
            ' spaces followed by 50 letters keeps 48 letters, because the trim runs afterwards.
            If n > 50 Then
                ctr.Text = Mid(ctr.Text, 1, 50)
            End If

            ctr.Text = UCase(ctr.Text)
            ctr.Text = Trim(ctr.Text)
        End If

    End Function
    ''' <summary>
    ''' Same as LostFocus_Alfanumerico with a 255-character limit and no case change. It always
    ''' returns True.
    ''' </summary>
    Public Function LostFocus_Descrip(ByVal ctr As System.Windows.Forms.TextBox) As Boolean

        Dim n As Integer

        LostFocus_Descrip = True


        If ctr.Text <> "" Then

            n = Len(ctr.Text)
            If n > 255 Then
                ctr.Text = Mid(ctr.Text, 1, 255)
            End If

            ctr.Text = Trim(ctr.Text)
        End If

    End Function
    ''' <summary>
    ''' Only saves the control's text and name for a later recover. The function result is never
    ''' assigned, so it returns False.
    ''' </summary>
    Public Function GotFocus_Alfanumerico(ByVal ctr As System.Windows.Forms.TextBox) As Boolean


        'Guarda el valor actual de la cadena y el 
        'nombre de control
        SaveRecoverValue(ctr, "SAVE")


    End Function
    ''' <summary>
    ''' Saves the text for LostFocus_Numerico to restore, then selects the whole text so the first
    ''' keystroke replaces it.
    ''' </summary>
    Public Function GotFocus_Numerico(ByVal ctr As System.Windows.Forms.TextBox) As Boolean
        'Guarda el valor actual de la cadena y el 
        'nombre de control
        SaveRecoverValue(ctr, "SAVE")


        'Seleccionar el texto actual.
        ctr.SelectionStart = 0

        ' Len of an empty Text is 0, so nothing is selected in that case.
        ctr.SelectionLength = Len(ctr.Text)

    End Function
    ''' <summary>
    ''' With "SAVE" it returns 0, which becomes "0" as the String result. Any other TipoOper
    ''' recovers the saved text only when ctr.Name equals the saved name; on a mismatch it returns
    ''' 0, which becomes "0".
    ''' </summary>
    Public Function SaveRecoverValue(ByVal ctr As System.Windows.Forms.TextBox, ByVal TipoOper As String) As String

        'Guarda o recupera un valor en las variables privadas
        'p_ValorSave y p_CtrlSave.
        'El parametro ctr siempre contiene el control actual
        'El parametro TipoOper puede ser "SAVE" (para guardar)
        'o cualquier otra cosa, que implica recuperación de
        'esta forma es posible ahorrar variables privadas
        'ya que con una sola se puede guardar el valor y control
        'seleccionado en un GorFocus y recupararlo en un LostFocus

        If TipoOper = "SAVE" Then

            'Nueva operacion de grabacion de valor
            p_ValorSave = ctr.Text
            ' Only the name is kept and not the control reference. A recover therefore cannot tell
            ' apart same-named controls on different forms.
            p_CtrlSave = ctr.Name
            SaveRecoverValue = 0
        Else

            'Comprueba que se este recuperando del mismo
            'control sobre el que se hizo el GotFocus
            If ctr.Name = p_CtrlSave Then
                'El valor a recuperar es el de la variable
                'p_ValorSave
                SaveRecoverValue = p_ValorSave
            Else
                'El control que origino el GorFocus no es
                'el mismo que proboca el LostFocus.
                SaveRecoverValue = 0
            End If
        End If

    End Function

    ''' <summary>
    ''' Disables, and removes from the tab order, every control whose name starts with "txt" or
    ''' "cmb". This covers the form's top level and the direct children of controls whose names
    ''' start with "Gro". Controls nested any deeper are not reached.
    ''' </summary>
    Public Sub BloqueaTextBox(ByVal frm As System.Windows.Forms.Form)

        Dim i As Integer
        Dim j As Integer

        'Habilita botones y casillas para insertar
        On Error GoTo Err_Habilitar

        With frm
            For i = 0 To .Controls.Count - 1
                ' The test looks only at the first three letters of the name and not at the
                ' control's type. Any container whose name starts with "Gro" is opened, but only
                ' one level deep.
                If Left(.Controls(i).Name, 3) = "Gro" Then
                    For j = 0 To .Controls(i).Controls.Count - 1
                        If Left(.Controls(i).Controls(j).Name, 3) = "txt" Or Left(.Controls(i).Controls(j).Name, 3) = "cmb" Then
                            .Controls(i).Controls(j).Enabled = False
                            .Controls(i).Controls(j).TabStop = False
                        End If
                    Next j
                ElseIf (Left(.Controls(i).Name, 3) = "txt") Or (Left(.Controls(i).Name, 3) = "cmb") Then
                    .Controls(i).Enabled = False
                    .Controls(i).TabStop = False
                End If
            Next i
        End With

' Any runtime error jumps here and the sub simply ends, so controls after the failing one keep
' their current state.
Err_Habilitar:

    End Sub

    ''' <summary>
    ''' Opens a visible Excel with a new workbook based on Plantillas\Exportar.xlt beside the
    ''' executable, then copies the grid cell by cell. Row 1 holds, over each grid column, the
    ''' caption of the DataSource column that its DataPropertyName names, and the data starts at
    ''' row 2. grd.DataSource must be a table that exposes Columns of DataColumn and Rows. Any
    ''' error shows its description and leaves Excel open with whatever was already written.
    ''' </summary>
    Public Sub Exportar_Excel(ByVal grd As System.Windows.Forms.DataGridView)


        ' The Excel instance is created at this declaration, before On Error is active, so an
        ' error while starting Excel goes to the caller instead of to Err_ImpExcel.
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim Ruta As String
        Dim Libro As String
        Dim fila As Integer
        Dim col As Integer
        Dim NumRows As Integer
        Dim NumCols As Integer

        On Error GoTo Err_ImpExcel

        Ruta = System.Windows.Forms.Application.ExecutablePath
        ' The template path is built from the executable's folder. If the template cannot be
        ' opened, Workbooks.Add raises an error and the handler shows it.
        Libro = IO.Path.GetDirectoryName(Ruta) & "\Plantillas\Exportar.xlt"

        xlApp.Visible = True
        ' xlApp.Cells refers to the active sheet, which is the first sheet of the workbook just
        ' created from the template.
        xlApp.Workbooks.Add(Libro)

        NumCols = grd.Columns.Count
        ' The row count is taken from the DataSource, while values are read from grd.Rows by the
        ' same index. The grid's extra new-row line, if it has one, is therefore not exported.
        NumRows = grd.DataSource.Rows.Count

        For col = 0 To NumCols - 1
            Dim Cabecera As DataColumn
            Dim NombreCampo As String
            ' Looks up the DataColumn by the grid column's DataPropertyName through late binding.
            ' The header text written is the DataColumn Caption and not the grid's HeaderText.
            Cabecera = grd.DataSource.Columns.Item(grd.Columns(col).DataPropertyName)
            NombreCampo = Cabecera.Caption
            xlApp.Cells(1, col + 1).Value = NombreCampo
        Next col

        For fila = 0 To NumRows - 1
            Dim Fila_activa As DataGridViewRow
            Dim valor As String
            Fila_activa = grd.Rows(fila)
            For col = 0 To NumCols - 1
                ' Convert.ToString turns Nothing and DBNull into "", so empty cells are written as
                ' empty strings and every value goes to Excel as text.
                valor = Convert.ToString(Fila_activa.Cells(col).Value)
                xlApp.Cells(fila + 2, col + 1).Value = valor
                ' Right alignment is copied only from a column whose DefaultCellStyle is
                ' MiddleRight. All other alignments keep the template's default.
                If grd.Columns(col).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then
                    xlApp.Cells(fila + 2, col + 1).HorizontalAlignment = Microsoft.Office.Interop.Excel.Constants.xlRight
                End If
            Next col
        Next fila

        Exit Sub

Err_ImpExcel:
        ' After an error, only its description is shown. Excel stays open and visible with the
        ' partial output, and the Excel object is not quit.
        MsgBox(Err.Description)

    End Sub

    ''' <summary>
    ''' Appends one record per caption to Captions.txt in the executable's folder. Each record is
    ''' form name, control name, index, type, the fixed language "esp" and the current text, written
    ''' in that order with "@" items between them. The file is opened for Append, so running this
    ''' twice duplicates the records.
    ''' </summary>
    Public Sub DesCargaCaption(ByVal frm As System.Windows.Forms.Form)

        Dim NombreFichero As String
        Dim Ruta As String
        Dim nomform As String
        Dim nomctr As String
        Dim tipctr As String
        Dim Idioma As String
        Dim Texto As String
        Dim Indice As Integer

        Ruta = System.Windows.Forms.Application.ExecutablePath

        ' The folder is everything before the last backslash of the executable path, so the file
        ' sits beside the executable.
        NombreFichero = Ruta.Substring(0, Ruta.LastIndexOf("\")) & "\Captions.txt"

        ' File number 1 is fixed, so it must not already be open anywhere else in the program when
        ' this runs.
        FileOpen(1, NombreFichero, OpenMode.Append)

        'Genera el Fichero ASCII de caption
        'Almacena primero los nombres y captions de los controles del formulario.
        nomform = frm.Name
        Dim Separador As String
        Dim cadenaform As String
        Dim cadenactr As String
        Separador = "@"
        cadenaform = nomform
        cadenactr = cadenaform
        tipctr = "form"
        Idioma = "esp"
        Texto = frm.Text
        Indice = 0

        ' The form's own record uses the form name in both the form and control fields, with index
        ' 0 and type "form". This is the key CargaCaption looks up first.
        PrintLine(1, nomform, Separador, cadenaform, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)

        Dim i As Integer
        Dim j As Integer
        Dim NumCtls As Integer
        'Guarda los nombres y captions de los controles
        With frm
            ' Only the form's top-level controls are visited. Each name prefix among lbl, grd,
            ' cmd, frm, SST and mnu is written with that prefix as its type.
            For i = 0 To .Controls.Count - 1
                If Left(.Controls(i).Name, 3) = "lbl" Then
                    cadenactr = .Controls(i).Name
                    tipctr = "lbl"
                    Idioma = "esp"
                    Texto = .Controls(i).Text
                    Indice = 0

                    PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                ElseIf Left(.Controls(i).Name, 3) = "grd" Then

                    cadenactr = .Controls(i).Name
                    tipctr = "grd"
                    Idioma = "esp"
                    Indice = 0
                    Texto = .Controls(i).Text

                    PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                    ' After the grid's own record with index 0, it writes one "col_grd" record per
                    ' child control of the grid, indexed by position j. CargaCaptionGridView reads
                    ' "col_grd" records by column index.
                    tipctr = "col_grd"
                    For j = 0 To .Controls(i).Controls.Count - 1
                        Indice = j
                        Texto = .Controls(i).Controls(j).Text

                        PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                    Next j
                ElseIf Left(.Controls(i).Name, 3) = "cmd" Then
                    cadenactr = .Controls(i).Name
                    tipctr = "cmd"
                    Idioma = "esp"
                    Texto = .Controls(i).Text
                    Indice = 0

                    PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                ElseIf Left(.Controls(i).Name, 3) = "frm" Then
                    cadenactr = .Controls(i).Name
                    tipctr = "frm"
                    Idioma = "esp"
                    Texto = .Controls(i).Text
                    Indice = 0

                    PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                ElseIf Left(.Controls(i).Name, 3) = "SST" Then
                    cadenactr = .Controls(i).Name
                    tipctr = "SST"
                    Idioma = "esp"

                    ' For "SST" controls no record is written for the control itself, only one per
                    ' child indexed by position. CargaCaption restores them by the same positions.
                    For j = 0 To .Controls(i).Controls.Count - 1
                        Texto = .Controls(i).Controls(j).Text
                        Indice = j
                        PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                    Next j
                ElseIf Left(.Controls(i).Name, 3) = "mnu" Then
                    cadenactr = .Controls(i).Name
                    tipctr = "mnu"
                    Idioma = "esp"
                    Texto = .Controls(i).Text
                    Indice = 0

                    PrintLine(1, nomform, Separador, cadenactr, Separador, Indice, Separador, tipctr, Separador, Idioma, Separador, Texto)
                End If
            Next i
        End With

        ' Without this close, file number 1 would stay open and the next call would fail to open
        ' it.
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Applies the captions for the language in m_Idioma to a form. The form's own text is set
    ''' first, then top-level containers whose names start with "Group", "grb" or "frm", one level
    ''' of children deep, and then top-level non-containers. Each lookup fills the key fields, and a
    ''' caption changes only when RegIdioma returns True; otherwise the existing text stays.
    ''' </summary>
    Sub CargaCaption(ByVal frm As System.Windows.Forms.Form)


        Dim cadenaform As String
        Dim cadenactr As String
        Dim tipctr As String
        Dim Idioma As String
        Dim Descrip As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim NumCtls As Integer
        Dim Registro_Cargado As Boolean
        Dim Indice As Integer

        'En una función genérica para cualquier idioma,
        'ya que esta forma es muy fácilmente adaptable al cambio de idioma
        'extrae de la tabla de idiomas los captions adaptados
        'por defecto, el idioma seleccionado será el español se puede cambiar
        'a inglés o cualquier otro caracterizando que el valor de Idioma sea
        'inglé, francé o italia
        'Primera etapa cambio de área.

        'Lee primero el idioma de la forma, el índice siempre será 0
        Descrip = ""
        cadenaform = frm.Name
        cadenactr = cadenaform
        tipctr = "form"
        Idioma = m_Idioma
        Indice = 0
        ' Descrip keeps the last value from earlier lookups, so it is used only when the call
        ' returns True.
        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)

        'Cambia el idioma de la forma
        If Registro_Cargado Then
            frm.Text = Descrip
        End If

        'Controles contenedores
        With frm
            For i = 0 To .Controls.Count - 1
                ' A name starting with "frm" is matched here as a container, so a top-level "frm"
                ' control gets its own caption and then its children are scanned.
                If Left(.Controls(i).Name, 5) = "Group" Or Left(.Controls(i).Name, 3) = "grb" Or Left(.Controls(i).Name, 3) = "frm" Then
                    If Left(.Controls(i).Name, 3) = "frm" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "frm"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If
                    End If

                    ' Only direct children are visited. Their prefixes select the record type in
                    ' the same way as at the top level.
                    For j = 0 To .Controls(i).Controls.Count - 1
                        If Left(.Controls(i).Controls(j).Name, 3) = "lbl" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "lbl"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "cmd" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "cmd"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "frm" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "frm"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "SST" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "SST"
                            ' Children are looked up by position k, the same index DesCargaCaption
                            ' writes for each child of an "SST" control.
                            NumCtls = .Controls(i).Controls(j).Controls.Count - 1
                            For k = 0 To NumCtls
                                Indice = k
                                Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                                If Registro_Cargado Then
                                    .Controls(i).Controls(j).Controls(k).Text = Descrip
                                End If
                            Next k
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "mnu" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "mnu"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "lis" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "lis"
                            k = 0
                            ' Records for a list are read at index 0, 1, 2 and onward until
                            ' RegIdioma returns False. Example: a list with 2 items and records 0
                            ' to 3 gets items 0 and 1 replaced and 2 and 3 added. A list with 5
                            ' items and 3 records keeps its last 2 items unchanged.
                            While RegIdioma(cadenaform, cadenactr, k, tipctr, Idioma, Descrip)
                                With CType(.Controls(i).Controls(j), ListBox).Items
                                    ' CType throws InvalidCastException if a control named "lis…"
                                    ' is not a ListBox.
                                    If k < .Count Then .Item(k) = Descrip Else .Add(Descrip)
                                End With
                                k = k + 1
                            End While
                        End If
                    Next j
                Else

                    'Controles no contenedores
                    If Left(.Controls(i).Name, 3) = "lbl" Then
                        ' Top-level controls use the same type strings and index 0 as container
                        ' children, so a record does not say at which nesting level its control
                        ' sits.
                        cadenactr = .Controls(i).Name
                        tipctr = "lbl"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If

                    ElseIf Left(.Controls(i).Name, 3) = "cmd" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "cmd"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If

                    ElseIf Left(.Controls(i).Name, 3) = "frm" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "frm"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If

                    ElseIf Left(.Controls(i).Name, 3) = "SST" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "SST"
                        NumCtls = .Controls(i).Controls.Count - 1
                        For j = 0 To NumCtls
                            Indice = j
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        Next j
                    ElseIf Left(.Controls(i).Name, 3) = "mnu" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "mnu"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If
                    ElseIf Left(.Controls(i).Name, 3) = "lis" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "lis"

                        j = 0
                        While RegIdioma(cadenaform, cadenactr, j, tipctr, Idioma, Descrip)
                            With CType(.Controls(i), ListBox).Items
                                If j < .Count Then .Item(j) = Descrip Else .Add(Descrip)
                            End With
                            j = j + 1
                        End While
                    End If
                End If
            Next i
        End With

    End Sub
    ''' <summary>
    ''' Sets ToolStrip item texts of the main MDI form. Each item is looked up by its own name with
    ''' type "tool" and index 0 under the form's name, and its text changes only when a record is
    ''' found.
    ''' </summary>
    Sub CargaCaptionToolBar(ByVal frm As MDITraccion)

        Dim cadenaform As String
        Dim cadenactr As String
        Dim tipctr As String
        Dim Idioma As String
        Dim Descrip As String

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim NumCtls As Integer
        Dim Registro_Cargado As Boolean
        Dim Indice As Integer

        'En una función genérica para cualquier idioma,
        'ya que esta forma es muy fácilmente adaptable al cambio de idioma
        'extrae de la tabla de idiomas los captions adaptados
        'por defecto, el idioma seleccionado será el español se puede cambiar
        'a inglés o cualquier otro caracterizando que el valor de Idioma sea
        'inglé, francé o italia
        'Primera etapa cambio de área.

        Descrip = ""
        cadenaform = frm.Name
        tipctr = "tool"
        Idioma = m_Idioma
        Indice = 0

        'Controles contenedores
        With frm
            ' Items are visited by position, but lookups use item names, so reordering the tool
            ' bar does not change which record an item gets.
            For i = 0 To .ToolStrip.Items.Count - 1
                cadenactr = .ToolStrip.Items(i).Name
                Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                If Registro_Cargado Then
                    .ToolStrip.Items(i).Text = Descrip
                End If
            Next i
        End With

    End Sub
    ''' <summary>
    ''' Sets the texts of a fixed set of named menu items on the main MDI form, and then of every
    ''' StatusStrip item, using type "mnu" or "status" and index 0. Menu items added to the form are
    ''' not translated unless a block is added here.
    ''' </summary>
    Sub CargaCaptionMenus(ByVal frm As MDITraccion)

        Dim cadenaform As String
        Dim cadenactr As String
        Dim tipctr As String
        Dim Idioma As String

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim NumCtls As Integer
        Dim Indice As Integer


        'En una función genérica para cualquier idioma,
        'ya que esta forma es muy fácilmente adaptable al cambio de idioma
        'extrae de la tabla de idiomas los captions adaptados
        'por defecto, el idioma seleccionado será el español se puede cambiar
        'a inglés o cualquier otro caracterizando que el valor de Idioma sea
        'inglé, francé o italia
        'Primera etapa cambio de área.

        cadenaform = frm.Name

        cadenactr = frm.mnuAltPre.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        ' Each item's Text property is passed directly as the description argument and the Boolean
        ' result is not checked. Any value RegIdioma leaves in that argument through a ByRef
        ' parameter is written straight back to the menu item.
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuAltPre.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuArcCfg.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuArcCfg.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuArchivo.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuArchivo.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuArcSal.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuArcSal.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuConPre.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuConPre.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuFicCon.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuFicCon.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuFicNeD.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuFicNeD.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuFicNeT.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuFicNeT.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuFicTra.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuFicTra.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuFichas.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuFichas.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuPrediccion.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuPrediccion.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuFichas.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuFichas.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuVentanas.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuVentanas.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuVer.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuVer.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuToolBar.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuToolBar.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuStatusBar.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuStatusBar.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuAcercade.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuAcercade.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuAyuda.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuAyuda.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuContenido.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuContenido.Text)
        cadenaform = frm.Name

        cadenactr = frm.mnuCascade.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuCascade.Text)

        cadenaform = frm.Name

        cadenactr = frm.mnuMosaicoVertical.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuMosaicoVertical.Text)

        cadenaform = frm.Name

        cadenactr = frm.mnuMosaicoHoriz.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuMosaicoHoriz.Text)

        cadenaform = frm.Name

        cadenactr = frm.mnuCloseAll.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuCloseAll.Text)

        cadenaform = frm.Name

        cadenactr = frm.mnuArrangeIcons.Name
        tipctr = "mnu"
        Idioma = m_Idioma
        Indice = 0
        RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.mnuArrangeIcons.Text)

        ' Status bar items are looked up by name with type "status" under the MDI form's name.
        For z As Integer = 0 To frm.StatusStrip.Items.Count - 1

            cadenaform = frm.Name

            cadenactr = frm.StatusStrip.Items(z).Name
            tipctr = "status"
            Idioma = m_Idioma
            Indice = 0
            RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, frm.StatusStrip.Items(z).Text)
        Next

    End Sub
    ''' <summary>
    ''' Works like CargaCaption, but only names starting with "Group" are treated as containers. It
    ''' also shows a message box with the name of each top-level control and of each "lbl" inside a
    ''' group before translating it, so the form waits for each box to be dismissed.
    ''' </summary>
    Sub CargaCaptionTraza(ByVal frm As System.Windows.Forms.Form)

        Dim cadenaform As String
        Dim cadenactr As String
        Dim tipctr As String
        Dim Idioma As String
        Dim Descrip As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim NumCtls As Integer
        Dim Registro_Cargado As Boolean
        Dim Indice As Integer

        'En una función genérica para cualquier idioma,
        'ya que esta forma es muy fácilmente adaptable al cambio de idioma
        'extrae de la tabla de idiomas los captions adaptados
        'por defecto, el idioma seleccionado será el español se puede cambiar
        'a inglés o cualquier otro caracterizando que el valor de Idioma sea
        'inglé, francé o italia
        'Primera etapa cambio de área.

        'Lee primero el idioma de la forma, el índice siempre será 0
        Descrip = ""
        cadenaform = frm.Name
        cadenactr = cadenaform
        tipctr = "form"
        Idioma = m_Idioma
        Indice = 0
        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)

        'Cambia el idioma de la forma
        If Registro_Cargado Then
            frm.Text = Descrip
        End If

        'Controles contenedores
        With frm
            For i = 0 To .Controls.Count - 1
                ' Blocks until the user closes the box, once per top-level control.
                MsgBox(.Controls(i).Name)
                If Left(.Controls(i).Name, 5) = "Group" Then
                    For j = 0 To .Controls(i).Controls.Count - 1
                        If Left(.Controls(i).Controls(j).Name, 3) = "lbl" Then
                            MsgBox(.Controls(i).Controls(j).Name)
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "lbl"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "cmd" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "cmd"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "frm" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "frm"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "SST" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "SST"
                            NumCtls = .Controls(i).Controls(j).Controls.Count - 1
                            For k = 0 To NumCtls
                                Indice = k
                                Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                                If Registro_Cargado Then
                                    .Controls(i).Controls(j).Controls(k).Text = Descrip
                                End If
                            Next k
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "mnu" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "mnu"
                            Indice = 0
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        ElseIf Left(.Controls(i).Controls(j).Name, 3) = "lis" Then
                            cadenactr = .Controls(i).Controls(j).Name
                            tipctr = "lis"
                            k = 0
                            While RegIdioma(cadenaform, cadenactr, k, tipctr, Idioma, Descrip)
                                With CType(.Controls(i).Controls(j), ListBox).Items
                                    If k < .Count Then .Item(k) = Descrip Else .Add(Descrip)
                                End With
                                k = k + 1
                            End While
                        End If
                    Next j
                Else

                    'Controles no contenedores
                    If Left(.Controls(i).Name, 3) = "lbl" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "lbl"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If

                    ElseIf Left(.Controls(i).Name, 3) = "cmd" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "cmd"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If

                    ElseIf Left(.Controls(i).Name, 3) = "frm" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "frm"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If

                    ElseIf Left(.Controls(i).Name, 3) = "SST" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "SST"
                        NumCtls = .Controls(i).Controls.Count - 1
                        For j = 0 To NumCtls
                            Indice = j
                            Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                            If Registro_Cargado Then
                                .Controls(i).Controls(j).Text = Descrip
                            End If
                        Next j
                    ElseIf Left(.Controls(i).Name, 3) = "mnu" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "mnu"
                        Indice = 0
                        Registro_Cargado = RegIdioma(cadenaform, cadenactr, Indice, tipctr, Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Text = Descrip
                        End If
                    ElseIf Left(.Controls(i).Name, 3) = "lis" Then
                        cadenactr = .Controls(i).Name
                        tipctr = "lis"
                        j = 0
                        While RegIdioma(cadenaform, cadenactr, j, tipctr, Idioma, Descrip)
                            With CType(.Controls(i), ListBox).Items
                                If j < .Count Then .Item(j) = Descrip Else .Add(Descrip)
                            End With
                            j = j + 1
                        End While
                    End If
                End If
            Next i
        End With

    End Sub
    ''' <summary>
    ''' Sets grid column headers from "col_grd" records, where the record index is the column
    ''' position i, so reordering columns changes which header each one receives. It then stores the
    ''' "grd" record with index 0 in the grid's AccessibleDescription instead of a visible caption.
    ''' </summary>
    Sub CargaCaptionGridView(ByVal frm As System.Windows.Forms.Form, ByVal grd As System.Windows.Forms.DataGridView)

        Dim i As Integer
        Dim NumCols As Integer
        Dim nomform As String
        Dim nomctr As String
        Dim tipctr As String
        Dim Idioma As String
        Dim Descrip As String
        Dim Registro_Cargado As Boolean
        Dim cabecera As DataGridViewColumn

        'Afronta el tema desde una perspectiva genérica
        'cargando los valores del grid solo al principio
        'para ello será necesario averiguar primero si
        'el valor será posible

        'El grid será de tipo DATAGRID
        NumCols = grd.Columns.Count

        nomform = frm.Name
        nomctr = grd.Name
        Descrip = ""
        For i = 0 To NumCols - 1
            ' m_Idioma is read for each call, and a header changes only on a True result.
            Registro_Cargado = RegIdioma(nomform, nomctr, i, "col_grd", m_Idioma, Descrip)
            If Registro_Cargado Then
                grd.Columns(i).HeaderText = Descrip
            End If
        Next i
        ' This lookup reuses Descrip, but its value is applied only when this call returns True,
        ' so a leftover column header is never stored.
        Registro_Cargado = RegIdioma(nomform, nomctr, 0, "grd", m_Idioma, Descrip)
        If Registro_Cargado Then
            grd.AccessibleDescription = Descrip
        End If
    End Sub
    ''' <summary>
    ''' Translates controls placed inside the pages of a TabControl. Direct children of each page
    ''' that start with "lbl", "cmd" or "frm" are looked up with index 0, and "frm" children also
    ''' have their own "lbl" and "cmd" children handled. The page titles themselves are not changed
    ''' here.
    ''' </summary>
    Sub CargaCaptionSSTab(ByVal frm As System.Windows.Forms.Form, ByVal SSTab As System.Windows.Forms.TabControl)

        Dim i As Integer
        Dim j As Integer
        Dim NumCtls As Integer
        Dim nomctr As String
        Dim tipctr As String
        Dim Descrip As String
        Dim Registro_Cargado As Boolean

        With SSTab
            ' The Controls of a TabControl are its pages, so i walks the pages and j walks the
            ' controls on each page.
            For i = 0 To .Controls.Count - 1
                For j = 0 To .Controls(i).Controls.Count - 1
                    If Left(.Controls(i).Controls(j).Name, 3) = "lbl" Then
                        nomctr = .Controls(i).Controls(j).Name
                        tipctr = "lbl"
                        Registro_Cargado = RegIdioma(frm.Name, nomctr, 0, tipctr, m_Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Controls(j).Text = Descrip
                        End If
                    ElseIf Left(.Controls(i).Controls(j).Name, 3) = "cmd" Then
                        nomctr = .Controls(i).Controls(j).Name
                        tipctr = "cmd"
                        Registro_Cargado = RegIdioma(frm.Name, nomctr, 0, tipctr, m_Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Controls(j).Text = Descrip
                        End If
                    ElseIf Left(.Controls(i).Controls(j).Name, 3) = "frm" Then
                        nomctr = .Controls(i).Controls(j).Name
                        tipctr = "frm"
                        Registro_Cargado = RegIdioma(frm.Name, nomctr, 0, tipctr, m_Idioma, Descrip)
                        If Registro_Cargado Then
                            .Controls(i).Controls(j).Text = Descrip
                        End If
                        Dim k As Integer
                        ' This goes one level deeper only inside "frm" children. Other containers
                        ' on a page are not opened.
                        For k = 0 To .Controls(i).Controls(j).Controls.Count - 1
                            If Left(.Controls(i).Controls(j).Controls(k).Name, 3) = "lbl" Then
                                nomctr = .Controls(i).Controls(j).Controls(k).Name
                                tipctr = "lbl"
                                Registro_Cargado = RegIdioma(frm.Name, nomctr, 0, tipctr, m_Idioma, Descrip)
                                If Registro_Cargado Then
                                    .Controls(i).Controls(j).Controls(k).Text = Descrip
                                End If
                            ElseIf Left(.Controls(i).Controls(j).Controls(k).Name, 3) = "cmd" Then
                                nomctr = .Controls(i).Controls(j).Controls(k).Name
                                tipctr = "cmd"
                                Registro_Cargado = RegIdioma(frm.Name, nomctr, 0, tipctr, m_Idioma, Descrip)
                                If Registro_Cargado Then
                                    .Controls(i).Controls(j).Controls(k).Text = Descrip
                                End If
                            End If
                        Next k
                    End If
                Next j
            Next i
        End With
    End Sub
    ''' <summary>
    ''' Opens the help document for the current language read-only in a visible Word window. If the
    ''' file is missing, it shows "NOPLANTILLA" and quits the Word instance it started.
    ''' </summary>
    Public Sub AbrirAyuda()
        Dim Aplicacion As New Microsoft.Office.Interop.Word.Application
        Dim Ruta As String
        Dim NomPlantilla As String


        Ruta = System.Windows.Forms.Application.ExecutablePath
        ' The file name is built from m_Idioma, so each language value needs its own
        ' Plantillas\Ayuda_ file beside the executable.
        NomPlantilla = IO.Path.GetDirectoryName(Ruta) & "\Plantillas\Ayuda_" & m_Idioma & ".doc"

        If Not ExisteFichero(NomPlantilla) Then
            Call PresentarMensaje("NOPLANTILLA")
            Aplicacion.Quit()
            Exit Sub
        End If

        Aplicacion.Visible = True

        ' The third positional argument of Documents.Open is ReadOnly, so the help file cannot be
        ' saved over from this window.
        Aplicacion.Documents.Open(NomPlantilla, , True)
    End Sub

    ''' <summary>
    ''' Returns the RowIndex of the first entry in SelectedCells, or -1 when no cell is selected.
    ''' With several rows selected, the row returned depends on the collection's order and not on
    ''' the current row.
    ''' </summary>
    Public Function getSelectedRow(ByVal dataGV As DataGridView) As Integer
        'Función que devuelve la fila seleccionada en el Grid o -1 si no hay.
        Dim resultado As Integer = -1

        ' The Return inside the loop ends the function on its first pass, so at most one cell is
        ' examined.
        For i As Integer = 0 To dataGV.SelectedCells.Count - 1
            resultado = dataGV.SelectedCells(i).RowIndex
            Return resultado
        Next
        Return resultado
    End Function

    ''' <summary>
    ''' Lays out the condition list form to fit the form's current size. The order matters: group
    ''' widths are set first, then the grid width from them, then the button column from the grid's
    ''' right edge, and heights last.
    ''' </summary>
    Public Sub autoDimenCondiciones(ByVal m_frm As frmListCondi, ByVal dataGV As DataGridView)

        ' Assigning a Double to an Integer width rounds to the nearest even value on a tie.
        ' Example: a form 1005 wide gives 904.5, stored as 904.
        m_frm.grbPrincipal.Width = m_frm.Width * 0.9
        m_frm.grbCabecera.Width = m_frm.Width * 0.9

        m_frm.pcbTORDATRA.Location = New Drawing.Point((m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width) - (1.5 * m_frm.pcbTORDATRA.Width), m_frm.pcbTORDATRA.Location.Y)
        m_frm.lblTitulo.Location = New Drawing.Point(m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width - m_frm.lblTitulo.Width - (2 * m_frm.pcbTORDATRA.Width), m_frm.lblTitulo.Location.Y)

        ' The grid keeps its left offset and leaves two button widths free on the right. Example:
        ' a group 900 wide, a grid offset of 0 and a button 80 wide give a grid width of 740.
        dataGV.Width = m_frm.grbPrincipal.Width - (dataGV.Location.X - m_frm.grbPrincipal.Location.X) - (m_frm.cmdConsul.Width * 2)

        ' Each button is placed a quarter of its width past the grid's right edge. Continuing the
        ' example, with a grid X of 10 the buttons go to X 10 + 740 + 20 = 770.
        m_frm.cmdAñadir.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdAñadir.Width * 1 / 4, m_frm.cmdAñadir.Location.Y)
        m_frm.cmdConsul.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdConsul.Width * 1 / 4, m_frm.cmdConsul.Location.Y)
        m_frm.cmdCopiar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdCopiar.Width * 1 / 4, m_frm.cmdCopiar.Location.Y)
        m_frm.cmdModif.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdModif.Width * 1 / 4, m_frm.cmdModif.Location.Y)
        m_frm.cmdEliminar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdEliminar.Width * 1 / 4, m_frm.cmdEliminar.Location.Y)
        m_frm.cmdExcel.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdExcel.Width * 1 / 4, m_frm.cmdExcel.Location.Y)

        ' Limpiar is placed two of its widths in from the group's right edge, and Buscar is placed
        ' further left by 1.5 of its own widths plus two Limpiar widths.
        m_frm.cmdLimpiar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - 2 * m_frm.cmdLimpiar.Width, m_frm.cmdLimpiar.Location.Y)
        m_frm.cmdBuscar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - (1.5 * m_frm.cmdBuscar.Width) - (2 * m_frm.cmdLimpiar.Width), m_frm.cmdBuscar.Location.Y)

        ' Leaves four Salir heights below the group, puts Salir one height below it, and makes the
        ' grid one height shorter than the space under its top. Example: a form 600 high, a group
        ' at Y 100 and Salir 25 high give a group 400 high, Salir at Y 525 and, with a grid at Y
        ' 20, a grid 355 high.
        m_frm.grbPrincipal.Height = m_frm.Height - m_frm.grbPrincipal.Location.Y - (4 * m_frm.cmdSalir.Height)
        m_frm.cmdSalir.Location = New Drawing.Point(m_frm.cmdSalir.Location.X, m_frm.grbPrincipal.Location.Y + m_frm.grbPrincipal.Height + (m_frm.cmdSalir.Height))
        dataGV.Height = m_frm.grbPrincipal.Height - dataGV.Location.Y - (m_frm.cmdSalir.Height)

    End Sub

    ''' <summary>
    ''' Same layout sequence as autoDimenCondiciones for the front-tyre list form. The logo is moved
    ''' 1.75 widths in and the grid leaves 2.5 button widths on the right.
    ''' </summary>
    Public Sub autoDimenNeumaDel(ByVal m_frm As TRACTOR_PT.frmListNeuDel, ByVal dataGV As DataGridView)

        m_frm.grbPrincipal.Width = m_frm.Width * 0.9
        m_frm.grbCabecera.Width = m_frm.Width * 0.9

        m_frm.pcbTORDATRA.Location = New Drawing.Point((m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width) - (1.75 * m_frm.pcbTORDATRA.Width), m_frm.pcbTORDATRA.Location.Y)
        m_frm.lblTitulo.Location = New Drawing.Point(m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width - m_frm.lblTitulo.Width - (2 * m_frm.pcbTORDATRA.Width), m_frm.lblTitulo.Location.Y)

        ' With a button 80 wide, 2.5 widths reserve 200 instead of 160, so the grid is 40 narrower
        ' than on the condition form.
        dataGV.Width = (m_frm.grbPrincipal.Width - (dataGV.Location.X - m_frm.grbPrincipal.Location.X) - (m_frm.cmdConsul.Width * 2.5))

        m_frm.cmdAñadir.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdAñadir.Width * 1 / 4, m_frm.cmdAñadir.Location.Y)
        m_frm.cmdConsul.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdConsul.Width * 1 / 4, m_frm.cmdConsul.Location.Y)
        m_frm.cmdCopiar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdCopiar.Width * 1 / 4, m_frm.cmdCopiar.Location.Y)
        m_frm.cmdModif.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdModif.Width * 1 / 4, m_frm.cmdModif.Location.Y)
        m_frm.cmdEliminar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdEliminar.Width * 1 / 4, m_frm.cmdEliminar.Location.Y)
        m_frm.cmdExcel.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdExcel.Width * 1 / 4, m_frm.cmdExcel.Location.Y)

        m_frm.cmdLimpiar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - 2.5 * m_frm.cmdLimpiar.Width, m_frm.cmdLimpiar.Location.Y)
        m_frm.cmdBuscar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - (2 * m_frm.cmdBuscar.Width) - (2 * m_frm.cmdLimpiar.Width), m_frm.cmdBuscar.Location.Y)

        m_frm.grbPrincipal.Height = m_frm.Height - m_frm.grbPrincipal.Location.Y - (4 * m_frm.cmdSalir.Height)
        m_frm.cmdSalir.Location = New Drawing.Point(m_frm.cmdSalir.Location.X, m_frm.grbPrincipal.Location.Y + m_frm.grbPrincipal.Height + (m_frm.cmdSalir.Height))
        dataGV.Height = m_frm.grbPrincipal.Height - dataGV.Location.Y - (m_frm.cmdSalir.Height)

    End Sub

    ''' <summary>
    ''' Same layout as autoDimenNeumaDel, applied to the rear-tyre list form with the same 1.75 and
    ''' 2.5 factors.
    ''' </summary>
    Public Sub autoDimenNeumaTra(ByVal m_frm As TRACTOR_PT.frmListNeuTra, ByVal dataGV As DataGridView)

        m_frm.grbPrincipal.Width = m_frm.Width * 0.9
        m_frm.grbCabecera.Width = m_frm.Width * 0.9

        m_frm.pcbTORDATRA.Location = New Drawing.Point((m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width) - (1.75 * m_frm.pcbTORDATRA.Width), m_frm.pcbTORDATRA.Location.Y)
        m_frm.lblTitulo.Location = New Drawing.Point(m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width - m_frm.lblTitulo.Width - (2 * m_frm.pcbTORDATRA.Width), m_frm.lblTitulo.Location.Y)

        dataGV.Width = m_frm.grbPrincipal.Width - (dataGV.Location.X - m_frm.grbPrincipal.Location.X) - (m_frm.cmdConsul.Width * 2.5)

        m_frm.cmdAñadir.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdAñadir.Width * 1 / 4, m_frm.cmdAñadir.Location.Y)
        m_frm.cmdConsul.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdConsul.Width * 1 / 4, m_frm.cmdConsul.Location.Y)
        m_frm.cmdCopiar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdCopiar.Width * 1 / 4, m_frm.cmdCopiar.Location.Y)
        m_frm.cmdModif.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdModif.Width * 1 / 4, m_frm.cmdModif.Location.Y)
        m_frm.cmdEliminar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdEliminar.Width * 1 / 4, m_frm.cmdEliminar.Location.Y)
        m_frm.cmdExcel.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdExcel.Width * 1 / 4, m_frm.cmdExcel.Location.Y)

        m_frm.cmdLimpiar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - 2.5 * m_frm.cmdLimpiar.Width, m_frm.cmdLimpiar.Location.Y)
        m_frm.cmdBuscar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - (2 * m_frm.cmdBuscar.Width) - (2 * m_frm.cmdLimpiar.Width), m_frm.cmdBuscar.Location.Y)

        m_frm.grbPrincipal.Height = m_frm.Height - m_frm.grbPrincipal.Location.Y - (4 * m_frm.cmdSalir.Height)
        m_frm.cmdSalir.Location = New Drawing.Point(m_frm.cmdSalir.Location.X, m_frm.grbPrincipal.Location.Y + m_frm.grbPrincipal.Height + (m_frm.cmdSalir.Height))
        dataGV.Height = m_frm.grbPrincipal.Height - dataGV.Location.Y - (m_frm.cmdSalir.Height)

    End Sub

    ''' <summary>
    ''' Same layout and factors as autoDimenCondiciones, applied to the prediction list form.
    ''' </summary>
    Public Sub autoDimenPrediccion(ByVal m_frm As TRACTOR_PT.frmListPredic, ByVal dataGV As DataGridView)

        m_frm.grbPrincipal.Width = m_frm.Width * 0.9
        m_frm.grbCabecera.Width = m_frm.Width * 0.9

        m_frm.pcbTORDATRA.Location = New Drawing.Point((m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width) - (1.5 * m_frm.pcbTORDATRA.Width), m_frm.pcbTORDATRA.Location.Y)
        m_frm.lblTitulo.Location = New Drawing.Point(m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width - m_frm.lblTitulo.Width - (2 * m_frm.pcbTORDATRA.Width), m_frm.lblTitulo.Location.Y)

        dataGV.Width = m_frm.grbPrincipal.Width - (dataGV.Location.X - m_frm.grbPrincipal.Location.X) - (m_frm.cmdConsul.Width * 2)

        m_frm.cmdAñadir.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdAñadir.Width * 1 / 4, m_frm.cmdAñadir.Location.Y)
        m_frm.cmdConsul.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdConsul.Width * 1 / 4, m_frm.cmdConsul.Location.Y)
        m_frm.cmdCopiar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdCopiar.Width * 1 / 4, m_frm.cmdCopiar.Location.Y)
        m_frm.cmdModif.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdModif.Width * 1 / 4, m_frm.cmdModif.Location.Y)
        m_frm.cmdEliminar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdEliminar.Width * 1 / 4, m_frm.cmdEliminar.Location.Y)
        m_frm.cmdExcel.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdExcel.Width * 1 / 4, m_frm.cmdExcel.Location.Y)

        m_frm.cmdLimpiar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - 2 * m_frm.cmdLimpiar.Width, m_frm.cmdLimpiar.Location.Y)
        m_frm.cmdBuscar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - (1.5 * m_frm.cmdBuscar.Width) - (2 * m_frm.cmdLimpiar.Width), m_frm.cmdBuscar.Location.Y)

        m_frm.grbPrincipal.Height = m_frm.Height - m_frm.grbPrincipal.Location.Y - (4 * m_frm.cmdSalir.Height)
        m_frm.cmdSalir.Location = New Drawing.Point(m_frm.cmdSalir.Location.X, m_frm.grbPrincipal.Location.Y + m_frm.grbPrincipal.Height + (m_frm.cmdSalir.Height))
        dataGV.Height = m_frm.grbPrincipal.Height - dataGV.Location.Y - (m_frm.cmdSalir.Height)

    End Sub

    ''' <summary>
    ''' Same sequence for the tractor list form. The logo is moved 2 widths in and the title 2.5
    ''' logo widths in, and the grid leaves 2.5 button widths on the right.
    ''' </summary>
    Public Sub autoDimenTractor(ByVal m_frm As TRACTOR_PT.frmListTractor, ByVal dataGV As DataGridView)

        m_frm.grbPrincipal.Width = m_frm.Width * 0.9
        m_frm.grbCabecera.Width = m_frm.Width * 0.9

        ' The logo moves further in here than on the other list forms, and the title keeps half a
        ' logo width of extra space beyond the logo.
        m_frm.pcbTORDATRA.Location = New Drawing.Point((m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width) - (2 * m_frm.pcbTORDATRA.Width), m_frm.pcbTORDATRA.Location.Y)

        m_frm.lblTitulo.Location = New Drawing.Point(m_frm.grbCabecera.Location.X + m_frm.grbCabecera.Width - m_frm.lblTitulo.Width - (2.5 * m_frm.pcbTORDATRA.Width), m_frm.lblTitulo.Location.Y)

        dataGV.Width = m_frm.grbPrincipal.Width - (dataGV.Location.X - m_frm.grbPrincipal.Location.X) - (m_frm.cmdConsul.Width * 2.5)

        m_frm.cmdAñadir.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdAñadir.Width * 1 / 4, m_frm.cmdAñadir.Location.Y)
        m_frm.cmdConsul.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdConsul.Width * 1 / 4, m_frm.cmdConsul.Location.Y)
        m_frm.cmdCopiar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdCopiar.Width * 1 / 4, m_frm.cmdCopiar.Location.Y)
        m_frm.cmdModif.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdModif.Width * 1 / 4, m_frm.cmdModif.Location.Y)
        m_frm.cmdEliminar.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdEliminar.Width * 1 / 4, m_frm.cmdEliminar.Location.Y)
        m_frm.cmdExcel.Location = New Drawing.Point(dataGV.Location.X + dataGV.Width + m_frm.cmdExcel.Width * 1 / 4, m_frm.cmdExcel.Location.Y)

        m_frm.cmdLimpiar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - 2.5 * m_frm.cmdLimpiar.Width, m_frm.cmdLimpiar.Location.Y)
        m_frm.cmdBuscar.Location = New Drawing.Point(m_frm.grbPrincipal.Location.X + m_frm.grbPrincipal.Width - (2 * m_frm.cmdBuscar.Width) - (2 * m_frm.cmdLimpiar.Width), m_frm.cmdBuscar.Location.Y)

        m_frm.grbPrincipal.Height = m_frm.Height - m_frm.grbPrincipal.Location.Y - (4 * m_frm.cmdSalir.Height)
        m_frm.cmdSalir.Location = New Drawing.Point(m_frm.cmdSalir.Location.X, m_frm.grbPrincipal.Location.Y + m_frm.grbPrincipal.Height + (m_frm.cmdSalir.Height))
        dataGV.Height = m_frm.grbPrincipal.Height - dataGV.Location.Y - (m_frm.cmdSalir.Height)

    End Sub
End Module
