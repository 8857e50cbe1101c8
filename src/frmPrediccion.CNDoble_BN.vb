' Estimates wheel slip for a two-axle tractor from the form's inputs, using one of three models: a
' CN model with both axles coupled, a BN model solved for the first axle only, and a BN model with
' both axles coupled. Each calculation reads axle weights, wheelbase, hitch height, pull, cone
' index and tyre sizes from text boxes. It first computes rolling resistance from the static axle
' weights and stores it in CE_ variables. It then computes vertical reactions corrected for
' rolling torque and pull, and stores those results in CD_ variables where present. The coupled
' variants find slip with Newton iterations in Raiz_CN, Raiz_CN_MODIF or Raiz_BN, and the
' single-axle variant inverts its curve directly. With OnLine true the results go to text boxes,
' and a second pass recomputes rolling resistance with a slip term before solving again.
Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text-box reads use implicit String-to-Double conversion, so a blank or non-numeric field
    ''' raises an error that jumps to Errores and reports ERRCALCULO. A zero divisor does not raise
    ''' an error, because Double division yields Infinity or NaN instead.
    ''' </summary>
    Private Sub Calcular_CNORI_DOBLE(ByVal Modificada As Boolean, ByVal OnLine As Boolean)
        'modificada es una variable que sirve para determinar si se usa la ecuación del mª de deslizamiento o la modificación: CNMODIF*Deslizamiento_normal
        'asimismo, devuelve el valor de CE en las variables globales llamadas CE_....
        'si onLine es true, presenta los resultados en pantalla,  sino no los presenta
        On Error GoTo Errores
        Dim PT_TRA As Double, PT_DEL As Double, PTOTAL As Double, RelMec As Double, CNOR As Double, FuerTrac As Double, BAL1 As Double
        Dim DIAML1 As Double, RADR1 As Double, CES2 As Double, summa As Double, DIAML2 As Double, RADR2 As Double, BAL2 As Double
        Dim BATAL As Double, AltorCentroEje As Double, Reac1_VEREJE As Double, CEoCD_R1_VERT As Double, CEoCD_R2_VERT As Double, PT_TRA_DEL As Double, PAR_ROD As Double
        Dim CES1_RUEDExBAL As Double, CES2_RUEDExBAL As Double, CONEs As Double, DEFO1_MOD As Double, DEFO2_MOD As Double, ALT_SECO_TORO_1 As Double, ALT_SECO_TORO_2 As Double
        Dim COEFICI1 As Double, COEFICI2 As Double, COEFROD_K1 As Double, COEFROD_K2 As Double, RODk1 As Double, RODk2 As Double, RODkV As Double, AD As Double
        Dim Fuerza_Trac_TOTAL_Ft As Double, PAR_TRAC_DESL_Mt As Double, Delta_D1_DEG As Double, Delta_D2_DEG As Double, AuxR2_VERT As Double, AuxFT_Kg As Double, COEF_DESLIZA As Double
        Dim ALTURA_ENG As Double, ANCHO_BALON As Double, DIAML As Double, FR_TRAC As Double, sMensaje As String, OtroModelo As String, OtroDiamSinCar As Double
        Dim OtroRadioEst1 As Double, OtroDiamLlanta1 As Double, OtroPesoMax1 As Double, OtroRadioEst2 As Double, OtroDiamLlanta2 As Double, OtroPesoMax2 As Double, OtroPulgadas As Double

        sMensaje = "ERRCALCULO"
        PT_TRA = txtPesEjeTra.Text
        PT_DEL = txtPesEjeDel.Text
        PTOTAL = txtPesTot.Text
        ALTURA_ENG = txtAltEng.Text
        BATAL = txtBatalla.Text
        ' PTOTAL * Reac1_VEREJE equals PT_DEL * BATAL, which is what the reaction balance below
        ' starts from.
        Reac1_VEREJE = PT_DEL * BATAL / PTOTAL  't/m

        CNOR = txtIndiceCono.Text
        FR_TRAC = txtFuerTracHor.Text 't

        BAL1 = txtBalon1.Text
        DIAML1 = txtDiamLl1.Text
        RADR1 = txtRadRod1.Text
        RelMec = txtRelMeca.Text

        Call Select_NeumaticoOtrosCampos("Tra", cmbRefNeuTra.Text, OtroRadioEst1, OtroDiamLlanta1, OtroPesoMax1, OtroPulgadas, OtroModelo, OtroDiamSinCar)

        BAL2 = txtBalon2.Text
        DIAML2 = txtDiamLl2.Text
        RADR2 = txtRadRod2.Text

        Call Select_NeumaticoOtrosCampos("Del", cmbRefNeuDel.Text, OtroRadioEst2, OtroDiamLlanta2, OtroPesoMax2, OtroPulgadas, OtroModelo, OtroDiamSinCar)

        ' AD links the two axles' slips. The second axle's slip is (s + AD - 1) / AD, where s is
        ' the first axle's slip. With AD = 1 both slips are equal. For example, AD 1.05 and s 0.10
        ' give 0.15 / 1.05 ≈ 0.143.
        AD = RelMec * (RADR2 / RADR1)

        ' CN per axle is cone index times tyre width times diameter, over axle weight times 9.81.
        ' For example, CNOR 800, BAL1 0.4, DIAML1 1.5 and PT_TRA 2000 give 480 * 2000 / 19620 ≈
        ' 48.9. A zero axle weight makes CN infinite, which drops K to exactly 0.04.
        CES1_RUEDExBAL = CNOR * BAL1 * DIAML1 * (2000 / (PT_TRA * 9.81))
        CES2_RUEDExBAL = CNOR * BAL2 * DIAML2 * (2000 / (PT_DEL * 9.81))
        CE_CN1 = CES1_RUEDExBAL
        CE_CN2 = CES2_RUEDExBAL

        ' K decreases toward 0.04 as CN grows. CN 48.9 gives 1.2 / 48.9 + 0.04 ≈ 0.0645.
        COEFROD_K1 = 1.2 / CES1_RUEDExBAL + 0.04
        COEFROD_K2 = 1.2 / CES2_RUEDExBAL + 0.04
        CE_K1 = COEFROD_K1
        CE_K2 = COEFROD_K2

        ' Rolling resistance per axle is weight times K times 0.00981, so 2000 and 0.0645 give
        ' about 1.27. PAR_ROD multiplies the sum for both axles by the first axle's rolling
        ' radius.
        RODk1 = PT_TRA * COEFROD_K1 * 0.00981
        RODk2 = PT_DEL * COEFROD_K2 * 0.00981
        CE_RK1 = RODk1
        CE_RK2 = RODk2
        RODkV = RODk1 + RODk2
        CE_RKV = RODkV
        PAR_ROD = RODkV * RADR1
        If OnLine Then txtPariRod_Mk.Text = PAR_ROD
        CE_MK = PAR_ROD
        ' Offline callers get only the CE_ values. Every step after this uses the vertical
        ' reactions and writes to the form.
        If Not OnLine Then Exit Sub

        '*****FUERZA TRACCION Y MOMENTOS NORMALES************'

        Dim Reac1_VERT_Tot As Double
        Dim Reac2_VERT_Tot As Double

        ' With zero rolling torque and zero pull, Reac2 comes back as PT_DEL. For example, with
        ' PT_DEL 1500 and BATAL 2.5, a pull times hitch height of 500 moves 500 / 2.5 = 200 off
        ' Reac2 and onto Reac1. The next line keeps the two reactions summing to PTOTAL.
        Reac2_VERT_Tot = (PTOTAL * Reac1_VEREJE - PAR_ROD * 101.9367991845056 - FR_TRAC * ALTURA_ENG) / BATAL
        Reac1_VERT_Tot = PTOTAL - Reac2_VERT_Tot

        txtReacVer1.Text = Reac1_VERT_Tot
        txtReacVer2.Text = Reac2_VERT_Tot

        ' CN, K and rolling resistance are repeated with the reactions in place of the static axle
        ' weights. A reaction at zero gives an infinite CN, and a negative reaction gives a
        ' negative CN; neither raises an error.
        CES1_RUEDExBAL = CNOR * BAL1 * DIAML1 * (2000 / (Reac1_VERT_Tot * 9.81))
        CES2_RUEDExBAL = CNOR * BAL2 * DIAML2 * (2000 / (Reac2_VERT_Tot * 9.81))
        txtNumCar_CN1.Text = CES1_RUEDExBAL
        txtNumCar_CN2.Text = CES2_RUEDExBAL


        COEFROD_K1 = 1.2 / CES1_RUEDExBAL + 0.04
        COEFROD_K2 = 1.2 / CES2_RUEDExBAL + 0.04
        txtCoefRod_k1.Text = COEFROD_K1
        txtCoefRod_k2.Text = COEFROD_K2

        RODk1 = Reac1_VERT_Tot * COEFROD_K1 * 0.00981
        RODk2 = Reac2_VERT_Tot * COEFROD_K2 * 0.00981
        txtRK1.Text = RODk1
        txtRK2.Text = RODk2
        RODkV = RODk1 + RODk2
        txtRKV.Text = RODkV

        ' Total pull force adds the summed rolling resistance to the pull scaled by 9.81 / 1000.
        ' Mt rescales this total by the same constant used in the reaction balance.
        Fuerza_Trac_TOTAL_Ft = RODkV + FR_TRAC * 9.81 / 1000
        txtFT.Text = Fuerza_Trac_TOTAL_Ft
        PAR_TRAC_DESL_Mt = Fuerza_Trac_TOTAL_Ft * 101.9367991845056
        txtFuerTan2_Ft.Text = PAR_TRAC_DESL_Mt

        ' AuxR2_VERT folds the second axle's slip offset into C1. Inside Raiz_CN it is multiplied
        ' by Exp(-0.3 * CN2 / AD * delta), which gives Reac2 * Exp(-0.3 * CN2 * (delta + AD - 1) /
        ' AD). That is the same transform later used for Delta_D1_DEG.
        AuxR2_VERT = Math.Exp(-0.3 * CES2_RUEDExBAL * ((AD - 1) / AD)) * Reac2_VERT_Tot
        ' AuxFT_Kg equals PTOTAL - Mt / 0.75; for example, PTOTAL 4000 and Mt 300 give 3600.
        ' Because the reactions sum to PTOTAL, a root of Raiz_CN satisfies 0.75 * Σ R * (1 -
        ' Exp(-0.3 * CN * s)) = Mt.
        AuxFT_Kg = (PTOTAL * 0.75 - PAR_TRAC_DESL_Mt) / 0.75

        ' Later errors in this method report ERRDESLIZA. Failures inside the root finders are
        ' handled there and return 0, so they never reach this handler.
        sMensaje = "ERRDESLIZA"
        ' Both branches start Newton from zero slip, and the modified branch also passes CNOR as
        ' CI. A failed solve returns 0, which makes Delta_D1_DEG equal (AD - 1) / AD.
        If Not Modificada Then 'llego con T/m
            COEF_DESLIZA = 0
            COEF_DESLIZA = Raiz_CN(COEF_DESLIZA, Reac1_VERT_Tot, CES1_RUEDExBAL, AuxR2_VERT, CES2_RUEDExBAL, AD, AuxFT_Kg)
        Else
            COEF_DESLIZA = 0
            COEF_DESLIZA = Raiz_CN_MODIF(COEF_DESLIZA, Reac1_VERT_Tot, CES1_RUEDExBAL, AuxR2_VERT, CES2_RUEDExBAL, AD, AuxFT_Kg, CNOR)
        End If
        ' Converts the first axle's slip fraction into the second axle's. AD 1.05 and 0.10 give
        ' 0.1429, which shows as 14.29 after the scaling below.
        Delta_D1_DEG = (COEF_DESLIZA + (AD - 1)) / AD

        COEF_DESLIZA = COEF_DESLIZA * 100
        Delta_D1_DEG = Delta_D1_DEG * 100

        txtDelta.Text = COEF_DESLIZA
        txtDelta2.Text = Delta_D1_DEG

        Exit Sub
' Reports the current message key and ends the method. Text boxes written before the error keep
' their new values.
Errores:
        Call PresentarMensaje(sMensaje)

    End Sub

    ''' <summary>
    ''' Newton's method on y = R1y * e^(-0.3 * CN1 * delta) + C1 * e^(-0.3 * CN2 / AD * delta) - C3,
    ''' with yd as its exact derivative. It runs at most 501 steps. A zero derivative or no
    ''' convergence reports NORAIZ and returns 0. A runtime error reports ERRCALCULO and also
    ''' returns 0, the function's default value.
    ''' </summary>
    Private Function Raiz_CN(delta As Double, R1y As Double, CN1 As Double, C1 As Double, CN2 As Double, AD As Double, C3 As Double) As Double
        'para el calculo del desplazamiento del tractor no modificada por el cono
        On Error GoTo Errores
        Dim x As Double, y As Double, yd As Double, E As Double
        Dim ii As Integer, sMensaje As String
        sMensaje = "ERRCALCULO"

        E = 1.0E-05
        For ii = 0 To 500
            ' When R1y, C1, CN1, CN2 and AD are positive, y falls from +infinity toward -C3 as
            ' delta grows. A single root therefore exists exactly when C3 is positive.
            y = r1y * Math.Exp(-0.3 * CN1 * delta) + C1 * Math.Exp(-0.3 * (CN2 / AD) * delta) - C3
            yd = -0.3 * CN1 * R1y * Math.Exp(-0.3 * CN1 * delta) + -0.3 * (CN2 / AD) * C1 * Math.Exp(-0.3 * (CN2 / AD) * delta)
            If yd = 0 Then
                Call PresentarMensaje("NORAIZ")
                Raiz_CN = 0
                Exit Function
            End If
            delta = delta - y / yd
            ' The tolerance test uses y from before the update, so the returned delta already
            ' includes one more Newton step.
            If System.Math.Abs(y) < E Then GoTo Donde
        Next ii
        Call PresentarMensaje("NORAIZ")
        Raiz_CN = 0
        Exit Function
Donde:
        Raiz_CN = delta
        Exit Function
Errores:
        Call PresentarMensaje(sMensaje)

    End Function

    ''' <summary>
    ''' Same Newton scheme, limits and results as Raiz_CN, except the 0.3 rate is replaced by 182 /
    ''' CI ^ 1.0231, evaluated in every term. CI 800 gives 800 ^ 1.0231 ≈ 933.6, a rate of about
    ''' 0.195. A CI of zero makes y NaN, so the loop runs out and reports NORAIZ.
    ''' </summary>
    Private Function Raiz_CN_MODIF(delta As Double, R1y As Double, CN1 As Double, C1 As Double, CN2 As Double, AD As Double, C3 As Double, CI As Double) As Double
        'para el calculo del desplazamiento del tractor modificada por el cono
        On Error GoTo Errores
        Dim x As Double, y As Double, yd As Double, E As Double
        Dim ii As Integer, sMensaje As String
        sMensaje = "ERRCALCULO"

        E = 0.00001
        For ii = 0 To 500
            y = R1y * Math.Exp(-182 / CI ^ 1.0231 * CN1 * delta) + C1 * Math.Exp((-182 / CI ^ 1.0231) * (CN2 / AD) * delta) - C3
            ' The second term subtracts a positive product, which matches the derivative of the
            ' second exponential term.
            yd = (-182 / CI ^ 1.0231 * CN1 * R1y * Math.Exp(-182 / CI ^ 1.0231 * CN1 * delta)) - (182 / CI ^ 1.0231 * (CN2 / AD) * C1 * Math.Exp(-182 / CI ^ 1.0231 * (CN2 / AD) * delta))
            If yd = 0 Then
                Call PresentarMensaje("NORAIZ")
                Raiz_CN_MODIF = 0
                Exit Function
            End If
            delta = delta - y / yd
            If System.Math.Abs(y) < E Then GoTo Donde
        Next ii
        Call PresentarMensaje("NORAIZ")
        Raiz_CN_MODIF = 0
        Exit Function
