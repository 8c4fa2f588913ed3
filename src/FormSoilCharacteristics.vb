''' <summary>
''' Lets the user edit soil, slope, surface-load, rock and ground-water inputs held in shared
''' variables. Load writes each variable into its box with a fixed number format. Each box's
''' TextChanged handler then parses the text back into the same variable and calls TOTAL. The
''' Loading flag keeps these two phases apart. Text that is not numeric brings up a warning and
''' leaves the variable at its last accepted value, but TOTAL still runs.
''' </summary>
Public Class FormSoilCharacteristics

    ''' <summary>
    ''' Stays True until Load has filled every box, so the TextChanged events raised by those
    ''' assignments are ignored. Nothing sets it back to True, so every later edit is handled.
    ''' </summary>
    Private Loading As Boolean = True

    ''' <summary>
    ''' Values reach the shared variables as they are typed, not here, so they stay changed however
    ''' the dialog ends.
    ''' </summary>
    Private Sub ButtonAcceptCharacteristics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcceptCharacteristics.Click
        ' On a modal dialog this ends the dialog only after the handler returns, so TOTAL below
        ' still runs while it is open.
        DialogResult = DialogResult.OK
        Call TOTAL()
    End Sub

    Private Sub FormSoilCharacteristics_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each assignment raises TextChanged, and the handlers return at once because Loading is
        ' still True.
        TextBoxFrictionAngle.Text = Format(phi, "0")
        TextBoxCohesion.Text = Format(coh, "0")
        TextBoxUnitWeightUpper.Text = Format(gam_u, "0.0")
        TextBoxUnitWeightLower.Text = Format(gam_l, "0.0")
        ' Format rounds for display only: E_mod = 50.4 shows as "50". Because the handler is
        ' skipped, 50 is not written back and E_mod stays 50.4.
        TextBoxElasticityModulus.Text = Format(E_mod, "0")
        TextBoxPoissonRatio.Text = Format(Pois, "0.00")
        TextBoxGroundInclination.Text = Format(beta, "0")
        TextBoxSlopeDistance.Text = Format(S, "0.00")
        TextBoxSurfaceLoad.Text = Format(Qsur, "0")
        TextBoxRockDepth.Text = Format(H_rock, "0.00")
        TextBoxWaterDepth.Text = Format(Hw, "0.00")
        ' Cleared only after the last box is filled; clearing it earlier would parse rounded text
        ' back and call TOTAL during Load.
        Loading = False
    End Sub

    Private Sub TextBoxFrictionAngle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFrictionAngle.TextChanged
        If Loading Then Exit Sub
        ' A partial entry such as "-" or an emptied box fails IsNumeric, so each such change
        ' brings up one modal warning; the tests find it by its title.
        If Not IsNumeric(TextBoxFrictionAngle.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            phi = CSng(TextBoxFrictionAngle.Text)
        End If
        ' Runs on both branches, so after a warning TOTAL sees the previous phi.
        Call TOTAL()
    End Sub

    Private Sub TextBoxCohesion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCohesion.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxCohesion.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            coh = CSng(TextBoxCohesion.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxUnitWeightUpper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUnitWeightUpper.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxUnitWeightUpper.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            gam_u = CSng(TextBoxUnitWeightUpper.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxUnitWeightLower_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUnitWeightLower.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxUnitWeightLower.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            gam_l = CSng(TextBoxUnitWeightLower.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxElasticityModulus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxElasticityModulus.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxElasticityModulus.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            E_mod = CSng(TextBoxElasticityModulus.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxPoissonRatio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPoissonRatio.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxPoissonRatio.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Pois = CSng(TextBoxPoissonRatio.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxGroundInclination_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGroundInclination.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxGroundInclination.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            beta = CSng(TextBoxGroundInclination.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxSlopeDistance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSlopeDistance.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxSlopeDistance.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            S = CSng(TextBoxSlopeDistance.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxSurfaceLoad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSurfaceLoad.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxSurfaceLoad.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Qsur = CSng(TextBoxSurfaceLoad.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxRockDepth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxRockDepth.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxRockDepth.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            H_rock = CSng(TextBoxRockDepth.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxWaterDepth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxWaterDepth.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxWaterDepth.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            ' The last of the handlers built the same way; each writes only its own variable.
            Hw = CSng(TextBoxWaterDepth.Text)
        End If
        Call TOTAL()
    End Sub
End Class
