''' <summary>
''' Works three input dialogs from the main window as a user would, by typing into boxes and
''' pressing the accept button. Afterwards it checks the shared variables and lines of the main
''' window's report. Each test restores the defaults, opens the main form and runs the dialog
''' through WhileShown. It first enters "-" with TypeAnsweringWarnings and expects exactly one
''' warning. A value set beforehand with more precision than its box shows checks that opening the
''' dialog does not round it.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub SoilDialogSendsTypedValuesToTheReport()
        Defaults()
        ' The box shows "50", and opening the dialog keeps 50.4.
        E_mod = 50.4
        Using main As Form1 = OpenMain()
            ' Normal output is chosen so the intermediate factors asserted below are printed; the
            ' report the window opens with has no Nc line.
            main.RadioButtonOutputNormal.Checked = True
            Dim loaded As String = Nothing
            Dim minusWarnings As Integer
            WhileShown(Of FormSoilCharacteristics)(main.ButtonSoilCharacteristics,
                Sub(dialog)
                    ' Read while the dialog is open: Pois = 0.3 is shown with two decimals by its
                    ' Load format.
                    loaded = dialog.TextBoxPoissonRatio.Text
                    ' Setting Text to "-" raises one TextChanged, which fails IsNumeric and brings
                    ' up one warning; coh stays 5 until the next line sets it to 10.
                    minusWarnings = TypeAnsweringWarnings(dialog.TextBoxCohesion, "-")
                    dialog.TextBoxFrictionAngle.Text = "35"
                    dialog.TextBoxCohesion.Text = "10"
                    dialog.TextBoxWaterDepth.Text = "1"
                    ' This sets DialogResult, which ends the modal dialog, so WhileShown returns
                    ' and the asserts run.
                    dialog.ButtonAcceptCharacteristics.PerformClick()
                End Sub)
            main.Refresh()
            Assert.Equal("0.30", loaded)
            Assert.Equal(1, minusWarnings)
            ' E_mod's box was never edited, and Load did not write the rounded "50" back.
            Assert.Equal(50.4F, E_mod)
            Assert.Equal(35, phi)
            Assert.Equal(10, coh)
            Assert.Equal(1, Hw)
            Dim report As String = main.textboxResults.Text
            ' phi = 35: Nq = Exp(π·0.700)·Tan²62.5 = 33.30, Hcr = 3.81 m; water 1 m below the base of
            ' d = 0 gives gam_l_eff = (20·1+10·2.81)/3.81 = 12.6.
            Assert.Contains("Nq = 33.30", report)
            Assert.Contains("gam_l_eff = 12.6 KN/m3", report)
            ' Sc_ult = 10·46.12·1.394 = 643.1, Sg_ult = 0.5·2·12.6·45.23·0.8 = 456.8.
            Assert.Contains("S_ult = Sc_ult+Sq_ult+Sg_ult = 1099.9 KPa", report)
        End Using
    End Sub

    <Fact>
    Public Sub GeometryDialogSendsTypedValuesToTheReport()
        Defaults()
        Using main As Form1 = OpenMain()
            main.RadioButtonOutputNormal.Checked = True
            Dim overWarnings, underWarnings, minusWarnings As Integer
            Dim keptB, keptL As Single
            WhileShown(Of FormGeometry)(main.ButtonGeometry,
                Sub(dialog)
                    ' B = 4 over L = 3, and then L = 1 under B = 2.5, are each warned of and not kept.
                    overWarnings = TypeAnsweringWarnings(dialog.TextBoxWidth, "4")
                    ' Read while the dialog is still open: B is still the default 2, so the
                    ' rejected 4 was never stored.
                    keptB = B
                    ' Accepted because 2.5 does not exceed L = 3; the L = 1 typed next is then
                    ' below this new B.
                    dialog.TextBoxWidth.Text = "2.5"
                    underWarnings = TypeAnsweringWarnings(dialog.TextBoxLength, "1")
                    keptL = L
                    minusWarnings = TypeAnsweringWarnings(dialog.TextBoxFoundationDepth, "-")
                    dialog.TextBoxFoundationDepth.Text = "1"
                    dialog.ButtonAcceptGeometry.PerformClick()
                End Sub)
            main.Refresh()
            Assert.Equal({1, 1, 1}, {overWarnings, underWarnings, minusWarnings})
            Assert.Equal(2.0F, keptB)
            Assert.Equal(3.0F, keptL)
            Assert.Equal(2.5, B)
            Assert.Equal(1, d)
            Dim report As String = main.textboxResults.Text
            ' 2.5 × 3 m: S_mean = 1000/7.5 = 133.3; S_ult = 217.1+521.4+376.7 = 1115.2.
            Assert.Contains("S_mean = V/(Beff*Leff) = 133.3 KPa", report)
            ' Sq_ult 521.4 is there because d = 1 now adds overburden; 217.1 + 521.4 + 376.7 =
            ' 1115.2.
            Assert.Contains("S_ult = Sc_ult+Sq_ult+Sg_ult = 1115.2 KPa", report)
            ' 1115.2 / 133.3 = 8.36.
            Assert.Contains("SFbear = S_ult/S_mean = 8.36", report)
        End Using
    End Sub

    <Fact>
    Public Sub ExternalForcesDialogSendsTypedValuesToTheReport()
        Defaults()
        ' The box shows "0", and opening the dialog keeps 0.4.
        Hy = 0.4
        ' No detail level is chosen here; the lines asserted below are in the report the window
        ' opens with.
        Using main As Form1 = OpenMain()
            Dim minusWarnings As Integer
            WhileShown(Of FormExternalForces)(main.ButtonExternalForces,
                Sub(dialog)
                    minusWarnings = TypeAnsweringWarnings(dialog.TextBoxVerticalForce, "-")
                    dialog.TextBoxVerticalForce.Text = "1500"
                    ' Against Hy = 0.4 the Y factor is 896.0 / 0.4 = 2240, so the X factor 4.48 is
                    ' the minimum.
                    dialog.TextBoxHorizontalForceX.Text = "200"
                    dialog.ButtonAcceptExternalForces.PerformClick()
                End Sub)
            main.Refresh()
            Assert.Equal(1, minusWarnings)
            Assert.Equal(0.4F, Hy)
            Assert.Equal(1500, V)
            Assert.Equal(200, Hx)
            Dim report As String = main.textboxResults.Text
            ' S_mean = 1500/6 = 250; Hstab = 1500·Tan30+30 = 896.0, so SFslide = 896.0/200 = 4.48.
            ' S_ult = Sc_ult 161.1 + Sg_ult 0.5·2·20·20.09·0.8·0.6986 = 224.6, so SFbear = 385.7/250.
            Assert.Contains("S_mean = V/(Beff*Leff) = 250.0 KPa", report)
            Assert.Contains("SFbear = S_ult/S_mean = 1.54", report)
            Assert.Contains("SFslide = min(SFslide_X, SFslide_Y) = 4.48", report)
        End Using
    End Sub

End Class