Donde:
        Raiz_CN_MODIF = delta
        Exit Function
Errores:
        Call PresentarMensaje(sMensaje)

    End Function


    ''' <summary>
    ''' Computes BN for both axles, first from the static weights (CE_ values) and then from the
    ''' reactions (CD_ values). It then inverts the slip curve for the first axle only and stores
    ''' the result in CD_DESLI1. Online, it adds a slip term to the first axle's K, recomputes
    ''' resistances and pull, and inverts the curve again for the displayed slip.
    ''' </summary>
    Private Sub Calcular_BN_SIMPLE(ByVal OnLine As Boolean)
        'devuelve el valor de CE y CD_ en las variables globales con dichos nombres
        'si onLine es true, presenta los resultados en pantalla,  sino no los presenta
        On Error GoTo Errores
        Dim PT_DEL As Double, PT_TRA As Double, DIAML1 As Double
        Dim PTOTAL As Double, RelMec As Double, CONO As Double, FuerTrac As Double, BAL1 As Double, BAL2 As Double, DIAML2 As Double, RADR1 As Double, RADR2 As Double, PAR_ROD As Double
        Dim ALTURA_ENG As Double, ANCHO_BALON As Double, DIAML As Double, FR_TRAC As Double, sMensaje As String, BATAL As Double
        Dim DEFl_NEUM1 As Double, DEFl_NEUM2 As Double, AltorCentroEje As Double, Reac1_VEREJE As Double, AltuBa1 As Double, AltuBa2 As Double
        Dim CEoCD_R1_VERT As Double, CEoCD_R2_VERT As Double, PT_TRA_DEL As Double, CES1_RUEDExBAL As Double, CES2_RUEDExBAL As Double, CEoCD_Deflex_MOD1 As Double, CEoCD_Deflex_MOD2 As Double
        Dim CEoCD_COEF_BN1 As Double, CEoCD_COEF_BN2 As Double, CEoCD_KK1 As Double, CEoCD_KK2 As Double, CEoCD_RK1 As Double, CEoCD_RK2 As Double, CEoCD_RKV As Double, AD As Double
        Dim CEoCD_Fuerza_Trac_TOTAL_Ft As Double
        Dim OtroRadioEst1 As Double, OtroDiamLlanta1 As Double, OtroPesoMax1 As Double, OtroRadioEst2 As Double, OtroDiamLlanta2 As Double, OtroPesoMax2 As Double, OtroPulgadas As Double
        Dim OtroModelo As String, OtroDiamSinCar As Double
        Dim COEFROD_K1 As Double, COEFROD_K2 As Double

        sMensaje = "ERRCALCULO"
        PT_DEL = txtPesEjeDel.Text
        PT_TRA = txtPesEjeTra.Text
        PTOTAL = txtPesTot.Text
        ALTURA_ENG = txtAltEng.Text
        BATAL = txtBatalla.Text
        Reac1_VEREJE = PT_DEL * BATAL / PTOTAL  't/m

        CONO = txtIndiceCono.Text
        FR_TRAC = txtFuerTracHor.Text 't

        BAL1 = txtBalon1.Text
        DIAML1 = txtDiamLl1.Text
        RADR1 = txtRadRod1.Text
        RelMec = txtRelMeca.Text

        ' The deflection and section-height steps below read OtroRadioEst1, OtroDiamLlanta1 and
        ' OtroPesoMax1 after this call. Both lookups share OtroPulgadas, OtroModelo and
        ' OtroDiamSinCar.
        Call Select_NeumaticoOtrosCampos("Tra", cmbRefNeuTra.Text, OtroRadioEst1, OtroDiamLlanta1, OtroPesoMax1, OtroPulgadas, OtroModelo, OtroDiamSinCar)

        BAL2 = txtBalon2.Text
        DIAML2 = txtDiamLl2.Text
        RADR2 = txtRadRod2.Text

        Call Select_NeumaticoOtrosCampos("Del", cmbRefNeuDel.Text, OtroRadioEst2, OtroDiamLlanta2, OtroPesoMax2, OtroPulgadas, OtroModelo, OtroDiamSinCar)

        PAR_ROD = RelMec * (RADR2 / RADR1)

        ' Deflection is half of DIAML minus the radius from the tyre lookup. For example, 1.5 and
        ' 0.70 give 0.05.
        DEFl_NEUM1 = (DIAML1) / 2 - OtroRadioEst1
        DEFl_NEUM2 = (DIAML2) / 2 - OtroRadioEst2
        If OnLine Then txtDeflexion_D1.Text = DEFl_NEUM1
        If OnLine Then txtDeflexion_D2.Text = DEFl_NEUM2
        CE_DEL1 = DEFl_NEUM1
        CE_DEL2 = DEFl_NEUM2

        ' Scales deflection by half the axle load over OtroPesoMax. With 0.05, PT_TRA 2000 and
        ' OtroPesoMax1 1500, this gives 0.05 * 1000 / 1500 ≈ 0.033. A zero OtroPesoMax gives
        ' Infinity rather than an error.
        CEoCD_Deflex_MOD1 = DEFl_NEUM1 * (PT_TRA / 2 / OtroPesoMax1)
        CEoCD_Deflex_MOD2 = DEFl_NEUM2 * (PT_DEL / 2 / OtroPesoMax2)
        CE_DELM1 = CEoCD_Deflex_MOD1
        CE_DELM2 = CEoCD_Deflex_MOD2

        ' Section height is half of DIAML minus OtroDiamLlanta. BN divides by it, so equal
        ' diameters make that ratio infinite or NaN.
        AltuBa1 = (DIAML1 - OtroDiamLlanta1) / 2
        AltuBa2 = (DIAML2 - OtroDiamLlanta2) / 2
        If OnLine Then txtAltSecTo_h1.Text = AltuBa1
        If OnLine Then txtAltSecTo_h2.Text = AltuBa2

        CES1_RUEDExBAL = CONO * BAL1 * DIAML1 * (2000 / (PT_TRA * 9.81))
        CES2_RUEDExBAL = CONO * BAL2 * DIAML2 * (2000 / (PT_DEL * 9.81))
        CE_CN1 = CES1_RUEDExBAL
        CE_CN2 = CES2_RUEDExBAL

        ' BN raises CN by deflection over section height and lowers it by width over diameter. For
        ' example, CN 48.9, a ratio of 0.2, and width 0.4 over diameter 1.5 give 48.9 * 2 / 1.8 ≈
        ' 54.4. K is then 1 / 54.4 + 0.04 ≈ 0.058.
        CEoCD_COEF_BN1 = CES1_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD1 / AltuBa1)) / (1 + 3 * (BAL1 / DIAML1))
        CEoCD_COEF_BN2 = CES2_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD2 / AltuBa2)) / (1 + 3 * (BAL2 / DIAML2))
        CE_BN1 = CEoCD_COEF_BN1
        CE_BN2 = CEoCD_COEF_BN2

        CEoCD_KK1 = 1 / CEoCD_COEF_BN1 + 0.04
        CEoCD_KK2 = 1 / CEoCD_COEF_BN2 + 0.04
        CE_K1 = CEoCD_KK1
        CE_K2 = CEoCD_KK2

        CEoCD_RK1 = PT_TRA * CEoCD_KK1 * 0.00981
        CEoCD_RK2 = PT_DEL * CEoCD_KK2 * 0.00981
        CE_RK1 = CEoCD_RK1
        CE_RK2 = CEoCD_RK2
        CEoCD_RKV = CEoCD_RK1 + CEoCD_RK2
        CE_RKV = CEoCD_RKV

        ' This rolling torque from the static resistances feeds the reaction balance below, which
        ' has the same form as in Calcular_CNORI_DOBLE.
        PAR_ROD = CEoCD_RKV * RADR1
        CE_MK = PAR_ROD

        Dim RS_Rbal1 As Double, RS_MU1 As Double, RS_Rbal2 As Double, RS_MU2 As Double
        Dim Reac1_VERT_Tot As Double,
        Reac2_VERT_Tot As Double,
        AUTREF As Double, Fa1 As Double, Fa2 As Double, Ft1 As Double, Ft2 As Double
        Dim AuxC3 As Double
        Dim COEF_DESLIZA As Double

        Reac2_VERT_Tot = (PTOTAL * Reac1_VEREJE - PAR_ROD * 101.9367991845056 - FR_TRAC * ALTURA_ENG) / BATAL
        Reac1_VERT_Tot = PTOTAL - Reac2_VERT_Tot
        If OnLine Then txtReacVer1.Text = Reac1_VERT_Tot
        If OnLine Then txtReacVer2.Text = Reac2_VERT_Tot
        CD_R1Y = Reac1_VERT_Tot
        CD_R2Y = Reac2_VERT_Tot
        ' Deflection, CN, BN, K and rolling resistance are repeated with the reactions in place of
        ' the axle weights. Each result is kept in a CD_ variable.
        CEoCD_Deflex_MOD1 = DEFl_NEUM1 * (Reac1_VERT_Tot / 2 / OtroPesoMax1)
        CEoCD_Deflex_MOD2 = DEFl_NEUM2 * (Reac2_VERT_Tot / 2 / OtroPesoMax2)
        If OnLine Then txtDefleMod_Dm1.Text = CEoCD_Deflex_MOD1
        If OnLine Then txtDefleMod_Dm2.Text = CEoCD_Deflex_MOD2
        CD_DELM1 = CEoCD_Deflex_MOD1
        CD_DELM2 = CEoCD_Deflex_MOD2

        CES1_RUEDExBAL = CONO * BAL1 * DIAML1 * (2000 / (Reac1_VERT_Tot * 9.81))
        CES2_RUEDExBAL = CONO * BAL2 * DIAML2 * (2000 / (Reac2_VERT_Tot * 9.81))
        CD_CN1 = CES1_RUEDExBAL
        CD_CN2 = CES2_RUEDExBAL
        CEoCD_COEF_BN1 = CES1_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD1 / AltuBa1)) / (1 + 3 * (BAL1 / DIAML1))
        CEoCD_COEF_BN2 = CES2_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD2 / AltuBa2)) / (1 + 3 * (BAL2 / DIAML2))
        If OnLine Then txtCoefi_BN1.Text = CEoCD_COEF_BN1
        If OnLine Then txtCoefi_BN2.Text = CEoCD_COEF_BN2
        CD_BN1 = CEoCD_COEF_BN1
        CD_BN2 = CEoCD_COEF_BN2

        CEoCD_KK1 = 1 / CEoCD_COEF_BN1 + 0.04
        CEoCD_KK2 = 1 / CEoCD_COEF_BN2 + 0.04
        CD_K1 = CEoCD_KK1
        CD_K2 = CEoCD_KK2

        CEoCD_RK1 = Reac1_VERT_Tot * CEoCD_KK1 * 0.00981
        CEoCD_RK2 = Reac2_VERT_Tot * CEoCD_KK2 * 0.00981
        CD_RK1 = CEoCD_RK1
        CD_RK2 = CEoCD_RK2
        CEoCD_RKV = CEoCD_RK1 + CEoCD_RK2
        CD_RKV = CEoCD_RKV

        CEoCD_Fuerza_Trac_TOTAL_Ft = CEoCD_RKV + FR_TRAC * 9.81 / 1000
        If OnLine Then txtFT.Text = CEoCD_Fuerza_Trac_TOTAL_Ft
        Dim PAR_TRAC_DESL_Mt As Double
        ' Mt here is the rescaled rolling resistance plus FR_TRAC itself. CD_FT keeps this value,
        ' not the force shown in txtFT.
        PAR_TRAC_DESL_Mt = CEoCD_RKV * 101.9367991845056 + FR_TRAC
        CD_FT = PAR_TRAC_DESL_Mt

        Dim coefici_MU_1 As Double
        ' mu is Mt over the first axle's reaction only; for example, Mt 600 on 2500 gives 0.24.
        ' AUTREF subtracts that axle's K from it.
        coefici_MU_1 = PAR_TRAC_DESL_Mt / Reac1_VERT_Tot

        AUTREF = coefici_MU_1 - CEoCD_KK1

        If OnLine Then txtMUt.Text = coefici_MU_1
        If OnLine Then txtMUn.Text = AUTREF

        Dim Delta_D1_DEG As Double
        Dim coef_deslizamiento_w1 As Double

        ' Inverse of mu = G·(1 - e^(-7.5 s)) + 0.04 with G = 0.88·(1 - e^(-0.1·Bn)), times 100 for
        ' percent. Example: Bn 34.0 gives G 0.8505, and mu 0.30 gives ln(0.8505/0.5905)/7.5 ≈ 4.86
        ' %. If mu reaches G + 0.04, Math.Log returns Infinity or NaN without raising an error; the
        ' slip shown below is checked for it. A mu below 0.04 gives negative slip.
        coef_deslizamiento_w1 = 1 / 7.5 * Math.Log((0.88 * (1 - Math.Exp(-0.1 * CEoCD_COEF_BN1)) / (0.88 * (1 - Math.Exp(-0.1 * CEoCD_COEF_BN1)) + 0.04 - coefici_MU_1))) * 100


        'REPRESENTAR  DELTA
        '************************************************************************'

        CD_DESLI1 = coef_deslizamiento_w1
        ' Offline, the method ends with CD_DESLI1 from the first pass. The second pass below only
        ' updates the screen.
        If Not OnLine Then Exit Sub

        'lo calcula directamente sin usar la funcion, ampliando a la curva tramificada
        CEoCD_KK1 = 1 / CEoCD_COEF_BN1 + 0.04 + 0.5 * (coef_deslizamiento_w1 * 0.01 / Math.Sqrt(CEoCD_COEF_BN1))

        ' Only the first axle's K gets the slip term 0.5 * s / Sqrt(BN), with s as a fraction. For
        ' example, BN 54.4 and 10 % slip add 0.05 / 7.37 ≈ 0.0068. The second axle keeps its plain
        ' K.
        CEoCD_KK2 = 1 / CEoCD_COEF_BN2 + 0.04
        COEFROD_K1 = CEoCD_KK1
        COEFROD_K2 = CEoCD_KK2

        txtCoefRod_k1.Text = COEFROD_K1
        txtCoefRod_k2.Text = COEFROD_K2
        CEoCD_RK1 = Reac1_VERT_Tot * CEoCD_KK1 * 0.00981
        CEoCD_RK2 = Reac2_VERT_Tot * CEoCD_KK2 * 0.00981
        txtRK1.Text = CEoCD_RK1
        txtRK2.Text = CEoCD_RK2
        CEoCD_RKV = CEoCD_RK1 + CEoCD_RK2
        txtRKV.Text = CEoCD_RKV
        CEoCD_Fuerza_Trac_TOTAL_Ft = CEoCD_RKV + FR_TRAC * 9.81 / 1000
        txtFT.Text = CEoCD_Fuerza_Trac_TOTAL_Ft
        PAR_TRAC_DESL_Mt = CEoCD_RKV * 101.9367991845056 + FR_TRAC
        txtFuerTan2_Ft.Text = PAR_TRAC_DESL_Mt
        ' mu and AUTREF are recomputed from the corrected pull. The reactions are not recomputed,
        ' so both passes use the same Reac1_VERT_Tot.
        coefici_MU_1 = PAR_TRAC_DESL_Mt / Reac1_VERT_Tot
        AUTREF = coefici_MU_1 - CEoCD_KK1
        txtMUt.Text = coefici_MU_1
        txtMUn.Text = AUTREF

        ' The curve is inverted once more with the corrected mu, and no further passes follow.
        ' Errors from here report ERRDESLIZA.
        sMensaje = "ERRDESLIZA"
        coef_deslizamiento_w1 = 1 / 7.5 * Math.Log((0.88 * (1 - Math.Exp(-0.1 * CEoCD_COEF_BN1)) / (0.88 * (1 - Math.Exp(-0.1 * CEoCD_COEF_BN1)) + 0.04 - coefici_MU_1))) * 100

        'Calculando d
        If Double.IsNaN(coef_deslizamiento_w1) Or Double.IsInfinity(coef_deslizamiento_w1) Then GoTo Errores
        ' If the slip is not finite, this line is skipped, Errores shows ERRDESLIZA, and txtDelta
        ' keeps its previous text.
        txtDelta.Text = coef_deslizamiento_w1

        Exit Sub

