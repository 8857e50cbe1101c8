''' <summary>
''' The prediction jobs. The tractor (axles 3000 and 2000 kg, wheelbase 2.5 m, hitch 0.6 m,
''' ratio 1.2), the rear tyre (0.5 m wide, 1.8 m unloaded, rolling radius 0.8 m, loaded radius
''' 0.7 m, rim 38", 3000 kg), the front tyre (0.3, 1.2, 0.55, 0.5, rim 24", 2000 kg) and the
''' condition (cone index 800, pull 1500 kg) give the expected results, worked out by hand from
''' the formulas of frmPrediccion (Calculo, CNDoble_BN and MN).
''' </summary>
Public MustInherit Class PrediccionBase
    Inherits Entorno

    Protected Sub New()
        ' Each test class starts with one record of each kind. The rims are stored in metres as
        ' the tyre form derives them: 38 × 0.0254 = 0.9652 and 24 × 0.0254 = 0.6096. The static
        ' total is 3000 + 2000 = 5000.
        Sql("INSERT INTO Tractores (cod_referencia, cod_modelo, qnu_potencia, qnu_PesEjeTra, qnu_PesEjeDel, qnu_PesEstTot, qnu_Batalla, qnu_AltEngan, qnu_AbsCentMas, qnu_RelMecani) VALUES (?,?,?,?,?,?,?,?,?,?)",
            "T1", "M1", 100, 3000, 2000, 5000, 2.5, 0.6, 1, 1.2)
        Sql("INSERT INTO NeumatiTra (cod_referencia, cod_modelo, qnu_anchobalon, qnu_diameLlanta, qnu_pulgadas, qnu_diameSinCar, qnu_radioEst, qnu_radioRod, qnu_PesoMax) VALUES (?,?,?,?,?,?,?,?,?)",
            "NT1", "R", 0.5, 0.9652, 38, 1.8, 0.7, 0.8, 3000)
        Sql("INSERT INTO NeumatiDel (cod_referencia, cod_modelo, qnu_anchobalon, qnu_diameLlanta, qnu_pulgadas, qnu_diameSinCar, qnu_radioEst, qnu_radioRod, qnu_PesoMax) VALUES (?,?,?,?,?,?,?,?,?)",
            "ND1", "F", 0.3, 0.6096, 24, 1.2, 0.5, 0.55, 2000)
        Sql("INSERT INTO Condiciones (cod_referencia, qnu_IndCono, qnu_TracHor) VALUES (?,?,?)", "C1", 800, 1500)
    End Sub

    ' Chooses the records, the theory and the traction, as a user picks them from the lists.
    Protected Shared Sub Elegir(ficha As frmPrediccion, teoria As String, traccion As String)
        ficha.cmbRefTractor.SelectedItem = "T1"
        ficha.cmbRefNeuTra.SelectedItem = "NT1"
        ficha.cmbRefNeuDel.SelectedItem = "ND1"
        ficha.cmbRefCondi.SelectedItem = "C1"
        ' The theory and traction lists show titles in the current language, so the code is turned
        ' into the title for m_Idioma before it is selected.
        ficha.cmbTeoriaPred.SelectedItem = TituloTeoria(teoria, m_Idioma)
        ficha.cmbTraccPred.SelectedItem = TituloTraccion(traccion, m_Idioma)
    End Sub

End Class

Public Class PrediccionTests
    Inherits PrediccionBase

    ' Opens Crear Predicción from the main window and runs respuesta on the form.
    Private Sub Crear(respuesta As Action(Of frmPrediccion), ParamArray otras() As Action(Of Form))
        Dim ventana = Principal()
        ' The prediction form's answer goes first and any answers for dialogs it opens follow in
        ' order. The lambda is cast to Action(Of Form) so the array matches otras and Concat can
        ' join them.
        Con(Sub() ventana.mnuAltPre.PerformClick(), {CType(Sub(f) respuesta(DirectCast(f, frmPrediccion)), Action(Of Form))}.Concat(otras).ToArray())
    End Sub

    Private Shared Function Numero(caja As TextBox) As Double
        ' CDbl parses with the current culture, so the boxes are read the way they are displayed.
        Return CDbl(caja.Text)
    End Function

    ''' <summary>
    ''' Each row gives the theory, the traction, the expected reaction, the coefficient box and its
    ''' value, the first slip, the second slip (0 when single), and the report row and column of the
    ''' slips. Double traction keeps the reaction and coefficient of single, adds a second slip in
    ''' column 7, and moves the slip row up by one: 47/46, 53/52, 59/58.
    ''' </summary>
    <Theory>
    <InlineData("CNORI", "SIMPLE", 3473.7, "txtNumCar_CN1", 42.2572, 9.7, 0.0, 47, 0)>
    <InlineData("CNMOD", "SIMPLE", 3473.7, "txtNumCar_CN1", 42.2572, 15.0, 0.0, 47, 0)>
    <InlineData("CNORI", "DOBLE", 3473.7, "txtNumCar_CN1", 42.2572, 15.4, -2.5, 46, 7)>
    <InlineData("CNMOD", "DOBLE", 3473.7, "txtNumCar_CN1", 42.2572, 23.7, 7.5, 46, 7)>
    <InlineData("MN", "SIMPLE", 3468.8, "txtCoefi_MN1", 19.5562, 12.0, 0.0, 53, 0)>
    <InlineData("MN", "DOBLE", 3468.8, "txtCoefi_MN1", 19.5562, 14.8, -3.2, 52, 7)>
    <InlineData("BN", "SIMPLE", 3461.0, "txtCoefi_BN1", 55.1043, 10.9, 0.0, 59, 0)>
    <InlineData("BN", "DOBLE", 3461.0, "txtCoefi_BN1", 55.1043, 14.7, -3.4, 58, 7)>
    Public Sub CalculaLaTeoriaEImprimeSusValores(teoria As String, traccion As String, reaccion As Double, coeficiente As String, valor As Double, deslizamiento As Double, deslizamiento2 As Double, fila As Integer, columna2 As Integer)
        Dim doble = traccion = "DOBLE"
        Crear(Sub(ficha)
                  Elegir(ficha, teoria, traccion)
                  ficha.txtReferencia.Text = "P1"
                  ficha.cmdEXEPrediccion.PerformClick()
                  ' Running the prediction switches to the second tab, index 1, where the results
                  ' are shown.
                  Assert.Equal(1, ficha.SSTabOpciones.SelectedIndex)
                  ' Double traction shows the second slip box and hides txtMUt; single traction
                  ' does the reverse.
                  Assert.Equal(doble, ficha.txtDelta2.Visible)
                  Assert.Equal(Not doble, ficha.txtMUt.Visible)
                  ' Precision 1 compares to one decimal place; the coefficients below are compared
                  ' to three.
                  Assert.Equal(reaccion, Numero(ficha.txtReacVer1), 1)
                  Assert.Equal(valor, Numero(DirectCast(Campo(ficha, coeficiente), TextBox)), 3)
                  Assert.Equal(deslizamiento, Numero(ficha.txtDelta), 1)
                  If doble Then Assert.Equal(deslizamiento2, Numero(ficha.txtDelta2), 1)
                  ficha.txtVersPred.Text = "1"
                  ficha.cmdImprimir.PerformClick()
                  ' Cancel ends the modal form without pressing Accept, so nothing is stored.
                  ficha.DialogResult = DialogResult.Cancel
              End Sub)
        ' Each written cell appears in Salida as "Excel: cell (row, column) = value" on its own
        ' line. The trailing NewLine makes the match exact, so 3000 cannot match a longer number.
        Dim informe = Salida.ToString()
        Assert.Contains("Excel: cell (4, 3) = P1" & Environment.NewLine, informe)
        Assert.Contains("Excel: cell (9, 3) = 3000" & Environment.NewLine, informe)
        ' The slip is formatted with the invariant culture so the decimal point matches the log on
        ' any machine, e.g. "-2.5".
        Assert.Contains("Excel: cell (" & fila & ", 3) = " & deslizamiento.ToString(Globalization.CultureInfo.InvariantCulture) & Environment.NewLine, informe)
        If doble Then Assert.Contains("Excel: cell (" & fila & ", " & columna2 & ") = " & deslizamiento2.ToString(Globalization.CultureInfo.InvariantCulture) & Environment.NewLine, informe)
        Assert.Contains("Excel: sheet printed", informe)
        ' In Spanish nothing goes to row 1, column 1, whereas the English test finds a translated
        ' title there.
        Assert.DoesNotContain("Excel: cell (1, 1)", informe)
    End Sub

    <Fact>
    Public Sub UnCalculoImposibleLoAvisa()
        Crear(Sub(ficha)
                  ficha.cmbRefTractor.SelectedItem = "T1"
                  ' Setting Text rather than SelectedItem enters a reference that no rear tyre
                  ' has, so the calculation has no tyre data and answers ERRCALCULO.
                  ficha.cmbRefNeuTra.Text = "NO EXISTE"
                  ficha.cmbRefNeuDel.SelectedItem = "ND1"
                  ficha.cmbRefCondi.SelectedItem = "C1"
                  ficha.cmbTeoriaPred.SelectedItem = TituloTeoria("CNORI", m_Idioma)
                  ficha.cmbTraccPred.SelectedItem = TituloTraccion("SIMPLE", m_Idioma)
                  ficha.txtReferencia.Text = "P1"
                  ficha.cmdEXEPrediccion.PerformClick()
                  ficha.DialogResult = DialogResult.Cancel
              End Sub, Pulsar(DialogResult.OK))
        Assert.Equal({Texto("ERRCALCULO")}, Mensajes)
    End Sub

    <Theory>
    <InlineData("CNORI")>
    <InlineData("MN")>
    <InlineData("BN")>
    Public Sub UnDeslizamientoImposibleLoAvisa(teoria As String)
        ' Same cone index but a pull of 5000 kg, the tractor's whole static weight, instead of
        ' 1500; every theory listed rejects it with ERRDESLIZA.
        Sql("INSERT INTO Condiciones (cod_referencia, qnu_IndCono, qnu_TracHor) VALUES (?,?,?)", "C9", 800, 5000)
        Dim deslizamiento As String = Nothing
        Crear(Sub(ficha)
                  Elegir(ficha, teoria, "SIMPLE")
                  ficha.cmbRefCondi.SelectedItem = "C9"
                  ficha.txtReferencia.Text = "P1"
                  ficha.cmdEXEPrediccion.PerformClick()
                  deslizamiento = ficha.txtDelta.Text
                  ficha.DialogResult = DialogResult.Cancel
              End Sub, Pulsar(DialogResult.OK))
        Assert.Equal({Texto("ERRDESLIZA")}, Mensajes)
        ' After the refusal the slip box is left empty rather than holding a number.
        Assert.Equal("", deslizamiento)
    End Sub

    <Fact>
    Public Sub EnInglesElInformeLlevaLosLiteralesYLaVistaPreviaNoImprime()
        ' The language is saved before Principal opens the main window, so English is already in
        ' force when the report is built.
        SaveSetting("TRACTOR_PT", "Configuracion", "Idioma", "INGLES")
        Crear(Sub(ficha)
                  Elegir(ficha, "MN", "SIMPLE")
                  ficha.txtReferencia.Text = "P1"
                  ficha.txtVersPred.Text = "1"
                  ficha.cmdEXEPrediccion.PerformClick()
                  ficha.cmdVistaPrevia.PerformClick()
                  ficha.DialogResult = DialogResult.Cancel
              End Sub)
        Dim informe = Salida.ToString()
        ' The single-traction MN template is used, and the title is written in English.
        Assert.Contains("MnST.xlt", informe)
        Assert.Contains("Excel: cell (1, 1) = TRACTION PREDICTION - MN, SINGLE TRACTION", informe)
        ' This is the same MN single slip of 12 at row 53 as in the theory table, so only the
        ' literals change with the language.
        Assert.Contains("Excel: cell (53, 3) = 12", informe)
        Assert.Contains("Excel: sheet previewed", informe)
        Assert.DoesNotContain("printed", informe)
    End Sub

    <Fact>
    Public Sub SinPlantillaLoAvisa()
        ' The double BN template is moved aside; Finally moves it back even if Crear fails, so
        ' later tests still find it.
        Dim plantilla = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "Plantillas", "BnDT.xlt")
        IO.File.Move(plantilla, plantilla & ".aparte")
        Try
            Crear(Sub(ficha)
                      Elegir(ficha, "BN", "DOBLE")
                      ficha.txtReferencia.Text = "P1"
                      ficha.txtVersPred.Text = "1"
                      ficha.cmdEXEPrediccion.PerformClick()
                      ficha.cmdImprimir.PerformClick()
                      ficha.DialogResult = DialogResult.Cancel
                  End Sub, Pulsar(DialogResult.OK))
        Finally
            IO.File.Move(plantilla & ".aparte", plantilla)
        End Try
        Assert.Equal({Texto("NOPLANTILLA")}, Mensajes)
        ' The missing template is reported before any workbook is opened.
        Assert.DoesNotContain("Excel: workbook", Salida.ToString())
    End Sub

End Class

Public Class PrediccionListaTests
    Inherits PrediccionBase

    ''' <summary>
    ''' Adds P0 after the base records. VALUES has no column list, so 7 keys, 26 results and the
    ''' version must match the table's columns in order.
    ''' </summary>
    Public Sub New()
        ' A stored prediction with every result at 0, as the program saves one.
        Sql("INSERT INTO Predicciones VALUES (?,?,?,?,?,?,?," & String.Join(",", Enumerable.Repeat("0", 26)) & ",1)",
            "P0", "T1", "NT1", "ND1", "C1", "CNORI", "SIMPLE")
    End Sub

    Private Function AbrirLista() As frmListPredic
        Dim ventana = Principal()
        ventana.toolListaPrediccion.PerformClick()
        ' OfType picks the prediction list among the children, and Single fails unless exactly one
        ' is open.
        Return ventana.MdiChildren.OfType(Of frmListPredic).Single()
    End Function

    <Fact>
    Public Sub LaListaMuestraLasPrediccionesGuardadas()
        Dim lista = AbrirLista()
        Assert.Equal({"P0"}, Filas(lista.grdPrediccion))
        ' The typed dataset gives the raw row, so the tractor reference and the version can be
        ' checked directly.
        Dim tabla = lista.DBTraccion_con_DatosDataSet8.Predicciones
        Assert.Equal("T1", tabla.Rows(0)("cod_RefTrac"))
        Assert.Equal(1, tabla.Rows(0)("qnu_Version"))
        ' ZZ matches no condition reference. After Limpiar, ND matches ND1 as part of the
        ' front-tyre reference.
        lista.txtRefCondi.Text = "ZZ"
        lista.cmdBuscar.PerformClick()
        Assert.Empty(Filas(lista.grdPrediccion))
        lista.cmdLimpiar.PerformClick()
        lista.txtRefNeuDel.Text = "ND"
        lista.cmdBuscar.PerformClick()
        Assert.Equal({"P0"}, Filas(lista.grdPrediccion))
    End Sub

    <Fact>
    Public Sub CreaYGuardaTodosLosResultadosQueLuegoSeConsultan()
        Dim lista = AbrirLista()
        Dim referencia As String = ""
        Con(Sub() lista.cmdAñadir.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmPrediccion)
                Elegir(ficha, "BN", "DOBLE")
                ' Focusing the reference box fills it with a default made from the choices joined
                ' by hyphens: tractor, rear tyre, front tyre, condition, theory and traction,
                ' giving T1-NT1-ND1-C1-BN-Doble.
                ficha.txtReferencia.Focus()
                referencia = ficha.txtReferencia.Text
                ficha.txtReferencia.Text = "P1"
                ficha.txtVersPred.Text = "1"
                ficha.cmdEXEPrediccion.PerformClick()
                ficha.cmdAceptar.PerformClick()
            End Sub)
        Assert.Equal("T1-NT1-ND1-C1-BN-Doble", referencia)
        ' One Accept produces both messages, INSERTOK then UPDATEOK, and P1 is added after P0.
        Assert.Equal({Texto("INSERTOK"), Texto("UPDATEOK")}, Mensajes)
        Assert.Equal({"P0", "P1"}, Filas(lista.grdPrediccion))

        Dim leida As frmPrediccion = Nothing
        ' Consult hides the run button; the figures read back equal the BN DOBLE row of
        ' CalculaLaTeoria.
        Con(Sub() lista.cmdConsul.PerformClick(), Sub(f)
                                                      leida = DirectCast(f, frmPrediccion)
                                                      Assert.False(leida.cmdEXEPrediccion.Visible)
                                                      leida.cmdAceptar.PerformClick()
                                                  End Sub)
        Assert.Equal("T1", leida.cmbRefTractor.Text)
        Assert.Equal("BN", leida.cmbTeoriaPred.Text)
        Assert.Equal("Doble", leida.cmbTraccPred.Text)
        Assert.Equal("1", leida.txtVersPred.Text)
        Assert.Equal(3461.0, CDbl(leida.txtReacVer1.Text), 1)
        Assert.Equal(14.7, CDbl(leida.txtDelta.Text), 1)
        Assert.Equal(-3.4, CDbl(leida.txtDelta2.Text), 1)
        Assert.Equal(55.1043, CDbl(leida.txtCoefi_BN1.Text), 3)
        ' The tractor and condition fields are filled from their records: 3000 kg rear axle and
        ' cone index 800.
        Assert.Equal("3000", leida.txtPesEjeTra.Text)
        Assert.Equal("800", leida.txtIndiceCono.Text)
    End Sub

    <Fact>
    Public Sub PideLosCamposYUnaNuevaVersionYNoRepiteReferencia()
        Dim lista = AbrirLista()
        Con(Sub() lista.cmdModif.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmPrediccion)
                ' The first Accept keeps version 1, the stored one, and gets NOVERSI. Raising it
                ' to 2 is accepted, and the row then holds version 2.
                ficha.cmdAceptar.PerformClick()
                ficha.txtVersPred.Text = "2"
                ficha.cmdAceptar.PerformClick()
            End Sub, Pulsar(DialogResult.OK))
        Assert.Equal({Texto("NOVERSI"), Texto("UPDATEOK"), Texto("UPDATEOK")}, Mensajes)
        ' The version comes back from the data table as a Long, hence 2L.
        Assert.Equal(2L, CType(lista.grdPrediccion.DataSource, DataTable).Rows(0)("qnu_Version"))

        Mensajes.Clear()
        Con(Sub() lista.cmdCopiar.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmPrediccion)
                ' A copy keeps reference P0. With no version the form asks for the field; with
                ' version 1 it finds the reference already taken, so Cancel ends it.
                ficha.txtVersPred.Text = ""
                ficha.cmdAceptar.PerformClick()
                ficha.txtVersPred.Text = "1"
                ficha.cmdAceptar.PerformClick()
                f.DialogResult = DialogResult.Cancel
            End Sub, Pulsar(DialogResult.OK), Pulsar(DialogResult.OK))
        Assert.Equal({Texto("REQUERIDO"), Texto("REFDUPLI")}, Mensajes)
        Assert.Equal({"P0"}, Filas(lista.grdPrediccion))
    End Sub

    <Fact>
    Public Sub EliminarPreguntaAntes()
        Dim lista = AbrirLista()
        ' The first delete is answered No and P0 stays. The second is answered Yes and removes it,
        ' so AVISOELIMINAR appears twice.
        Con(Sub() lista.cmdEliminar.PerformClick(), Sub(f) DirectCast(f, frmPrediccion).cmdAceptar.PerformClick(), Pulsar(DialogResult.No))
        Assert.Equal({"P0"}, Filas(lista.grdPrediccion))
        Con(Sub() lista.cmdEliminar.PerformClick(), Sub(f) DirectCast(f, frmPrediccion).cmdAceptar.PerformClick(), Pulsar(DialogResult.Yes))
        Assert.Equal({Texto("AVISOELIMINAR"), Texto("AVISOELIMINAR"), Texto("DELETEOK")}, Mensajes)
        Assert.Empty(Filas(lista.grdPrediccion))
    End Sub

    <Fact>
    Public Sub ElAltaRapidaAnadeElTractorYElNeumaticoYLosElige()
        Dim ventana = Principal()
        Dim elegido As String = "", peso As String = "", neumatico As Object = Nothing, balon As String = ""
        Con(Sub() ventana.toolCrearPrediccion.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmPrediccion)
                ' cmdBuscar opens the tractor form, the second answer. After it, the new T9 is the
                ' selected tractor and its 4000 kg rear axle is shown. Button1 opens the tyre
                ' form, answered by NeumaticoTests.Rellenar, and NT9 becomes the rear tyre with
                ' its 0.5 balloon width.
                ficha.cmdBuscar.PerformClick()
                elegido = ficha.cmbRefTractor.Text
                peso = ficha.txtPesEjeTra.Text
                ficha.Button1.PerformClick()
                neumatico = ficha.cmbRefNeuTra.SelectedItem
                balon = ficha.txtBalon1.Text
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub(f)
                Dim tractor = DirectCast(f, frmTractores)
                tractor.txtRefer.Text = "T9"
                tractor.txtPesEjeTra.Text = "4000"
                tractor.txtPesEjeDel.Text = "2000"
                tractor.txtBatalla.Text = "2.5"
                tractor.txtAltEng.Text = "0.6"
                tractor.txtRelMeca.Text = "1"
                tractor.cmdAceptar.PerformClick()
            End Sub,
            NeumaticoTests.Rellenar("NT9"))
        Assert.Equal("T9", elegido)
        Assert.Equal("4000", peso)
        Assert.Equal("NT9", neumatico)
        Assert.Equal("0.5", balon)
    End Sub

    <Fact>
    Public Sub RechazaUnaReferenciaDeMasDe50YLaListaSigueAbriendose()
        Dim lista = AbrirLista()
        Con(Sub() lista.cmdAñadir.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmPrediccion)
                Elegir(ficha, "CNORI", "SIMPLE")
                ' 51 characters, one over 50. The two messages are not translated texts: the first
                ' starts with the INSERT statement and the second names cod_referencia.
                ficha.txtReferencia.Text = New String("P"c, 51)
                ficha.txtVersPred.Text = "1"
                ficha.cmdEXEPrediccion.PerformClick()
                ficha.cmdAceptar.PerformClick()
            End Sub, Pulsar(DialogResult.OK), Pulsar(DialogResult.OK))
        Assert.StartsWith("INSERT INTO Predicciones", Mensajes(0))
        Assert.Contains("cod_referencia", Mensajes(1))
        ' Closing and reopening through mnuConPre shows that the list still opens and that the
        ' failed insert left only P0.
        Dim ventana = DirectCast(lista.MdiParent, MDITraccion)
        lista.Close()
        ventana.mnuConPre.PerformClick()
        Assert.Equal({"P0"}, Filas(ventana.MdiChildren.OfType(Of frmListPredic).Single().grdPrediccion))
    End Sub

    <Fact>
    Public Sub ExportaCadaColumnaQueMuestraLaLista()
        ' A second row with results 1 to 26 and version 2, so each exported cell has its own value
        ' to match.
        Sql("INSERT INTO Predicciones VALUES (?,?,?,?,?,?,?," & String.Join(",", Enumerable.Range(1, 26)) & ",2)",
            "P1", "T1", "NT1", "ND1", "C1", "BN", "DOBLE")
        Dim lista = AbrirLista()
        Con(Sub() lista.cmdExcel.PerformClick())
        Assert.Empty(Mensajes)
        Dim libro = Salida.ToString()
        Dim tabla = CType(lista.grdPrediccion.DataSource, DataTable)
        For Each columna As DataGridViewColumn In lista.grdPrediccion.Columns
            Dim nombre = columna.DataPropertyName
            ' Header row 1 holds each grid column's DataPropertyName, and rows 2 and 3 hold the
            ' two predictions. Excel counts from 1, hence Index + 1 and fila + 2.
            Assert.Contains($"Excel: cell (1, {columna.Index + 1}) = {nombre}{Environment.NewLine}", libro)
            For fila = 0 To 1
                Assert.Contains($"Excel: cell ({fila + 2}, {columna.Index + 1}) = {tabla.Rows(fila)(nombre)}{Environment.NewLine}", libro)
            Next
        Next
        ' No header is written in column 23.
        Assert.DoesNotContain("(1, 23)", libro)
    End Sub

End Class
