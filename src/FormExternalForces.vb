Public Class FormExternalForces


    ''' <summary>
    ''' When shown with ShowDialog, the form closes only after this handler returns, so TOTAL still
    ''' runs first.
    ''' </summary>
    Private Sub ButtonAcceptCharacteristics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcceptCharacteristics.Click
        DialogResult = DialogResult.OK
        Call TOTAL()
    End Sub

    ''' <summary>
    ''' Setting each Text fires that box's TextChanged handler, so loading writes the displayed
    ''' values back into the shared ones and runs TOTAL once per box. Forces and moments show no
    ''' decimals, so V = 12.6 shows "13" and becomes 13.
    ''' </summary>
    Private Sub FormExternalForces_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxVerticalForce.Text = Format(V, "0")
        TextBoxHorizontalForceX.Text = Format(Hx, "0")
        TextBoxHorizontalForceY.Text = Format(Hy, "0")
        TextBoxHorizontalMomentX.Text = Format(Mx, "0")
        ' My is qualified with Module1 because a bare My refers to the Visual Basic My namespace.
        TextBoxHorizontalMomentY.Text = Format(Module1.My, "0")
        TextBoxActPointX.Text = Format(xP, "0.00")
        TextBoxActPointY.Text = Format(yP, "0.00")
    End Sub

    Private Sub TextBoxVerticalForce_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVerticalForce.TextChanged
        ' A lone "." or an empty box cannot be converted by CSng, so the warning is shown, V keeps
        ' its last value, and TOTAL still runs.
        If (TextBoxVerticalForce.Text = ".") Or (TextBoxVerticalForce.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            V = CSng(TextBoxVerticalForce.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalForceX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalForceX.TextChanged
        If (TextBoxHorizontalForceX.Text = ".") Or (TextBoxHorizontalForceX.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Hx = CSng(TextBoxHorizontalForceX.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalForceY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalForceY.TextChanged
        If (TextBoxHorizontalForceY.Text = ".") Or (TextBoxHorizontalForceY.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Hy = CSng(TextBoxHorizontalForceY.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalMomentX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalMomentX.TextChanged
        If (TextBoxHorizontalMomentX.Text = ".") Or (TextBoxHorizontalMomentX.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Mx = CSng(TextBoxHorizontalMomentX.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalMomentY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalMomentY.TextChanged
        If (TextBoxHorizontalMomentY.Text = ".") Or (TextBoxHorizontalMomentY.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Module1.My = CSng(TextBoxHorizontalMomentY.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxActPointX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxActPointX.TextChanged
        If (TextBoxActPointX.Text = ".") Or (TextBoxActPointX.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            xP = CSng(TextBoxActPointX.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxActPointY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxActPointY.TextChanged
        If (TextBoxActPointY.Text = ".") Or (TextBoxActPointY.Text = "") Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            yP = CSng(TextBoxActPointY.Text)
        End If
        Call TOTAL()
    End Sub
End Class