Errores:
        Call PresentarMensaje(sMensaje)


    End Sub


    ''' <summary>
    ''' Follows Calcular_BN_SIMPLE through BN, K, reactions and pull, then solves both axles' slip
    ''' together with Raiz_BN. It stores CD_DESLI1 for the first axle and CD_DESLI2 for the second,
    ''' derived through the AD transform. Online, it adds slip terms to both K values and solves
    ''' again. The CD_ variables keep the first-pass values, while the text boxes show the second
    ''' pass.
    ''' </summary>
    Private Sub Calcular_BN_DOBLE(ByVal OnLine As Boolean)
        'devuelve el valor de CE y CD_ en las variables globales con dichos nombres
        'si onLine es true, presenta los resultados en pantalla,  sino no los presenta
        On Error GoTo Errores
        Dim PT_DEL As Double, PT_TRA As Double, DIAML2 As Double, DIAML1 As Double
        Dim PTOTAL As Double, RelMec As Double, CONO As Double, FuerTrac As Double, BAL1 As Double, BAL2 As Double, RADR1 As Double, RADR2 As Double, PAR_ROD As Double
        Dim ALTURA_ENG As Double, ANCHO_BALON As Double, DIAML As Double, FR_TRAC As Double, sMensaje As String, BATAL As Double
        Dim DEFl_NEUM1 As Double, DEFl_NEUM2 As Double, AltorCentroEje As Double, Reac1_VEREJE As Double, AltuBa1 As Double, AltuBa2 As Double
        Dim CEoCD_R1_VERT As Double, CEoCD_R2_VERT As Double, PT_TRA_DEL As Double, CES1_RUEDExBAL As Double, CES2_RUEDExBAL As Double, CEoCD_Deflex_MOD1 As Double, CEoCD_Deflex_MOD2 As Double
        Dim CEoCD_COEF_BN1 As Double, CEoCD_COEF_BN2 As Double, CEoCD_KK1 As Double, CEoCD_KK2 As Double, CEoCD_RK1 As Double, CEoCD_RK2 As Double, CEoCD_RKV As Double, AD As Double
        Dim CEoCD_Fuerza_Trac_TOTAL_Ft As Double
        Dim OtroRadioEst1 As Double, OtroDiamLlanta1 As Double, OtroPesoMax1 As Double, OtroRadioEst2 As Double, OtroDiamLlanta2 As Double, OtroPesoMax2 As Double, OtroPulgadas As Double
        Dim OtroModelo As String, OtroDiamSinCar As Double
        Dim COEFROD_K1 As Double, COEFROD_K2 As Double

        sMensaje = "ERRCALCULO"
        PT_DEL = txtPesEjeDel.Text
        PT_TRA = txtPesEjeTra.Text
        PTOTAL = txtPesTot.Text
        ALTURA_ENG = txtAltEng.Text
        BATAL = txtBatalla.Text
        Reac1_VEREJE = PT_DEL * BATAL / PTOTAL  't/m

        CONO = txtIndiceCono.Text
        FR_TRAC = txtFuerTracHor.Text 't

        BAL1 = txtBalon1.Text
        DIAML1 = txtDiamLl1.Text
        RADR1 = txtRadRod1.Text
        RelMec = txtRelMeca.Text

        Call Select_NeumaticoOtrosCampos("Tra", cmbRefNeuTra.Text, OtroRadioEst1, OtroDiamLlanta1, OtroPesoMax1, OtroPulgadas, OtroModelo, OtroDiamSinCar)

        BAL2 = txtBalon2.Text
        DIAML2 = txtDiamLl2.Text
        RADR2 = txtRadRod2.Text

        Call Select_NeumaticoOtrosCampos("Del", cmbRefNeuDel.Text, OtroRadioEst2, OtroDiamLlanta2, OtroPesoMax2, OtroPulgadas, OtroModelo, OtroDiamSinCar)

        ' AD plays the same role as in Calcular_CNORI_DOBLE: the second axle's slip is (s + AD -
        ' 1) / AD.
        AD = RelMec * (RADR2 / RADR1)

        DEFl_NEUM1 = (DIAML1) / 2 - OtroRadioEst1
        DEFl_NEUM2 = (DIAML2) / 2 - OtroRadioEst2
        If OnLine Then txtDeflexion_D1.Text = DEFl_NEUM1
        If OnLine Then txtDeflexion_D2.Text = DEFl_NEUM2
        CE_DEL1 = DEFl_NEUM1
        CE_DEL2 = DEFl_NEUM2

        CEoCD_Deflex_MOD1 = DEFl_NEUM1 * (PT_TRA / 2 / OtroPesoMax1)
        CEoCD_Deflex_MOD2 = DEFl_NEUM2 * (PT_DEL / 2 / OtroPesoMax2)
        CE_DELM1 = CEoCD_Deflex_MOD1
        CE_DELM2 = CEoCD_Deflex_MOD2


        AltuBa1 = (DIAML1 - OtroDiamLlanta1) / 2
        AltuBa2 = (DIAML2 - OtroDiamLlanta2) / 2
        If OnLine Then txtAltSecTo_h1.Text = AltuBa1
        If OnLine Then txtAltSecTo_h2.Text = AltuBa2

        CES1_RUEDExBAL = CONO * BAL1 * DIAML1 * (2000 / (PT_TRA * 9.81))
        CES2_RUEDExBAL = CONO * BAL2 * DIAML2 * (2000 / (PT_DEL * 9.81))
        CE_CN1 = CES1_RUEDExBAL
        CE_CN2 = CES2_RUEDExBAL

        CEoCD_COEF_BN1 = CES1_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD1 / AltuBa1)) / (1 + 3 * (BAL1 / DIAML1))
        CEoCD_COEF_BN2 = CES2_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD2 / AltuBa2)) / (1 + 3 * (BAL2 / DIAML2))
        CE_BN1 = CEoCD_COEF_BN1
        CE_BN2 = CEoCD_COEF_BN2


        CEoCD_KK1 = 1 / CEoCD_COEF_BN1 + 0.04
        CEoCD_KK2 = 1 / CEoCD_COEF_BN2 + 0.04
        CE_K1 = CEoCD_KK1
        CE_K2 = CEoCD_KK2


        CEoCD_RK1 = PT_TRA * CEoCD_KK1 * 0.00981
        CEoCD_RK2 = PT_DEL * CEoCD_KK2 * 0.00981
        CE_RK1 = CEoCD_RK1
        CE_RK2 = CEoCD_RK2
        CEoCD_RKV = CEoCD_RK1 + CEoCD_RK2
        CE_RKV = CEoCD_RKV

        PAR_ROD = CEoCD_RKV * RADR1
        CE_MK = PAR_ROD

        Dim RS_Rbal1 As Double, RS_MU1 As Double, RS_Rbal2 As Double, RS_MU2 As Double
        Dim Reac1_VERT_Tot As Double,
        Reac2_VERT_Tot As Double,
        AUTREF As Double, Fa1 As Double, Fa2 As Double, Ft1 As Double, Ft2 As Double
        Dim AuxC3 As Double
        Dim COEF_DESLIZA As Double

        Reac2_VERT_Tot = (PTOTAL * Reac1_VEREJE - PAR_ROD * 101.9367991845056 - FR_TRAC * ALTURA_ENG) / BATAL
        Reac1_VERT_Tot = PTOTAL - Reac2_VERT_Tot
        If OnLine Then txtReacVer1.Text = Reac1_VERT_Tot
        If OnLine Then txtReacVer2.Text = Reac2_VERT_Tot
        CD_R1Y = Reac1_VERT_Tot
        CD_R2Y = Reac2_VERT_Tot
        CEoCD_Deflex_MOD1 = DEFl_NEUM1 * (Reac1_VERT_Tot / 2 / OtroPesoMax1)
        CEoCD_Deflex_MOD2 = DEFl_NEUM2 * (Reac2_VERT_Tot / 2 / OtroPesoMax2)
        If OnLine Then txtDefleMod_Dm1.Text = CEoCD_Deflex_MOD1
        If OnLine Then txtDefleMod_Dm2.Text = CEoCD_Deflex_MOD2
        CD_DELM1 = CEoCD_Deflex_MOD1
        CD_DELM2 = CEoCD_Deflex_MOD2

        CES1_RUEDExBAL = CONO * BAL1 * DIAML1 * (2000 / (Reac1_VERT_Tot * 9.81))
        CES2_RUEDExBAL = CONO * BAL2 * DIAML2 * (2000 / (Reac2_VERT_Tot * 9.81))
        CD_CN1 = CES1_RUEDExBAL
        CD_CN2 = CES2_RUEDExBAL
        CEoCD_COEF_BN1 = CES1_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD1 / AltuBa1)) / (1 + 3 * (BAL1 / DIAML1))
        CEoCD_COEF_BN2 = CES2_RUEDExBAL * (1 + 5 * (CEoCD_Deflex_MOD2 / AltuBa2)) / (1 + 3 * (BAL2 / DIAML2))
        If OnLine Then txtCoefi_BN1.Text = CEoCD_COEF_BN1
        If OnLine Then txtCoefi_BN2.Text = CEoCD_COEF_BN2
        CD_BN1 = CEoCD_COEF_BN1
        CD_BN2 = CEoCD_COEF_BN2

        CEoCD_KK1 = 1 / CEoCD_COEF_BN1 + 0.04
        CEoCD_KK2 = 1 / CEoCD_COEF_BN2 + 0.04
        CD_K1 = CEoCD_KK1
        CD_K2 = CEoCD_KK2

        CEoCD_RK1 = Reac1_VERT_Tot * CEoCD_KK1 * 0.00981
        CEoCD_RK2 = Reac2_VERT_Tot * CEoCD_KK2 * 0.00981
        CD_RK1 = CEoCD_RK1
        CD_RK2 = CEoCD_RK2
        CEoCD_RKV = CEoCD_RK1 + CEoCD_RK2
        CD_RKV = CEoCD_RKV

        CEoCD_Fuerza_Trac_TOTAL_Ft = CEoCD_RKV + FR_TRAC * 9.81 / 1000
        If OnLine Then txtFT.Text = CEoCD_Fuerza_Trac_TOTAL_Ft
        Dim PAR_TRAC_DESL_Mt As Double
        PAR_TRAC_DESL_Mt = CEoCD_RKV * 101.9367991845056 + FR_TRAC
        CD_FT = PAR_TRAC_DESL_Mt

        'REPRESENTAR  DELTA
        '************************************************************************'

        Dim CONSTANTE2 As Double
        ' Each constant is 1 - e^(-0.1 * BN) for its axle, so BN 54.4 gives about 0.9957.
        CONSTANTE2 = (1 - Math.Exp(-0.1 * CEoCD_COEF_BN2))
        Dim CONSTANTE_GENERAL As Double, CONSTANTE1 As Double
        Dim C3 As Double
        Dim C4 As Double

        CONSTANTE1 = (1 - Math.Exp(-0.1 * CEoCD_COEF_BN1))
        ' This value becomes C3 in Raiz_BN. A root then satisfies Σ R * (0.88 * C * (1 - e^(-7.5 *
        ' s)) + 0.04) = Mt, because the reactions sum to PTOTAL, which turns 0.04 * PTOTAL into a
        ' per-axle term.
        CONSTANTE_GENERAL = (-CONSTANTE1 * CD_R1Y) - CONSTANTE2 * CD_R2Y + (-0.04 * PTOTAL + PAR_TRAC_DESL_Mt) / 0.88
        ' C4 applies the second axle's slip offset. Multiplied by e^(-7.5 * delta / AD) in
        ' Raiz_BN, it gives e^(-7.5 * (delta + AD - 1) / AD). With AD = 1, C4 is 1.
        C4 = Math.Exp(-7.5 * ((AD - 1) / AD))
        Dim Delta_D1_DEG As Double
        COEF_DESLIZA = 0
        ' Newton starts at zero slip. A failed solve returns 0, which leaves CD_DESLI1 at 0 and
        ' CD_DESLI2 at 100 * (AD - 1) / AD.
        COEF_DESLIZA = Raiz_BN(COEF_DESLIZA, CD_R1Y, CD_R2Y, CONSTANTE1, CONSTANTE2, CONSTANTE_GENERAL, C4, AD)


        Delta_D1_DEG = (COEF_DESLIZA + (AD - 1)) / AD
        COEF_DESLIZA = 100 * COEF_DESLIZA
        Delta_D1_DEG = 100 * Delta_D1_DEG
        CD_DESLI1 = COEF_DESLIZA
        CD_DESLI2 = Delta_D1_DEG

        If Not OnLine Then Exit Sub

        'lo calcula directamente sin usar la funcion, ampliando a la curva tramificada
        CEoCD_KK1 = 1 / CEoCD_COEF_BN1 + 0.04 + 0.5 * (COEF_DESLIZA * 0.01 / Math.Sqrt(CEoCD_COEF_BN1))
        ' Both axles now get the slip term, each with its own slip and BN. The slips are
        ' percentages here, hence the factor 0.01.
        CEoCD_KK2 = 1 / CEoCD_COEF_BN2 + 0.04 + 0.5 * (Delta_D1_DEG * 0.01 / Math.Sqrt(CEoCD_COEF_BN2))
        COEFROD_K1 = CEoCD_KK1
        COEFROD_K2 = CEoCD_KK2
        txtCoefRod_k1.Text = COEFROD_K1
        txtCoefRod_k2.Text = COEFROD_K2
        CEoCD_RK1 = Reac1_VERT_Tot * CEoCD_KK1 * 0.00981
        CEoCD_RK2 = Reac2_VERT_Tot * CEoCD_KK2 * 0.00981
        txtRK1.Text = CEoCD_RK1
        txtRK2.Text = CEoCD_RK2
        CEoCD_RKV = CEoCD_RK1 + CEoCD_RK2
        txtRKV.Text = CEoCD_RKV
        CEoCD_Fuerza_Trac_TOTAL_Ft = CEoCD_RKV + FR_TRAC * 9.81 / 1000
        txtFT.Text = CEoCD_Fuerza_Trac_TOTAL_Ft
        PAR_TRAC_DESL_Mt = CEoCD_RKV * 101.9367991845056 + FR_TRAC
        txtFuerTan2_Ft.Text = PAR_TRAC_DESL_Mt

        'REPRESENTAR  DELTA
        '************************************************************************'

        CONSTANTE2 = (1 - Math.Exp(-0.1 * CEoCD_COEF_BN2))
        ' Only Mt has changed since the first pass. CD_R1Y, CD_R2Y and BN still hold first-pass
        ' values, so CONSTANTE1 and CONSTANTE2 come out the same.
        CONSTANTE1 = (1 - Math.Exp(-0.1 * CEoCD_COEF_BN1))
        CONSTANTE_GENERAL = (-CONSTANTE1 * CD_R1Y) - CONSTANTE2 * CD_R2Y + (-0.04 * PTOTAL + PAR_TRAC_DESL_Mt) / 0.88
        C4 = Math.Exp(-7.5 * ((AD - 1) / AD))

        sMensaje = "ERRDESLIZA"
        COEF_DESLIZA = 0
        ' The second solve starts from zero again, not from the first-pass slip.
        COEF_DESLIZA = Raiz_BN(COEF_DESLIZA, CD_R1Y, CD_R2Y, CONSTANTE1, CONSTANTE2, CONSTANTE_GENERAL, C4, AD)


        Delta_D1_DEG = (COEF_DESLIZA + (AD - 1)) / AD
        COEF_DESLIZA = 100 * COEF_DESLIZA
        Delta_D1_DEG = 100 * Delta_D1_DEG
        txtDelta.Text = COEF_DESLIZA
        txtDelta2.Text = Delta_D1_DEG

        Exit Sub
Errores:
        Call PresentarMensaje(sMensaje)


    End Sub

    ''' <summary>
    ''' Newton's method on y = C3 + C1 * R1y * e^(-7.5 * delta) + C2 * R2y * e^(-7.5 * delta / AD) *
    ''' C4. It has the same 501-step limit, the same 1e-5 test on y before each update, and the same
    ''' NORAIZ or ERRCALCULO results returning 0 as Raiz_CN.
    ''' </summary>
    Private Function Raiz_BN(delta As Double, R1y As Double, R2y As Double, C1 As Double, C2 As Double, C3 As Double, C4 As Double, AD As Double) As Double

        On Error GoTo Errores
        Dim x As Double, y As Double, yd As Double, E As Double
        Dim ii As Integer, sMensaje As String

        sMensaje = "ERRCALCULO"

        E = 0.00001
        For ii = 0 To 500

            ' With positive constants, reactions and AD, y falls from +infinity toward C3 as delta
            ' grows. A root therefore exists exactly when C3 is negative, which means Mt is below
            ' the curve's maximum.
            y = C3 + C1 * R1y * Math.Exp(-7.5 * delta) + C2 * R2y * Math.Exp(-7.5 * (delta / AD)) * C4
            ' yd is the exact derivative of y, with the second term's rate divided by AD.
            yd = -7.5 * C1 * R1y * Math.Exp(-7.5 * delta) + -7.5 / AD * C2 * R2y * Math.Exp(-7.5 * (delta / AD)) * C4

            If yd = 0 Then
                Call PresentarMensaje("NORAIZ")
                Raiz_BN = 0
                Exit Function
            End If
            delta = delta - y / yd
            If System.Math.Abs(y) < E Then GoTo Donde
        Next ii
        Call PresentarMensaje("NORAIZ")
        Raiz_BN = 0
        Exit Function
Donde:
        Raiz_BN = delta
        Exit Function
Errores:
        Call PresentarMensaje(sMensaje)

    End Function

End Class
