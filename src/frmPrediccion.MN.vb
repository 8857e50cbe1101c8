' Predicts tyre slip for a two-axle vehicle, either with only axle 1 pulling (SIMPLE) or with both
' axles pulling (DOBLE). The calculation routines read the form's text boxes and two tyre lookups,
' then work out each axle's deflection, section height, a dimensionless number, a
' rolling-resistance coefficient and a rolling-resistance force, storing this first pass in the
' CE_ fields. With OnLine set, they recompute the axle reactions with load transfer, rerun the
' chain on those loads, write every value to the text boxes and solve for slip. The single-axle
' case solves in closed form, and the two-axle case uses Raiz_MN's Newton iteration.
' Presentar_Campos shows the output boxes that match the chosen mode.
Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slip comes from axle 1 alone here. Text boxes convert implicitly to Double, so an empty or
    ''' non-numeric box raises and reports ERRCALCULO, while Double division by zero or Math.Sqrt of
    ''' a negative raises nothing and yields Infinity or NaN.
    ''' </summary>
    Private Sub Calcular_MN_SIMPLE(ByVal OnLine As Boolean)
        Dim P_EjeTra, P_EjeDel, Pt, DEL1, AltEng, Batalla, AutoT, Nk, Hm, AlturaSeccion, RadioEjeNeu, RadioEjeNeu2, RelMec As Double
        Dim NC1, RadioEst1, Radio1, DiamLlanta1, Balon1, Pulgadas, DiamSinCar, Pend_S1 As Double
        Dim DDM1, DH1, PesoMax1, HSec1, RRK1, M1, Coef_k1, RK1, RK_tot, MK, MUt, MUn As Double
        Dim sMensaje As String
        Dim MU, Delta As Double
        Dim Radio2, DiamLlanta2, Balon2, RadioEst2, NC2, RelAvance As Double
        Dim DEL2, RRK2, M2, DDM2, PesoMax2, DH2, DHM2, HSec2, RK2, Coef_k2 As Double
        Dim Modelo As String
        Dim KFt As Double
        Dim FT As Double
        Dim Coef_M1, Coef_M2 As Double
        Dim TMax As Double
        Dim Delta2 As Double
        Dim Fstar As Double

        'Define una subrutina para los errores generados
        On Error GoTo ERRORMEN
        sMensaje = "ERRCALCULO"

        'Toma las variables del frmPrediccion y le da nombre a cada tipo de variable, los valores no se almacenan en ningun lado.
        P_EjeTra = txtPesEjeTra.Text
        P_EjeDel = txtPesEjeDel.Text
        Pt = txtPesTot.Text
        AltEng = txtAltEng.Text
        Batalla = txtBatalla.Text
        ' AutoT is the arm that reproduces the static front load: Pt = 4000, P_EjeDel = 1600 and
        ' Batalla = 2.5 give AutoT = 1.0, and with MK and KFt at zero the reaction formula below
        ' returns RVT = 4000·1.0/2.5 = 1600.
        AutoT = (P_EjeDel * Batalla) / Pt

        NC1 = txtIndiceCono.Text
        KFt = txtFuerTracHor.Text

        Balon1 = txtBalon1.Text
        Radio1 = txtDiamLl1.Text
        RadioEjeNeu = txtRadRod1.Text

        RelMec = txtRelMeca.Text
        Modelo = ""


        'Llama al procedimiento  ==>>  Select_Neumatico_OtrosCampos
        vbmBaseDatos.Select_NeumaticoOtrosCampos("Tra", Me.cmbRefNeuTra.Text, RadioEst1, DiamLlanta1, PesoMax1, Pulgadas, Modelo, DiamSinCar)

        'Almacena la referencia de los neumaticos y sus diametrso.
        Balon2 = txtBalon2.Text
        Radio2 = txtDiamLl2.Text
        RadioEjeNeu2 = txtRadRod2.Text
        vbmBaseDatos.Select_NeumaticoOtrosCampos("Del", Me.cmbRefNeuDel.Text, RadioEst2, DiamLlanta2, PesoMax2, Pulgadas, Modelo, DiamSinCar)

        'Calculos
        RelAvance = RelMec * (RadioEjeNeu2 / RadioEjeNeu)

        ' Half the overall diameter minus RadioEst gives the deflection, e.g. 1.2/2 − 0.55 = 0.05.
        DEL1 = (Radio1 / 2) - RadioEst1
        DEL2 = (Radio2 / 2) - RadioEst2

        CE_DEL1 = DEL1
        CE_DEL2 = DEL2

        ' Scales the deflection by the per-tyre load (half the axle load) over PesoMax1.
        DDM1 = DEL1 * ((P_EjeTra / 2) / PesoMax1)
        DDM2 = DEL2 * ((P_EjeDel / 2) / PesoMax2)

        CE_DELM1 = DDM1
        CE_DELM2 = DDM2

        ' The text-box diameter and the rim diameter from the tyre record must share units, e.g.
        ' (1.2 − 0.6)/2 = 0.3.
        HSec1 = (Radio1 - DiamLlanta1) / 2
        HSec2 = (Radio2 - DiamLlanta2) / 2

        'Despliegue de resultados
        If OnLine Then txtAltSecTo_h1.Text = HSec1
        If OnLine Then txtAltSecTo_h2.Text = HSec2

        ' If the axle load is in kg, 2000/(P·9.81) is the reciprocal of the per-tyre load in kN: P
        ' = 2000 gives 1/9.81 ≈ 0.102. Both axles use the single cone index NC1.
        Coef_M1 = NC1 * Balon1 * Radio1 * (2000 / (P_EjeTra * 9.81))
        Coef_M2 = NC1 * Balon2 * Radio2 * (2000 / (P_EjeDel * 9.81))

        CE_CN1 = Coef_M1
        CE_CN2 = Coef_M2

        ' MU holds axle 1's number and Delta2 holds the front axle's. A zero HSec turns these into
        ' Infinity or NaN, and a negative DDM turns them into NaN, without raising.
        MU = (Coef_M1 * Math.Sqrt(DDM1 / HSec1) * (1 / (1 + (Balon1 / (2 * Radio1)))))
        Delta2 = (Coef_M2 * Math.Sqrt(DDM2 / HSec2) * (1 / (1 + (Balon2 / (2 * Radio2)))))

        CE_MN1 = MU
        CE_MN2 = Delta2

        ' The coefficient falls as the number rises: 28.9 gives 0.289/28.9 + 0.049 = 0.059.
        Coef_k1 = (0.289 / MU) + 0.049
        Coef_k2 = (0.289 / Delta2) + 0.049

        CE_K1 = Coef_k1
        CE_K2 = Coef_k2

        ' Load times coefficient becomes kN through 9.81/1000. MK below takes the summed force
        ' times axle 1's rolling radius.
        RK1 = P_EjeTra * Coef_k1 * (9.81 / 1000)
        RK2 = P_EjeDel * Coef_k2 * (9.81 / 1000)

        CE_RK1 = RK1
        CE_RK2 = RK2

        RK_tot = RK1 + RK2

        CE_RKV = RK_tot

        MK = RK_tot * RadioEjeNeu

        CE_MK = MK

        If OnLine = True Then
            Dim RVT As Double
            ' This is a moment balance over the wheelbase: the static term, minus MK converted
            ' back to kg units, minus the pull KFt acting at height AltEng. RVD then stands for
            ' axle 1 and RVT for the front axle in every later step.
            RVT = (((Pt * AutoT) - MK * (1000 / 9.81) - (KFt * AltEng)) / Batalla)
            Dim RVD As Double
            RVD = Pt - RVT

            txtReacVer1.Text = RVD
            txtReacVer2.Text = RVT

            DDM1 = DEL1 * ((RVD / 2) / PesoMax1)
            DDM2 = DEL2 * ((RVT / 2) / PesoMax2)

            txtDefleMod_Dm1.Text = DDM1
            txtDefleMod_Dm2.Text = DDM2

            Coef_M1 = NC1 * Balon1 * Radio1 * (2000 / (RVD * 9.81))
            Coef_M2 = NC1 * Balon2 * Radio2 * (2000 / (RVT * 9.81))

            txtNumCar_CN1.Text = Coef_M1
            txtNumCar_CN2.Text = Coef_M2

            MU = (Coef_M1 * Math.Sqrt(DDM1 / HSec1) * (1 / (1 + (Balon1 / (2 * Radio1)))))
            Delta2 = (Coef_M2 * Math.Sqrt(DDM2 / HSec2) * (1 / (1 + (Balon2 / (2 * Radio2)))))

            txtCoefi_MN1.Text = MU
            txtCoefi_MN2.Text = Delta2

            Coef_k1 = (0.289 / MU) + 0.049
            Coef_k2 = (0.289 / Delta2) + 0.049

            txtCoefRod_k1.Text = Coef_k1
            txtCoefRod_k2.Text = Coef_k2

            RK1 = RVD * Coef_k1 * (9.81 / 1000)
            RK2 = RVT * Coef_k2 * (9.81 / 1000)

            txtRK1.Text = RK1
            txtRK2.Text = RK2

            RK_tot = RK1 + RK2
            txtRKV.Text = RK_tot

            ' FT is the total in kN, and FuerTang is the same total in KFt's kg-force units.
            FT = RK_tot + KFt * 9.81 / 1000
            txtFT.Text = FT

            Dim FuerTang As Double
            FuerTang = RK_tot * (1000 / 9.81) + KFt
            txtFuerTan2_Ft.Text = FuerTang

            ' TMax is the pull ratio that axle 1 must deliver by itself.
            TMax = FuerTang / RVD


            Dim Deslizamiento As Double


            Dim Dw As Double

            ' Under the model stated before the slip formula, TMax − k1 approaches Dw as slip
            ' grows. Dw is zero or negative when MU ≤ 0.92/0.796 ≈ 1.156.
            Dw = 0.796 - (0.92 / MU)
            Deslizamiento = TMax - Coef_k1

            ' MU = 40 gives Dw = 0.796 − 0.023 = 0.773 and Fstar = (4.838 + 2.44)/0.773 ≈ 9.42.
            Fstar = ((4.838 + (0.061 * MU)) / Dw)

            txtMUt.Text = TMax
            txtMUn.Text = Deslizamiento

            ' From here, failures report ERRDESLIZA. With Dw = 0.773, k1 = 0.1, TMax = 0.5 and
            ' Fstar = 9.42: ln(0.773/0.373) ≈ 0.729, and 0.729/9.42·100 ≈ 7.7% slip.
            sMensaje = "ERRDESLIZA"
            ' Inverts TMax = k1 + Dw(1 - e^(-Fstar·s)) to find s. A finite result needs TMax - k1
            ' < Dw. Math.Log does not raise on a zero or negative argument, so a NaN or infinite
            ' result is sent to the ERRDESLIZA message here.
            Delta = (1 / Fstar) * Math.Log(Dw / (Dw + Coef_k1 - TMax)) * 100
            If Double.IsNaN(Delta) Or Double.IsInfinity(Delta) Then GoTo ERRORMEN

            txtDelta.Text = Delta

        End If
        ' This exit keeps a normal run out of the handler.
        Exit Sub
        'Describe un error que se genera en los procedimientos .
ERRORMEN:
        ' The message is whichever code was set last when the error struck.
        Call PresentarMensaje(sMensaje)
    End Sub


    ''' <summary>
    ''' This runs the same first pass as Calcular_MN_SIMPLE and also shows the raw deflections. In
    ''' the OnLine pass both axles pull, and the front slip is tied to the rear slip through
    ''' RelAvance.
    ''' </summary>
    Private Sub Calcular_MN_DOBLE(ByVal OnLine As Boolean)
        Dim P_EjeTra, Pt, AltEng, Batalla, V, AlturaSeccion, RadioEjeNeu, RadioEjeNeu2 As Double
        Dim Nk, AutoT As Double
        Dim DEL1, NC1, RadioEst1, Radio1, DiamLlanta1, Balon1, Pulgadas, DiamSinCar, Pend_S1 As Double
        Dim DDM1, DH1, PesoMax1, HSec1, RRK1, M1, Coef_k1, RK1, RK_tot, MK, RelMec As Double
        Dim Hm, MUt, MUn, RCoefMun_VectTract, RCoefMun_VectDer, RCoefMut_VectTract, RCoefMut_VectDer As Double
        Dim P_EjeDel As Double
        Dim MU As Double
        Dim Radio2, DiamLlanta2, Balon2, RadioEst2, NC2, RelAvance As Double
        Dim DEL2, RRK2, M2, DDM2, PesoMax2, DH2, DHM2, HSec2, RK2, Coef_k2 As Double
        Dim Modelo As String
        Dim KFt As Double
        Dim FT As Double
        Dim Coef_M1, Coef_M2, MUn1, MUt1, MUn2, MUt2, Delta2, MUnM, Delta As Double
        Dim sMensaje As String
        Dim TMax As Double

        'Define una subrutina para los errores generados en los proceddiemitnos 
        On Error GoTo ERRORMEN
        sMensaje = "ERRCALCULO"

        'Toma las variables del frmPrediccion y le da nombre a cada tipo de variable, los valores no se almacenan en ningun lado.
        P_EjeTra = txtPesEjeTra.Text
        P_EjeDel = txtPesEjeDel.Text
        Pt = txtPesTot.Text
        AltEng = txtAltEng.Text
        Batalla = txtBatalla.Text
        AutoT = (P_EjeDel * Batalla) / Pt

        NC1 = txtIndiceCono.Text
        KFt = txtFuerTracHor.Text

        Balon1 = txtBalon1.Text
        Radio1 = txtDiamLl1.Text
        RadioEjeNeu = txtRadRod1.Text

        RelMec = txtRelMeca.Text
        Modelo = ""


        'Llama al procedimiento  ==>>  Select_Neumatico_OtrosCampos
        vbmBaseDatos.Select_NeumaticoOtrosCampos("Tra", Me.cmbRefNeuTra.Text, RadioEst1, DiamLlanta1, PesoMax1, Pulgadas, Modelo, DiamSinCar)

        'Almacena la referencia de los neumaticos y sus diametrso.
        Balon2 = txtBalon2.Text
        Radio2 = txtDiamLl2.Text
        RadioEjeNeu2 = txtRadRod2.Text
        vbmBaseDatos.Select_NeumaticoOtrosCampos("Del", Me.cmbRefNeuDel.Text, RadioEst2, DiamLlanta2, PesoMax2, Pulgadas, Modelo, DiamSinCar)

        'Calculos
        RelAvance = RelMec * (RadioEjeNeu2 / RadioEjeNeu)

        DEL1 = (Radio1 / 2) - RadioEst1
        DEL2 = (Radio2 / 2) - RadioEst2

        If OnLine Then txtDeflexion_D1.Text = DEL1
        If OnLine Then txtDeflexion_D2.Text = DEL2

        CE_DEL1 = DEL1
        CE_DEL2 = DEL2

        DDM1 = DEL1 * ((P_EjeTra / 2) / PesoMax1)
        DDM2 = DEL2 * ((P_EjeDel / 2) / PesoMax2)

        CE_DELM1 = DDM1
        CE_DELM2 = DDM2

        HSec1 = (Radio1 - DiamLlanta1) / 2
        HSec2 = (Radio2 - DiamLlanta2) / 2

        'Despliegue de resultados
        If OnLine Then txtAltSecTo_h1.Text = HSec1
        If OnLine Then txtAltSecTo_h2.Text = HSec2

        Coef_M1 = NC1 * Balon1 * Radio1 * (2000 / (P_EjeTra * 9.81))
        Coef_M2 = NC1 * Balon2 * Radio2 * (2000 / (P_EjeDel * 9.81))

        CE_CN1 = Coef_M1
        CE_CN2 = Coef_M2

        MU = (Coef_M1 * Math.Sqrt(DDM1 / HSec1) * (1 / (1 + (Balon1 / (2 * Radio1)))))
        Delta2 = (Coef_M2 * Math.Sqrt(DDM2 / HSec2) * (1 / (1 + (Balon2 / (2 * Radio2)))))

        CE_MN1 = MU
        CE_MN2 = Delta2

        Coef_k1 = (0.289 / MU) + 0.049
        Coef_k2 = (0.289 / Delta2) + 0.049

        CE_K1 = Coef_k1
        CE_K2 = Coef_k2

        RK1 = P_EjeTra * Coef_k1 * (9.81 / 1000)
        RK2 = P_EjeDel * Coef_k2 * (9.81 / 1000)

        CE_RK1 = RK1
        CE_RK2 = RK2

        RK_tot = RK1 + RK2
        CE_RKV = RK_tot

        MK = RK_tot * RadioEjeNeu
        CE_MK = MK

        If OnLine = True Then
            Dim RVT, RVD As Double
            RVT = (((Pt * AutoT) - MK * (1000 / 9.81) - (KFt * AltEng)) / Batalla)
            RVD = Pt - RVT

            txtReacVer1.Text = RVD
            txtReacVer2.Text = RVT


            DDM1 = DEL1 * ((RVD / 2) / PesoMax1)
            DDM2 = DEL2 * ((RVT / 2) / PesoMax2)


            txtDefleMod_Dm1.Text = DDM1
            txtDefleMod_Dm2.Text = DDM2

            Coef_M1 = NC1 * Balon1 * Radio1 * (2000 / (RVD * 9.81))
            Coef_M2 = NC1 * Balon2 * Radio2 * (2000 / (RVT * 9.81))

            txtNumCar_CN1.Text = Coef_M1
            txtNumCar_CN2.Text = Coef_M2

            MU = (Coef_M1 * Math.Sqrt(DDM1 / HSec1) * (1 / (1 + (Balon1 / (2 * Radio1)))))
            Delta2 = (Coef_M2 * Math.Sqrt(DDM2 / HSec2) * (1 / (1 + (Balon2 / (2 * Radio2)))))

            txtCoefi_MN1.Text = MU
            txtCoefi_MN2.Text = Delta2

            Coef_k1 = (0.289 / MU) + 0.049
            Coef_k2 = (0.289 / Delta2) + 0.049

            txtCoefRod_k1.Text = Coef_k1
            txtCoefRod_k2.Text = Coef_k2

            RK1 = RVD * Coef_k1 * (9.81 / 1000)
            RK2 = RVT * Coef_k2 * (9.81 / 1000)

            txtRK1.Text = RK1
            txtRK2.Text = RK2

            RK_tot = RK1 + RK2
            txtRKV.Text = RK_tot

            FT = RK_tot + KFt * 9.81 / 1000
            txtFT.Text = FT

            Dim FuerTang As Double
            FuerTang = RK_tot * (1000 / 9.81) + KFt
            txtFuerTan2_Ft.Text = FuerTang

            ' Each axle gets its own Dw and rate constant, as in the single-axle case: the …1
            ' values come from MU and the …2 values from Delta2.
            MUn1 = 0.796 - (0.92 / MU)
            MUn2 = 0.796 - (0.92 / Delta2)

            RCoefMun_VectTract = (4.838 + (0.061 * MU)) / MUn1
            RCoefMut_VectTract = (4.838 + (0.061 * Delta2)) / MUn2

            ' MUt is the pull left after removing each axle's reaction times (Dw + k). At the
            ' root, the sum over both axles of R·(k + Dw(1 − e^(−F·s))) equals FuerTang.
            MUt = FuerTang - (RVD * MUn1) - (RVD * Coef_k1) - (RVT * MUn2) - (RVT * Coef_k2)

            sMensaje = "ERRDESLIZA"
            ' Newton starts from zero slip. On failure Raiz_MN returns 0, and both percentages are
            ' then derived from that 0.
            TMax = 0
            TMax = Raiz_MN(TMax, RVD, RVT, MUt, RelAvance, RCoefMun_VectTract, RCoefMut_VectTract, MUn1, MUn2)

            ' The front slip is s2 = (s1 + RelAvance − 1)/RelAvance, the same substitution Raiz_MN
            ' uses. With RelAvance = 1.02 and s1 = 0.10, s2 = 0.12/1.02 ≈ 0.118, which shows as
            ' 11.8% beside 10%.
            Delta = (TMax + (RelAvance - 1)) / RelAvance

            TMax = 100 * TMax
            Delta = 100 * Delta

            txtDelta.Text = TMax

            txtDelta2.Text = Delta
        End If
        Exit Sub
        'Describe un error que se genera en los procedimientos .
