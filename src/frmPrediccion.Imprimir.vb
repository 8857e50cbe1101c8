Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form

    Private Sub ImprimirPrediccion(VistaPrevia As Boolean)
        Dim oExcel As New Excel.Application
        Dim RutaPlantilla As String = ""
        ' The handler is installed after the Excel application is created, so a failure to start
        ' Excel goes to the caller, not to the message box below.
        On Error GoTo EI_ImprimirPrediccion

        ' Runs before the template path is built, because the path reads m_TipTeoria and
        ' m_SelTraccion.
        TipoTeoria_SelTrac()

        Dim aPath As String = Application.ExecutablePath
        ' The template is picked from the executable's folder by theory and traction. For example,
        ' "MN" with "SIMPLE" gives Plantillas\MnST.xlt. Any other theory leaves only "ST.xlt" or
        ' "DT.xlt", and the existence check below rejects it unless such a file exists.
        If m_TipTeoria = "CNORI" Then
            RutaPlantilla = IO.Path.GetDirectoryName(aPath) + "\Plantillas\Cn"
        ElseIf m_TipTeoria = "CNMOD" Then
            RutaPlantilla = IO.Path.GetDirectoryName(aPath) + "\Plantillas\CnMod"
        ElseIf m_TipTeoria = "MN" Then
            RutaPlantilla = IO.Path.GetDirectoryName(aPath) + "\Plantillas\Mn"
        ElseIf m_TipTeoria = "BN" Then
            RutaPlantilla = IO.Path.GetDirectoryName(aPath) + "\Plantillas\Bn"
        End If

        ' Any value other than "SIMPLE" selects the double-traction template.
        If m_SelTraccion = "SIMPLE" Then
            RutaPlantilla += "ST.xlt"
        Else
            RutaPlantilla += "DT.xlt"
        End If

        ' Checked before Workbooks.Add, so a missing template shows a message instead of an Excel
        ' error.
        If Not ExisteFichero(RutaPlantilla) Then
            PresentarMensaje("NOPLANTILLA")
            oExcel.Quit()
            Exit Sub
        End If

        '//// Abrir documento Excel
        oExcel.Visible = True

        ' Adding a workbook from an .xlt creates a new unsaved workbook based on the template, and
        ' that workbook becomes the active one.
        oExcel.Workbooks.Add(RutaPlantilla)
        Dim AltTrac As Double
        Dim AncNeuTra As Double
        Dim AltNeuTra As Double
        Dim LlanTra As Double
        Dim CapArrastre As Double
        Dim FabNeuTra As String
        Dim CapCargaNeuTra As Double

        Dim AncNeuDel As Double
        Dim AltNeuDel As Double
        Dim LlanDel As Double
        Dim CapCargaNeuDel As Double
        Dim FabNeuDel As String
        Dim DimensionNeuDel As Double

        '///EJE MOTRIZ, PARA EL INFORME SIMPLIFICADO    
        vbmBaseDatos.Select_TractorOtrosCampos(cmbRefTractor.Text, AltTrac)
        '//// EJE MOTRIZ, PARA EL INFORME AMPLIADO
        vbmBaseDatos.Select_NeumaticoOtrosCampos("Tra", cmbRefNeuTra.Text, AncNeuTra, AltNeuTra, CapArrastre, LlanTra, FabNeuTra, CapCargaNeuTra)
        '//// EJE DELANTERO, PARA EL INFORME AMPLIADO
        vbmBaseDatos.Select_NeumaticoOtrosCampos("Del", cmbRefNeuDel.Text, AncNeuDel, AltNeuDel, CapCargaNeuDel, LlanDel, FabNeuDel, DimensionNeuDel)

        ' CDbl raises an error on empty or non-numeric text, and the handler at
        ' EI_ImprimirPrediccion reports it in a message box.
        Dim RadDes_M As Double = CDbl(txtRadRod1.Text)
        Dim RelMeca_M As Double = CDbl(txtRelMeca.Text)
        Dim RadDes_D As Double = CDbl(txtRadRod2.Text)
        ' The front-axle ratio scales the drive-axle ratio by the ratio of the two rolling radii.
        ' For example, a ratio of 20 with radii 0.8 and 0.5 gives 20 * (0.5 / 0.8) = 12.5. A drive
        ' radius of zero gives Infinity, or NaN when both radii are zero, and no error is raised.
        Dim RelMeca_D As Double = RelMeca_M * (RadDes_D / RadDes_M)

        Call Calcular_Teoria(False)

        Dim objHoja As Excel.Worksheet

        ' Cells on the Application object refer to the active sheet of the active workbook, so
        ' every write below lands on the new workbook.
        With oExcel
            If m_Idioma <> "CASTELLANO" Then
                ' The key joins theory and traction, for example "MNSIMPLE".
                Call vbmBaseDatos.TextoIdiomaPlantilla(oExcel, m_TipTeoria & m_SelTraccion)
            End If
            '//// GENERALIDADES
            .Cells(4, 3).Value = txtReferencia.Text
            '//// EJE MOTRIZ, PARA EL INFORME SIMPLIFICADO
            .Cells(7, 2).Value = cmbRefTractor.Text
            ' Rows and columns are fixed by the template layout. Column 3 holds the drive axle and
            ' column 7 the front axle. Moving a cell in a template means changing the matching
            ' coordinates here.
            .Cells(8, 2).Value = cmbTraccPred.Text
            .Cells(9, 3).Value = DblFormatoNumero(txtPesEjeTra.Text)
            .Cells(9, 7).Value = DblFormatoNumero(txtPesEjeDel.Text)
            .Cells(10, 3).Value = DblFormatoNumero(txtPesTot.Text)
            .Cells(10, 7).Value = DblFormatoNumero(txtAltEng.Text)
            .Cells(11, 3).Value = DblFormatoNumero(txtBatalla.Text)
            .Cells(11, 7).Value = AltTrac
            .Cells(12, 3).Value = DblFormatoNumero(txtRelMeca.Text)
            .Cells(12, 7).Value = RelMeca_D
            '//// EJE MOTRIZ, PARA EL INFORME AMPLIADO 
            .Cells(17, 2).Value = cmbRefNeuTra.Text
            .Cells(18, 2).Value = FabNeuTra
            ' Row 19 gets the third output argument of Select_NeumaticoOtrosCampos for each axle,
            ' and row 23 gets the eighth.
            .Cells(19, 3).Value = CapArrastre
            .Cells(20, 3).Value = DblFormatoNumero(txtBalon1.Text)
            .Cells(21, 3).Value = LlanTra
            .Cells(22, 3).Value = AltNeuTra
            .Cells(23, 3).Value = CapCargaNeuTra
            .Cells(24, 3).Value = AncNeuTra
            .Cells(25, 3).Value = DblFormatoNumero(txtRadRod1.Text)
            '//// EJE DELANTERO, PARA EL INFORME AMPLIADO 
            .Cells(17, 6).Value = cmbRefNeuDel.Text
            .Cells(18, 6).Value = FabNeuDel
            .Cells(19, 7).Value = CapCargaNeuDel
            .Cells(20, 7).Value = DblFormatoNumero(txtBalon2.Text)
            .Cells(21, 7).Value = LlanDel
            .Cells(22, 7).Value = AltNeuDel
            .Cells(23, 7).Value = DimensionNeuDel
            .Cells(24, 7).Value = AncNeuDel
            .Cells(25, 7).Value = DblFormatoNumero(txtRadRod2.Text)

            '//// CONDICIONES DE TRABAJO
            'REFERENCIA DE CONDICIONES DE TRABAJO
            .Cells(28, 3).Value = cmbRefCondi.Text
            'TRACCION HORIZONTAL DISPONBLE EN EL GANCHO
            .Cells(29, 3).Value = DblFormatoNumero(txtFuerTracHor.Text)
            'INDICE DE CONO
            .Cells(30, 3).Value = DblFormatoNumero(txtIndiceCono.Text)

            '//// RESULTADOS DE LA PREDICCIÓN
            If m_TipTeoria = "CNORI" Or m_TipTeoria = "CNMOD" Then
                '//// VALOR DE LOS RESULTADOS
                'COEFICIENTE DE EMPUJE GENERAL
                .Cells(33, 3).Value = CE_CN1
                .Cells(33, 7).Value = CE_CN2
                'COEFICIENTE DE EMPUJE RUEDAS
                .Cells(34, 3).Value = CE_K1
                .Cells(34, 7).Value = CE_K2
                'COEFICIENTE DE EMPUJE RELATIVO RUEDAS
                .Cells(35, 3).Value = CE_RK1
                .Cells(35, 7).Value = CE_RK2
                'COEFICIENTE DE EMPUJE VERTICAL
                .Cells(36, 3).Value = CE_RKV
                'MOMENTO RESISTENTE DEL NEUMATICO
                .Cells(37, 3).Value = CE_MK

                '//// PARÁMETROS DE CÁLCULO
                'REACCION VERTICAL
                .Cells(40, 3).Value = DblFormatoNumero(txtReacVer1.Text)
                .Cells(40, 7).Value = DblFormatoNumero(txtReacVer2.Text)
                'NUMERO DE CARTOGRAMA
                .Cells(41, 3).Value = DblFormatoNumero(txtNumCar_CN1.Text)
                .Cells(41, 7).Value = DblFormatoNumero(txtNumCar_CN2.Text)
                'COEFICIENTE DE RODADURA
                .Cells(42, 3).Value = DblFormatoNumero(txtCoefRod_k1.Text)
                .Cells(42, 7).Value = DblFormatoNumero(txtCoefRod_k2.Text)
                'RESISTENCIA A LA RODADURA
                .Cells(43, 3).Value = DblFormatoNumero(txtRK1.Text)
                .Cells(43, 7).Value = DblFormatoNumero(txtRK2.Text)
                'RESISTENCIA A LA PENETRACIÓN DE LAS RUEDAS
                .Cells(44, 3).Value = DblFormatoNumero(txtRKV.Text)
                'FUERZA DE TRACCIÓN DISPONIBLE DEL TRACTOR
                .Cells(45, 3).Value = DblFormatoNumero(txtFuerTan2_Ft.Text)
                ' In single traction, rows 46 and 47 hold the useful moment and the delta. In
                ' double traction, row 46 holds both axle deltas, matching the ST and DT
                ' templates.
                If m_SelTraccion = "SIMPLE" Then
                    'MOMENTO UTIL DEL TRACTOR
                    .Cells(46, 3).Value = DblFormatoNumero(txtMUt.Text)
                    'DELTA DEL TRACTOR
                    .Cells(47, 3).Value = DblFormatoNumero(txtDelta.Text)
                Else
                    'DELTA EJE MOTRIZ
                    .Cells(46, 3).Value = DblFormatoNumero(txtDelta.Text)
                    'DELTA EJE DELANTERO
                    .Cells(46, 7).Value = DblFormatoNumero(txtDelta2.Text)
                End If
            ElseIf m_TipTeoria = "MN" Then
                '//// VALOR DE LOS RESULTADOS
                'COEFICIENTE DE EMPUJE GENERAL
                .Cells(33, 3).Value = CE_CN1
                .Cells(33, 7).Value = CE_CN2
                'COEFICIENTE DE EMPUJE RUEDAS
                .Cells(34, 3).Value = CE_DEL1
                .Cells(34, 7).Value = CE_DEL2
                'COEFICIENTE DE EMPUJE RELATIVO RUEDAS
                .Cells(35, 3).Value = CE_DELM1
                .Cells(35, 7).Value = CE_DELM2
                'MOBILIZACION NORMAL
                .Cells(36, 3).Value = CE_MN1
                .Cells(36, 7).Value = CE_MN2
                'COEFICIENTE DE EMPUJE VERTICAL
                .Cells(37, 3).Value = CE_K1
                .Cells(37, 7).Value = CE_K2
                'COEFICIENTE DE EMPUJE RELATIVO RUEDAS
                .Cells(38, 3).Value = CE_RK1
                .Cells(38, 7).Value = CE_RK2
                'COEFICIENTE DE EMPUJE VERTICAL
                .Cells(39, 3).Value = CE_RKV
                'MOMENTO RESISTENTE DEL NEUMATICO
                .Cells(40, 3).Value = CE_MK

                '//// PARÁMETROS DE CÁLCULO
                'REACCION VERTICAL
                .Cells(43, 3).Value = DblFormatoNumero(txtReacVer1.Text)
                .Cells(43, 7).Value = DblFormatoNumero(txtReacVer2.Text)
                'NUMERO DE CARTOGRAMA
                .Cells(44, 3).Value = DblFormatoNumero(txtNumCar_CN1.Text)
                .Cells(44, 7).Value = DblFormatoNumero(txtNumCar_CN2.Text)
                'COEFICIENTE DE DEFLEXION
                .Cells(45, 3).Value = DblFormatoNumero(txtDeflexion_D1.Text)
                .Cells(45, 7).Value = DblFormatoNumero(txtDeflexion_D2.Text)
                'DEFLEXION MODIFICADA
                .Cells(46, 3).Value = DblFormatoNumero(txtDefleMod_Dm1.Text)
                .Cells(46, 7).Value = DblFormatoNumero(txtDefleMod_Dm2.Text)
                'COEFICIENTE DE LA MOBILIZACION NORMAL
                .Cells(47, 3).Value = DblFormatoNumero(txtCoefi_MN1.Text)
                .Cells(47, 7).Value = DblFormatoNumero(txtCoefi_MN2.Text)
                'COEFICIENTE DE RODADURA
                .Cells(48, 3).Value = DblFormatoNumero(txtCoefRod_k1.Text)
                .Cells(48, 7).Value = DblFormatoNumero(txtCoefRod_k2.Text)
                'RESISTENCIA A LA RODADURA
                .Cells(49, 3).Value = DblFormatoNumero(txtRK1.Text)
                .Cells(49, 7).Value = DblFormatoNumero(txtRK2.Text)
                'RESISTENCIA A LA PENETRACIÓN DE LAS RUEDAS
                .Cells(50, 3).Value = DblFormatoNumero(txtRKV.Text)
                'FUERZA DE TRACCIÓN DISPONIBLE DEL TRACTOR
                .Cells(51, 3).Value = DblFormatoNumero(txtFuerTan2_Ft.Text)
                ' Same split as in the CN branch, six rows lower, because the MN results take
                ' three more rows.
                If m_SelTraccion = "SIMPLE" Then
                    'MOMENTO UTIL DEL TRACTOR
                    .Cells(52, 3).Value = DblFormatoNumero(txtMUt.Text)
                    'DELTA DEL TRACTOR
                    .Cells(53, 3).Value = DblFormatoNumero(txtDelta.Text)
                Else
                    'DELTA EJE MOTRIZ
                    .Cells(52, 3).Value = DblFormatoNumero(txtDelta.Text)
                    'DELTA EJE DELANTERO
                    .Cells(52, 7).Value = DblFormatoNumero(txtDelta2.Text)
                End If
            ElseIf m_TipTeoria = "BN" Then
                '//// VALOR DE LOS RESULTADOS
                'COEFICIENTE DE EMPUJE GENERAL
                .Cells(33, 3).Value = CE_CN1
                .Cells(33, 7).Value = CE_CN2
                'COEFICIENTE DE EMPUJE RUEDAS
                .Cells(34, 3).Value = CE_DEL1
                .Cells(34, 7).Value = CE_DEL2
                'COEFICIENTE DE EMPUJE RELATIVO RUEDAS
                .Cells(35, 3).Value = CE_DELM1
                .Cells(35, 7).Value = CE_DELM2
                'COEFICIENTE DE ACCIÓN DE BARRO
                .Cells(36, 3).Value = CE_BN1
                .Cells(36, 7).Value = CE_BN2
                'COEFICIENTE DE EMPUJE VERTICAL
                .Cells(37, 3).Value = CE_K1
                .Cells(37, 7).Value = CE_K2
                'COEFICIENTE DE EMPUJE RELATIVO RUEDAS
                .Cells(38, 3).Value = CE_RK1
                .Cells(38, 7).Value = CE_RK2
                'COEFICIENTE DE EMPUJE VERTICAL
                .Cells(39, 3).Value = CE_RKV
                'MOMENTO RESISTENTE DEL NEUMATICO
                .Cells(40, 3).Value = CE_MK

                '//// PARÁMETROS DE CÁLCULO
                'REACCION VERTICAL
                .Cells(43, 3).Value = CD_R1Y
                .Cells(43, 7).Value = CD_R2Y
                'NUMERO DE CARTOGRAMA
                .Cells(44, 3).Value = CD_CN1
                .Cells(44, 7).Value = CD_CN2

                'COEFICIENTE DE MOBILIZACION NORMAL
                .Cells(45, 3).Value = CD_DELM1
                .Cells(45, 7).Value = CD_DELM2
                'COEFICIENTE DE BARRO
                .Cells(46, 3).Value = CD_BN1
                .Cells(46, 7).Value = CD_BN2
                'COEFICIENTE DE RODADURA
                .Cells(47, 3).Value = CD_K1
                .Cells(47, 7).Value = CD_K2

                'RESISTENCIA A LA RODADURA
                .Cells(48, 3).Value = CD_RK1
                .Cells(48, 7).Value = CD_RK2
                'RESISTENCIA A LA PENETRACION DE LAS RUEDAS
                .Cells(49, 3).Value = CD_RKV
                'FUERZA DE TRACCIÓN DISPONIBLE DEL TRACTOR
                .Cells(50, 3).Value = CD_FT
                'DESLIZAMIENTO
                .Cells(51, 3).Value = CD_DESLI1
                ' Cell (51, 7) is written only for "DOBLE". Single-traction BN reports leave it
                ' empty.
                If m_SelTraccion = "DOBLE" Then
                    .Cells(51, 7).Value = CD_DESLI2
                End If
                'COEFICIENTE DE RODADURA
                .Cells(54, 3).Value = DblFormatoNumero(txtCoefRod_k1.Text)
                .Cells(54, 7).Value = DblFormatoNumero(txtCoefRod_k2.Text)
                'RESISTENCIA A LA RODADURA
                .Cells(55, 3).Value = DblFormatoNumero(txtRK1.Text)
                .Cells(55, 7).Value = DblFormatoNumero(txtRK2.Text)
                'RESISTENCIA A LA PENETRACION DE LAS RUEDAS
                .Cells(56, 3).Value = DblFormatoNumero(txtRKV.Text)
                'FUERZA DE TRACCIÓN DISPONIBLE DEL TRACTOR
                .Cells(57, 3).Value = DblFormatoNumero(txtFuerTan2_Ft.Text)
                If m_SelTraccion = "SIMPLE" Then
                    'MOMENTO UTIL DEL TRACTOR
                    .Cells(58, 3).Value = DblFormatoNumero(txtMUt.Text)
                    'DELTA DEL TRACTOR
                    .Cells(59, 3).Value = DblFormatoNumero(txtDelta.Text)
                Else
                    'DELTA EJE MOTRIZ
                    .Cells(58, 3).Value = DblFormatoNumero(txtDelta.Text)
                    'DELTA EJE DELANTERO
                    .Cells(58, 7).Value = DblFormatoNumero(txtDelta2.Text)
                End If
            End If

        End With

        ' The report must be the first sheet of every template.
        objHoja = oExcel.ActiveWorkbook.Worksheets(1)

        If VistaPrevia Then
            ' The preview path returns with Excel visible and the workbook still open, so the user
            ' can keep viewing it.
            objHoja.PrintPreview()
            Exit Sub
        Else
            objHoja.PrintOut()
        End If

        ' False closes the workbook without saving and without a save prompt.
        oExcel.ActiveWorkbook.Close(False)
        oExcel.Quit()
        Exit Sub

' Any error raised after the handler was installed ends here. This path does not close the
' workbook or quit Excel.
EI_ImprimirPrediccion:
        MsgBox(Err.Description)

    End Sub


End Class
