' Runs a traction prediction on this form: the run button checks that the required inputs are
' filled, works out which theory and traction type the combos name, and dispatches to the matching
' calculation routine. The calculation reads the form's input boxes, writes results into the
' output boxes and the CE_ fields, and then the outputs are formatted for display. The calls must
' go in this order: TipoTeoria_SelTrac, then VaciarOpcionales (screen runs only), then the
' calculation, then Formatear_Campos_Salida. The shared m_TipTeoria and m_SelTraccion codes carry
' the choice from the first step to the dispatch. Four buttons open the entry dialogs in "ALTA"
' mode so that a tractor, tyre or condition reference can be added without leaving the form.
Imports TRACTOR_PT.vbmGeneral
Imports TRACTOR_PT.vbmBaseDatos
Imports TRACTOR_PT.vbmControles
Imports System.Math

Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form

#Region "RUTINAS CÁLCULO DE PREDICCIÓN"
    'Cálculo de la teoría hallada del comportamiento
    Private Sub Calcular_Teoria(OnLine As Boolean)
        ' The dispatch below reads m_TipTeoria and m_SelTraccion, so they must be set here before
        ' anything else. If a combo's text maps to no position, the code keeps whatever value it
        ' held before.
        Call TipoTeoria_SelTrac()
        'Vaciamos los elementos que podrían estar llenos de análisis previos y no renovados
        ' Only a run that shows its results renews them; the report's run keeps those on screen.
        If OnLine Then Call VaciarOpcionales()
        ' The original and modified cone-number theories share one routine per traction type. The
        ' first argument picks the modified slip formula. If no pair matches, no calculation runs
        ' and only the existing boxes are reformatted.
        If m_TipTeoria = "CNORI" And m_SelTraccion = "SIMPLE" Then
            Call Calcular_CNORI_SIMPLE(False, OnLine)
        ElseIf m_TipTeoria = "CNORI" And m_SelTraccion = "DOBLE" Then
            Call Calcular_CNORI_DOBLE(False, OnLine)
        ElseIf m_TipTeoria = "CNMOD" And m_SelTraccion = "SIMPLE" Then
            Call Calcular_CNORI_SIMPLE(True, OnLine)
        ElseIf m_TipTeoria = "CNMOD" And m_SelTraccion = "DOBLE" Then
            Call Calcular_CNORI_DOBLE(True, OnLine)
        ElseIf m_TipTeoria = "MN" And m_SelTraccion = "SIMPLE" Then
            Call Calcular_MN_SIMPLE(OnLine)
        ElseIf m_TipTeoria = "MN" And m_SelTraccion = "DOBLE" Then
            Call Calcular_MN_DOBLE(OnLine)
        ElseIf m_TipTeoria = "BN" And m_SelTraccion = "SIMPLE" Then
            Call Calcular_BN_SIMPLE(OnLine)
        ElseIf m_TipTeoria = "BN" And m_SelTraccion = "DOBLE" Then
            Call Calcular_BN_DOBLE(OnLine)
        End If

        'Dar formato a los campos de salida
        Call Formatear_Campos_Salida()

    End Sub

    ''' <summary>
    ''' Opens the tractor dialog modally, owned by this form. Only when the dialog reports m_OK is
    ''' the reference list reloaded and the new entry selected.
    ''' </summary>
    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        Dim frm As New frmTractores
        frm.xti_TipOpera = "ALTA"
        frm.ShowDialog(Me)
        If frm.m_OK Then
            ' The combo has to be reloaded first. Otherwise the new reference is not yet in the
            ' list when its text is assigned.
            Call CargarCombo("RefTractores", m_Idioma, cmbRefTractor)
            cmbRefTractor.Text = frm.txtRefer.Text
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the tractor button, for the driving-axle tyre reference list.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim frm As New frmNeumaTra
        frm.xti_TipOpera = "ALTA"
        frm.ShowDialog(Me)
        If frm.m_OK Then
            Call CargarCombo("RefNeumaTra", m_Idioma, cmbRefNeuTra)
            cmbRefNeuTra.Text = frm.txtRef.Text
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, for the front-axle tyre reference list.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim frm As New frmNeumaDel
        frm.xti_TipOpera = "ALTA"
        frm.ShowDialog(Me)
        If frm.m_OK Then
            Call CargarCombo("RefNeumaDel", m_Idioma, cmbRefNeuDel)
            cmbRefNeuDel.Text = frm.txtRef.Text
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, for the working-conditions reference list.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim frm As New frmCondiciones
        frm.xti_TipOpera = "ALTA"
        frm.ShowDialog(Me)
        If frm.m_OK Then
            Call CargarCombo("RefCondicion", m_Idioma, cmbRefCondi)
            cmbRefCondi.Text = frm.txtRef.Text
        End If
    End Sub

    Private Sub cmdEXEPrediccion_Click_1(sender As Object, e As EventArgs) Handles cmdEXEPrediccion.Click
        ' The seven required fields are checked left to right. AndAlso stops at the first check
        ' that returns False, so the calculation runs only when all seven pass.
        If Validar_Requerido(txtReferencia) AndAlso Validar_Requerido_Combo(cmbRefCondi) AndAlso Validar_Requerido_Combo(cmbRefTractor) AndAlso Validar_Requerido_Combo(cmbRefNeuDel) AndAlso Validar_Requerido_Combo(cmbRefNeuTra) AndAlso Validar_Requerido_Combo(cmbTeoriaPred) AndAlso Validar_Requerido_Combo(cmbTraccPred) Then
            Call Calcular_Teoria(True)
            ' Switches to the second tab so the freshly written results are visible.
            SSTabOpciones.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Blanks every output box that a theory can fill. A box the chosen theory leaves untouched
    ''' then stays empty instead of showing an earlier run's value. txtAltEng is not cleared here
    ''' because it is an input.
    ''' </summary>
    Private Sub VaciarOpcionales()
        txtPariRod_Mk.Text = ""
        txtCoefRod_k1.Text = ""
        txtCoefRod_k2.Text = ""
        txtNumCar_CN1.Text = ""
        txtNumCar_CN2.Text = ""
        txtFuerTan2_Ft.Text = ""
        txtDelta2.Text = ""
        txtDeflexion_D1.Text = ""
        txtDeflexion_D2.Text = ""
        txtAltSecTo_h1.Text = ""
        txtAltSecTo_h2.Text = ""
        txtDefleMod_Dm1.Text = ""
        txtDefleMod_Dm2.Text = ""
        txtCoefi_BN1.Text = ""
        txtCoefi_BN2.Text = ""
        txtCoefi_MN1.Text = ""
        txtCoefi_MN2.Text = ""
        txtReacVer1.Text = ""
        txtReacVer2.Text = ""
        txtRK1.Text = ""
        txtRK2.Text = ""
        txtRKV.Text = ""
        txtFT.Text = ""
        txtMUt.Text = ""
        txtMUn.Text = ""
        txtDelta.Text = ""
    End Sub

    ''' <summary>
    ''' Converts the localized combo texts to positions through OrdenTeoria and OrdenTipoTraccion,
    ''' and from those positions to the string codes the dispatch compares. A result of -1 leaves
    ''' the code unchanged.
    ''' </summary>
    Private Sub TipoTeoria_SelTrac()
        'tipo de teoría, según la selección del usuario
        Dim n_TipTeoria As Integer
        n_TipTeoria = OrdenTeoria(cmbTeoriaPred.Text, m_Idioma)
        If n_TipTeoria > -1 Then
            If n_TipTeoria = 1 Then
                m_TipTeoria = "CNORI"
            ElseIf n_TipTeoria = 2 Then
                m_TipTeoria = "CNMOD"
            ElseIf n_TipTeoria = 3 Then
                m_TipTeoria = "MN"
            ElseIf n_TipTeoria = 4 Then
                m_TipTeoria = "BN"
            Else
                ' Returning here also skips the traction mapping below, so m_SelTraccion keeps its
                ' previous value.
                Call PresentarMensaje("ERRORTEORIA")
                Exit Sub
            End If
        End If
        'seleccion del tipo de tracción
        Dim n_Traccion As Integer
        n_Traccion = OrdenTipoTraccion(cmbTraccPred.Text, m_Idioma)
        If n_Traccion > -1 Then
            If n_Traccion = 1 Then
                m_SelTraccion = "SIMPLE"
            ElseIf n_Traccion = 2 Then
                m_SelTraccion = "DOBLE"
            Else
                Call PresentarMensaje("ERRORTRACCION")
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rounds the outputs for display: four decimals for cone numbers, coefficients, heights and
    ''' deflections, and one decimal for slip and forces. Empty boxes are skipped because
    ''' FormatNumber cannot convert an empty string.
    ''' </summary>
    Private Sub Formatear_Campos_Salida()
        'numero de cono
        If txtNumCar_CN1.Text <> "" Then txtNumCar_CN1.Text = FormatNumber(txtNumCar_CN1.Text, 4)
        If txtNumCar_CN2.Text <> "" Then txtNumCar_CN2.Text = FormatNumber(txtNumCar_CN2.Text, 4)
        'altura al centro del eje
        If txtAltEng.Text <> "" Then txtAltEng.Text = FormatNumber(txtAltEng.Text, 4)
        'altura del sector torico en el contacto en reposo
        If txtAltSecTo_h1.Text <> "" Then txtAltSecTo_h1.Text = FormatNumber(txtAltSecTo_h1.Text, 4)
        If txtAltSecTo_h2.Text <> "" Then txtAltSecTo_h2.Text = FormatNumber(txtAltSecTo_h2.Text, 4)
        'coefi_BN
        If txtCoefi_BN1.Text <> "" Then txtCoefi_BN1.Text = FormatNumber(txtCoefi_BN1.Text, 4)
        If txtCoefi_BN2.Text <> "" Then txtCoefi_BN2.Text = FormatNumber(txtCoefi_BN2.Text, 4)
        'coefi_MN
        If txtCoefi_MN1.Text <> "" Then txtCoefi_MN1.Text = FormatNumber(txtCoefi_MN1.Text, 4)
        If txtCoefi_MN2.Text <> "" Then txtCoefi_MN2.Text = FormatNumber(txtCoefi_MN2.Text, 4)
        'coeficiente de rodadura
        If txtCoefRod_k1.Text <> "" Then txtCoefRod_k1.Text = FormatNumber(txtCoefRod_k1.Text, 4)
        If txtCoefRod_k2.Text <> "" Then txtCoefRod_k2.Text = FormatNumber(txtCoefRod_k2.Text, 4)
        'factores de traccion
        If txtMUn.Text <> "" Then txtMUn.Text = FormatNumber(txtMUn.Text, 4)
        If txtMUt.Text <> "" Then txtMUt.Text = FormatNumber(txtMUt.Text, 4)
        If txtDefleMod_Dm1.Text <> "" Then txtDefleMod_Dm1.Text = FormatNumber(txtDefleMod_Dm1.Text, 4)
        If txtDefleMod_Dm2.Text <> "" Then txtDefleMod_Dm2.Text = FormatNumber(txtDefleMod_Dm2.Text, 4)
        If txtDeflexion_D1.Text <> "" Then txtDeflexion_D1.Text = FormatNumber(txtDeflexion_D1.Text, 4)
        If txtDeflexion_D2.Text <> "" Then txtDeflexion_D2.Text = FormatNumber(txtDeflexion_D2.Text, 4)
        'deslizamiento
        If txtDelta.Text <> "" Then txtDelta.Text = FormatNumber(txtDelta.Text, 1)
        ' Slip is a percentage and is shown to one decimal place.
        If txtDelta2.Text <> "" Then txtDelta2.Text = FormatNumber(txtDelta2.Text, 1)
        'fuerzas
        If txtFT.Text <> "" Then txtFT.Text = FormatNumber(txtFT.Text, 1)
        If txtFuerTan2_Ft.Text <> "" Then txtFuerTan2_Ft.Text = FormatNumber(txtFuerTan2_Ft.Text, 1)
        If txtPariRod_Mk.Text <> "" Then txtPariRod_Mk.Text = FormatNumber(txtPariRod_Mk.Text, 1)
        If txtReacVer1.Text <> "" Then txtReacVer1.Text = FormatNumber(txtReacVer1.Text, 1)
        If txtReacVer2.Text <> "" Then txtReacVer2.Text = FormatNumber(txtReacVer2.Text, 1)
        If txtRK1.Text <> "" Then txtRK1.Text = FormatNumber(txtRK1.Text, 1)
        If txtRK2.Text <> "" Then txtRK2.Text = FormatNumber(txtRK2.Text, 1)
        If txtRKV.Text <> "" Then txtRKV.Text = FormatNumber(txtRKV.Text, 1)
    End Sub

    'Formatear campos en punto decimal para guardar
    Private Sub Formatear_Campos_PuntoDec()
        'numero de cono
        If txtNumCar_CN1.Text <> "" Then txtNumCar_CN1.Text = FormatoPtoDec(txtNumCar_CN1.Text)
        ' Touches the same boxes as Formatear_Campos_Salida but rewrites them through
        ' FormatoPtoDec for storage. When an output box is added, both lists need it.
        If txtNumCar_CN2.Text <> "" Then txtNumCar_CN2.Text = FormatoPtoDec(txtNumCar_CN2.Text)
        'altura al centro del eje
        If txtAltEng.Text <> "" Then txtAltEng.Text = FormatoPtoDec(txtAltEng.Text)
        'altura del sector torico en el contacto en reposo
        If txtAltSecTo_h1.Text <> "" Then txtAltSecTo_h1.Text = FormatoPtoDec(txtAltSecTo_h1.Text)
        If txtAltSecTo_h2.Text <> "" Then txtAltSecTo_h2.Text = FormatoPtoDec(txtAltSecTo_h2.Text)
        'coefi_BN
        If txtCoefi_BN1.Text <> "" Then txtCoefi_BN1.Text = FormatoPtoDec(txtCoefi_BN1.Text)
        If txtCoefi_BN2.Text <> "" Then txtCoefi_BN2.Text = FormatoPtoDec(txtCoefi_BN2.Text)
        'coefi_MN
        If txtCoefi_MN1.Text <> "" Then txtCoefi_MN1.Text = FormatoPtoDec(txtCoefi_MN1.Text)
        If txtCoefi_MN2.Text <> "" Then txtCoefi_MN2.Text = FormatoPtoDec(txtCoefi_MN2.Text)
        'coeficiente de rodadura
        If txtCoefRod_k1.Text <> "" Then txtCoefRod_k1.Text = FormatoPtoDec(txtCoefRod_k1.Text)
        If txtCoefRod_k2.Text <> "" Then txtCoefRod_k2.Text = FormatoPtoDec(txtCoefRod_k2.Text)
        'factores de traccion
        If txtMUn.Text <> "" Then txtMUn.Text = FormatoPtoDec(txtMUn.Text)
        If txtMUt.Text <> "" Then txtMUt.Text = FormatoPtoDec(txtMUt.Text)
        If txtDefleMod_Dm1.Text <> "" Then txtDefleMod_Dm1.Text = FormatoPtoDec(txtDefleMod_Dm1.Text)
        If txtDefleMod_Dm2.Text <> "" Then txtDefleMod_Dm2.Text = FormatoPtoDec(txtDefleMod_Dm2.Text)
        If txtDeflexion_D1.Text <> "" Then txtDeflexion_D1.Text = FormatoPtoDec(txtDeflexion_D1.Text)
        If txtDeflexion_D2.Text <> "" Then txtDeflexion_D2.Text = FormatoPtoDec(txtDeflexion_D2.Text)
        'deslizamiento
        If txtDelta.Text <> "" Then txtDelta.Text = FormatoPtoDec(txtDelta.Text)
        If txtDelta2.Text <> "" Then txtDelta2.Text = FormatoPtoDec(txtDelta2.Text)
        'fuerzas
        If txtFT.Text <> "" Then txtFT.Text = FormatoPtoDec(txtFT.Text)
        If txtFuerTan2_Ft.Text <> "" Then txtFuerTan2_Ft.Text = FormatoPtoDec(txtFuerTan2_Ft.Text)
        If txtPariRod_Mk.Text <> "" Then txtPariRod_Mk.Text = FormatoPtoDec(txtPariRod_Mk.Text)
        If txtReacVer1.Text <> "" Then txtReacVer1.Text = FormatoPtoDec(txtReacVer1.Text)
        If txtReacVer2.Text <> "" Then txtReacVer2.Text = FormatoPtoDec(txtReacVer2.Text)
        If txtRK1.Text <> "" Then txtRK1.Text = FormatoPtoDec(txtRK1.Text)
        If txtRK2.Text <> "" Then txtRK2.Text = FormatoPtoDec(txtRK2.Text)
        If txtRKV.Text <> "" Then txtRKV.Text = FormatoPtoDec(txtRKV.Text)
    End Sub

    'Teoría del número de cono (original o modificada) con tracción simple
    Private Sub Calcular_CNORI_SIMPLE(Modificada As Boolean, OnLine As Boolean)
        Dim dRadioEstTra, dRadioEstDel, dDiamLlantaTra, dDiamLlantaDel, dPesoMaxTra, dPesoMaxDel, dPulgadas, dDiamSinCar As Double
        ' Any conversion or runtime error from here on jumps to the handler at the end. The
        ' handler shows whatever message key sMensaje holds at that moment.
        On Error GoTo ErrorCalculo
        Dim dPesEjeTra, dPesEjeDel, dPesTot, dIndiceCono, dFuerTracHor, dBalon1, dBalon2, dDiamLl1, dDiamLl2, dRadRod1, dRadRod2, dAltEng, dBatalla, dDistCG As Double
        ' Starts as the general calculation error and is switched to the slip error just before
        ' the slip step.
        Dim sMensaje As String = "ERRCALCULO"
        dPesEjeTra = CDbl(txtPesEjeTra.Text)
        dPesEjeDel = CDbl(txtPesEjeDel.Text)
        dPesTot = CDbl(txtPesTot.Text)
        dAltEng = CDbl(txtAltEng.Text)
        dBatalla = CDbl(txtBatalla.Text)
        ' Static moment balance: front-axle load × wheelbase / total weight gives the centre of
        ' gravity's distance from the driving axle. For example, 2000 × 2.5 / 5000 = 1.0.
        dDistCG = dPesEjeDel * dBatalla / dPesTot
        dIndiceCono = CDbl(txtIndiceCono.Text)
        dFuerTracHor = CDbl(txtFuerTracHor.Text)
        dBalon1 = CDbl(txtBalon1.Text)
        dDiamLl1 = CDbl(txtDiamLl1.Text)
        dRadRod1 = CDbl(txtRadRod1.Text)
        Dim dRelMeca As Double = CDbl(txtRelMeca.Text)
        Dim sModelo As String = ""
        Call Select_NeumaticoOtrosCampos("Tra", cmbRefNeuTra.Text, dRadioEstTra, dDiamLlantaTra, dPesoMaxTra, dPulgadas, sModelo, dDiamSinCar)
        dBalon2 = CDbl(txtBalon2.Text)
        dDiamLl2 = CDbl(txtDiamLl2.Text)
        dRadRod2 = CDbl(txtRadRod2.Text)
        Call Select_NeumaticoOtrosCampos("Del", cmbRefNeuDel.Text, dRadioEstDel, dDiamLlantaDel, dPesoMaxDel, dPulgadas, sModelo, dDiamSinCar)
        Dim dRelAvance As Double = dRelMeca * (dRadRod2 / dRadRod1)
        'número de cono con el reparto estático
        Dim dCN1 As Double = dIndiceCono * dBalon1 * dDiamLl1 * (2000 / (dPesEjeTra * 9.81))
        ' Cone number from the static axle load: index × width × diameter × 2000 / (load × 9.81).
        ' For example, 1000 × 0.4 × 1.5 × 2000 / (3000 × 9.81) ≈ 40.8. A zero load gives Infinity
        ' rather than an error, since Double division does not raise.
        Dim dCN2 As Double = dIndiceCono * dBalon2 * dDiamLl2 * (2000 / (dPesEjeDel * 9.81))
        ' The CE_ fields keep the static-distribution results. They are written even when nothing
        ' is shown on screen.
        CE_CN1 = dCN1
        CE_CN2 = dCN2
        'coeficiente de rodadura
        Dim dK1 As Double = 1.2 / dCN1 + 0.04
        ' Rolling coefficient k = 1.2 / CN + 0.04. A CN of 40 gives 0.07. The coefficient falls
        ' toward 0.04 as the cone number grows.
        Dim dK2 As Double = 1.2 / dCN2 + 0.04
        CE_K1 = dK1
        CE_K2 = dK2
        'resistencia a la rodadura
        Dim dRK1 As Double = dPesEjeTra * dK1 * (9.81 / 1000)
        ' Rolling resistance = load × k × 9.81 / 1000. For example, 3000 × 0.07 × 0.00981 ≈ 2.06.
        ' The same factor is used in the dynamic step below.
        Dim dRK2 As Double = dPesEjeDel * dK2 * (9.81 / 1000)
        CE_RK1 = dRK1
        CE_RK2 = dRK2
        Dim dRKV As Double = dRK1 + dRK2
        CE_RKV = dRKV
        'par de rodadura
        Dim dMk As Double = dRKV * dRadRod1
        ' The rolling torque is total rolling resistance times the driving wheel's rolling radius.
        ' Only screen runs show it.
        If OnLine Then
            txtPariRod_Mk.Text = CStr(dMk)
        End If
        CE_MK = dMk
        ' A run that is not shown on screen stops here with the static CE_ values set. Everything
        ' after this point uses dynamic axle loads and fills the output boxes.
        If Not OnLine Then
            Exit Sub
        End If
        'reacciones verticales
        Dim dReac1 As Double
        ' Moment balance about the driving axle gives the front reaction. The rolling torque is
        ' converted back to load units by 1000 / 9.81. The drawbar pull times the hitch height
        ' shifts weight off the front axle.
        Dim dReac2 As Double = (dPesTot * dDistCG - dMk * (1000 / 9.81) - dFuerTracHor * dAltEng) / dBatalla
        ' The driving axle takes the rest, so the two reactions always add up to the total weight.
        dReac1 = dPesTot - dReac2
        txtReacVer1.Text = CStr(dReac1)
        txtReacVer2.Text = CStr(dReac2)
        ' The cone numbers are recomputed with the same formula as the static ones, but with the
        ' dynamic reactions in place of the static axle loads.
        dCN1 = dIndiceCono * dBalon1 * dDiamLl1 * (2000 / (dReac1 * 9.81))
        dCN2 = dIndiceCono * dBalon2 * dDiamLl2 * (2000 / (dReac2 * 9.81))
        txtNumCar_CN1.Text = CStr(dCN1)
        txtNumCar_CN2.Text = CStr(dCN2)
        dK1 = 1.2 / dCN1 + 0.04
        dK2 = 1.2 / dCN2 + 0.04
        txtCoefRod_k1.Text = CStr(dK1)
        txtCoefRod_k2.Text = CStr(dK2)
        ' Rolling resistances are recomputed from the new reactions and coefficients, in the same
        ' units as the static ones.
        dRK1 = dReac1 * dK1 * (9.81 / 1000)
        dRK2 = dReac2 * dK2 * (9.81 / 1000)
        txtRK1.Text = CStr(dRK1)
        txtRK2.Text = CStr(dRK2)
        dRKV = dRK1 + dRK2
        txtRKV.Text = CStr(dRKV)
        'fuerzas
        Dim dFT As Double = dRKV + dFuerTracHor * 9.81 / 1000
        ' Total force in the kN-scale units of the rolling resistances: rolling resistance plus
        ' drawbar pull × 9.81 / 1000.
        txtFT.Text = CStr(dFT)
        ' The same total expressed in load units. This is the value the traction ratios divide by
        ' the driving reaction.
        Dim dFuerTan As Double = dRKV * (1000 / 9.81) + dFuerTracHor
        txtFuerTan2_Ft.Text = CStr(dFuerTan)
        'factores de tracción
        Dim dMUt As Double = dFuerTan / dReac1
        ' The net traction ratio is the gross ratio minus the driving axle's rolling coefficient.
        Dim dMUn As Double = dMUt - dK1
        txtMUt.Text = CStr(dMUt)
        txtMUn.Text = CStr(dMUn)
        ' From here on, any failure reports the slip error instead of the general one.
        sMensaje = "ERRDESLIZA"
        'deslizamiento
        Dim dDesliz As Double
        If Not Modificada Then
            ' Slip in percent. The logarithm is defined only while dMUt stays below 0.75; beyond it
            ' the result is not a finite number and the slip error is shown. For example,
            ' CN1 = 40 and MUt = 0.4 give ln(0.75/0.35) / (0.3*40) * 100 ≈ 6.35 %.
            dDesliz = 1 / (0.3 * dCN1) * Log(0.75 / (0.75 - dMUt)) * 100
        Else
            ' The modified theory replaces 0.3 × CN with 182 × CN / CI^1.0231 and keeps the same
            ' logarithmic term.
            dDesliz = 1 / (182 * dCN1 / dIndiceCono ^ 1.0231) * Log(0.75 / (0.75 - dMUt)) * 100
        End If
        ' Log of zero or a negative number and division by zero give NaN or Infinity without
        ' raising. This explicit jump is the only way those cases reach the handler.
        If Double.IsNaN(dDesliz) Or Double.IsInfinity(dDesliz) Then GoTo ErrorCalculo
        txtDelta.Text = CStr(dDesliz)
        ' Leaving here on success keeps execution from falling through into the error handler's
        ' message.
        Exit Sub
ErrorCalculo:
        ' Shows the message key current at the failure point, so earlier outputs already written
        ' to the boxes stay as they are.
        Call PresentarMensaje(sMensaje)
    End Sub

#End Region

End Class
