''' <summary>
''' Checks the main window's text report against hand-worked numbers. Each test changes a few inputs
''' from the defaults, opens the window and looks for exact formatted lines. The cases are the
''' default run, embedment depth, sliding in two directions and on an inclined base, settlement
''' stopped by rock, eccentric load, and ground water at several depths. The last two tests check
''' how the check boxes pick the report sections and the radio buttons pick the detail.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub MainWindowOpensWithTheReportOfTheDefaults()
        Defaults()
        Using main As Form1 = OpenMain()
            Dim report As String = main.textboxResults.Text
            Assert.Contains("SFbear = S_ult/S_mean = 3.15", report)
            ' With Hx = Hy = 0 the report prints 999.99 for the sliding factor.
            Assert.Contains("SFslide = min(SFslide_X, SFslide_Y) = 999.99", report)
            Assert.Contains("S_sett = 0.0115 m", report)
        End Using
    End Sub

    <Fact>
    Public Sub BearingCapacityAddsTheOverburdenOfTheDepth()
        Dim report As String = NormalReport(Sub() d = 1)
        ' Sq_ult = 20·1·Nq·sq = 20·18.40·1.333 = 490.7, beside Sc_ult 203.8 and Sg_ult 321.5.
        Assert.Contains("Sq_ult = ((gam_u_eff*d+Qsur)*Fact_S)*(Nq*sq*bq*gq_eff*iq) = 490.7 KPa", report)
        Assert.Contains("S_ult = Sc_ult+Sq_ult+Sg_ult = 1016.0 KPa", report)
        ' S_mean = 1000/(2·3) = 166.7 whatever d is.
        Assert.Contains("S_mean = V/(Beff*Leff) = 166.7 KPa", report)
        ' 1016.0 / 166.7 = 6.10.
        Assert.Contains("SFbear = S_ult/S_mean = 6.10", report)
    End Sub

    <Fact>
    Public Sub SlidingTakesTheSmallerDirection()
        ' Hstab = 1000·Tan30 + 5·6 = 607.4; along X 607.4/200 = 3.04, along Y 607.4/100 = 6.07.
        Dim report As String = NormalReport(Sub()
                                          Hx = 200
                                          Hy = 100
                                      End Sub)
        Assert.Contains("Hstab = 607.35 KN", report)
        ' 6.07 is the larger factor, so the minimum on the next line comes from X.
        Assert.Contains("SFslide_Y = abs(Hstab/Hinstab_Y) = 6.07", report)
        Assert.Contains("SFslide = min(SFslide_X, SFslide_Y) = 3.04", report)
    End Sub

    <Fact>
    Public Sub InclinedBaseTurnsTheVerticalLoadAgainstSliding()
        ' alpha = 10: Hstab = (984.8+34.7)·Tan30 + 30/Cos10 = 619.1, Hinstab_X = 196.96-173.65 = 23.31.
        Dim report As String = NormalReport(Sub()
                                          Hx = 200
                                          alpha = 10
                                      End Sub)
        Assert.Contains("Hstab = 619.09 KN", report)
        Assert.Contains("Hinstab_X = 23.31 KN", report)
        ' 619.09 / 23.31 = 26.56; with Hy = 0, X decides the minimum.
        Assert.Contains("SFslide = min(SFslide_X, SFslide_Y) = 26.56", report)
        ' The horizontal load lowers iq to (1-200/1052.0)^1.6 = 0.714, ig to (1-200/1052.0)^2.6 = 0.578
        ' and bq to (1-0.1745·Tan30)^2 = 0.809.
        Assert.Contains("iq = 0.714", report)
        Assert.Contains("ig = 0.578", report)
        Assert.Contains("bq = 0.809", report)
    End Sub

    <Fact>
    Public Sub SettlementSumsTenLayersDownToZcrOrTheRock()
        Defaults()
        H_rock = 2
        Using main As Form1 = OpenMain()
            ' Maximum detail is needed for the formula lines of Es, Zcr and Z_calc.
            main.RadioButtonOutputMaximum.Checked = True
            Dim report As String = main.textboxResults.Text
            ' Es = 1.2/Sqrt(6)·50000/0.91 = 26917; Zcr = (-5+Sqrt(481))/2 = 8.47 m.
            Assert.Contains("Es = 1.2*(1/Sqrt(B*L))*(E_mod*10^3)/(1-Pois^2) = 26917 KN/m3", report)
            Assert.Contains("Zcr = (-(B+L)+Sqrt((B+L)^2+4*((1/0.05)-1)*(B*L)))/2 = 8.47 m", report)
            ' Zcr = 8.47 exceeds H_rock = 2, so the depth summed stops at the rock instead of at
            ' Zcr.
            Assert.Contains("Z_calc = (if Zcr<=H_rock then Z_calc=Zcr else Z_calc=H_rock) = 2.00 m", report)
            ' Ten layers of 0.2 m: Σ 6/((2+z)(3+z))·166.7·0.2/26917 over z = 0.1 … 1.9.
            Assert.Contains("Συνολική καθίζηση θεμελίου : S_sett = 0.0068 m", report)
        End Using
    End Sub

    <Fact>
    Public Sub EccentricLoadTurnsTheEffectiveFooting()
        ' Mx = 1000 moves the load 1 m along L: Leff = 3-2 = 1 < Beff = 2, so the sides swap.
        Dim report As String = NormalReport(Sub() Mx = 1000)
        Assert.Contains("Ενεργό πλάτος θεμελίου : Beff = 1.00 m", report)
        Assert.Contains("Ενεργό μήκος θεμελίου : Leff = 2.00 m", report)
        Assert.Contains("Διεύθυνση Υπολογισμών κατά Y", report)
        ' S_mean = 1000/(1·2) = 500.0, so S_ult = 361.3 leaves a bearing factor of 361.3/500 =
        ' 0.72.
        Assert.Contains("S_mean = V/(Beff*Leff) = 500.0 KPa", report)
        Assert.Contains("S_ult = Sc_ult+Sq_ult+Sg_ult = 361.3 KPa", report)
    End Sub

    <Fact>
    Public Sub GroundWaterReducesTheUnitWeights()
        ' Above the base (d=1, Hw=0.5): gam_u_eff = (20·0.5+10·0.5)/1 = 15, gam_l_eff = 10.
        Dim report As String = NormalReport(Sub()
                                          d = 1
                                          Hw = 0.5
                                      End Sub)
        Assert.Contains("gam_u_eff = 15.0 KN/m3", report)
        Assert.Contains("gam_l_eff = 10.0 KN/m3", report)
        ' Below the base (d=1, Hw=2, Hcr=3.17): gam_l_eff = (20·1+10·2.17)/3.17 = 13.2.
        report = NormalReport(Sub()
                            d = 1
                            Hw = 2
                        End Sub)
        ' Water below the base leaves the soil above it at the dry 20.
        Assert.Contains("gam_u_eff = 20.0 KN/m3", report)
        Assert.Contains("gam_l_eff = 13.2 KN/m3", report)
        ' At the base of a footing deeper than Hcr (d=4, Hw=4) all of Hcr is submerged: 10.
        report = NormalReport(Sub()
                            d = 4
                            Hw = 4
                        End Sub)
        Assert.Contains("gam_l_eff = 10.0 KN/m3", report)
        ' Deeper than d+Hcr the water no longer counts.
        report = NormalReport(Sub()
                            d = 1
                            Hw = 4.2
                        End Sub)
        ' Hw = 4.2 is below d + Hcr = 1 + 3.17 = 4.17, so the lower soil keeps the dry 20.
        Assert.Contains("gam_l_eff = 20.0 KN/m3", report)
    End Sub

    <Fact>
    Public Sub CheckBoxesChooseTheReportSections()
        Defaults()
        Using main As Form1 = OpenMain()
            main.CheckBoxInputData.Checked = True
            Dim report As String = main.textboxResults.Text
            Assert.StartsWith("--------- ΔΕΔΟΜΕΝΑ ΓΕΩΜΕΤΡΙΑΣ ΘΕΜΕΛΙΟΥ", report)
            Assert.Contains("SFbear", report)
            Assert.Contains("SFslide", report)
            Assert.Contains("S_sett", report)
            ' With bearing and settlement off, the input data and sliding remain: the B line stays
            ' while SFbear and S_sett go.
            main.CheckBoxBearingCapacity.Checked = False
            main.CheckBoxSettelment.Checked = False
            report = main.textboxResults.Text
            Assert.Contains("B = 2.00 m", report)
            Assert.Contains("SFslide", report)
            Assert.DoesNotContain("SFbear", report)
            Assert.DoesNotContain("S_sett", report)
            ' Without input data the sliding section comes first, ahead of settlement.
            main.CheckBoxInputData.Checked = False
            main.CheckBoxSettelment.Checked = True
            report = main.textboxResults.Text
            Assert.StartsWith("--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΟΛΙΣΘΗΣΗΣ", report)
            Assert.Contains("S_sett", report)
            Assert.DoesNotContain("B = 2.00 m", report)
            main.CheckBoxSlidingCheck.Checked = False
            main.CheckBoxSettelment.Checked = False
            ' With these four boxes off the report is empty, with no section headers.
            Assert.Equal("", main.textboxResults.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RadioButtonsChooseTheDetail()
        Defaults()
        Using main As Form1 = OpenMain()
            ' The report the window opens with has no Nc line, like the minimum level at the end.
            Assert.DoesNotContain("Nc = ", main.textboxResults.Text)
            main.RadioButtonOutputNormal.Checked = True
            Assert.Contains("Nc = 30.14", main.textboxResults.Text)
            main.RadioButtonOutputMaximum.Checked = True
            ' Maximum prints each formula before its value; normal prints only the value.
            Assert.Contains("Nc = (Nq-1)/Tan(phi) = 30.14", main.textboxResults.Text)
            main.RadioButtonOutputMinimum.Checked = True
            Assert.DoesNotContain("Nc = ", main.textboxResults.Text)
            ' Minimum still prints the SFbear line, with the same 3.15 as at opening.
            Assert.Contains("SFbear = S_ult/S_mean = 3.15", main.textboxResults.Text)
        End Using
    End Sub

End Class