ERRORMEN:
        Call PresentarMensaje(sMensaje)
    End Sub

    ''' <summary>
    ''' This is Newton's iteration for the delta that zeroes the residual Fx, with D2F as its first
    ''' derivative. With positive reactions, coefficients and AD, Fx falls steadily toward C1 as
    ''' delta grows, so a positive root needs C1 &lt; 0 &lt; Fx(0).
    ''' </summary>
    Private Function Raiz_MN(ByVal delta As Double, ByVal R1y As Double, ByVal R2y As Double, ByVal C1 As Double, _
                                                   ByVal AD As Double, ByVal K_pri1 As Double, ByVal K_pri2 As Double, _
                                                                       ByVal Mun_max1 As Double, ByVal Mun_max2 As Double) As Double

        Dim X, Fx, D2F, eps As Double
        Dim contador As Integer

        'Define una subrutina para los errores generados en los proceddiemitnos 
        On Error GoTo ERRORMEN
        Dim sMensaje As String = "ERRCALCULO"

        'Hallar raices por el método de newton
        eps = 0.00001
        contador = 0

L1:
        Fx = C1 + R1y * Mun_max1 * Math.Exp(-K_pri1 * delta) + R2y * Mun_max2 * (Math.Exp(-K_pri2 * ((delta + AD - 1) / AD)))
        D2F = (-K_pri1 * R1y * Mun_max1 * Math.Exp(-K_pri1 * delta)) - (K_pri2 / AD * R2y * Mun_max2 * (Math.Exp(-K_pri2 * ((delta + AD - 1) / AD))))

        ' A zero slope would make the Newton step infinite, so the function reports NORAIZ and
        ' returns 0 instead.
        If D2F = 0 Then
            Call PresentarMensaje("NORAIZ")
            Return 0
        End If

        ' The step is taken before the residual test, so the returned delta is one update past the
        ' point whose |Fx| fell below eps.
        delta = delta - Fx / D2F

        If Math.Abs(Fx) < eps Then GoTo L0

        contador = contador + 1
        ' After 500 steps without convergence, the function reports NORAIZ and returns 0.
        If contador > 500 Then
            Call PresentarMensaje("NORAIZ")
            Return 0
        End If
        GoTo L1

L0:
        Return delta

        'Describe un error que se genera en los procedimientos .
ERRORMEN:
        ' The function then ends, returning Double's default of 0.
        Call PresentarMensaje(sMensaje)
    End Function

    ''' <summary>
    ''' Nothing changes until both combos have text. m_SelTraccion is read only after
    ''' TipoTeoria_SelTrac runs. "SIMPLE" shows txtMUt and txtMUn, which Calcular_MN_SIMPLE fills.
    ''' Any other value shows txtDelta2, which Calcular_MN_DOBLE fills, and hides the other outputs.
    ''' </summary>
    Private Sub Presentar_Campos()

        If cmbTeoriaPred.Text = "" Or cmbTraccPred.Text = "" Then
            Exit Sub
        End If

        Call TipoTeoria_SelTrac()
        If m_SelTraccion = "SIMPLE" Then
            lblDelta21.Visible = False
            txtDelta2.Visible = False
            lblUniDelta2.Visible = False
            lblMU.Visible = True
            litMut1.Visible = True
            litMun1.Visible = True
            litMut2.Visible = True
            litMun2.Visible = True
            txtMUt.Visible = True
            txtMUn.Visible = True
        Else
            lblDelta21.Visible = True
            txtDelta2.Visible = True
            lblUniDelta2.Visible = True
            lblMU.Visible = False
            litMut1.Visible = False
            litMun1.Visible = False
            litMut2.Visible = False
            litMun2.Visible = False
            txtMUt.Visible = False
            txtMUn.Visible = False
        End If
    End Sub

End Class
