''' <summary>
''' Edits the external loads: a vertical force, two horizontal forces, two moments and the point
''' where the load acts. The values live in variables outside the form (V, Hx, Hy, Mx, Module1.My,
''' xP, yP). Load copies them into the text boxes. After that, every edit parses its box, writes the
''' value back and calls TOTAL. The Loading flag keeps that first copy from re-entering the edit
''' handlers.
''' </summary>
Public Class FormExternalForces

    ''' <summary>
    ''' Stays True until Load has filled every box, so the TextChanged events raised by that filling
    ''' change no values, show no warning and do not call TOTAL.
    ''' </summary>
    Private Loading As Boolean = True

    Private Sub ButtonAcceptExternalForces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcceptExternalForces.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it once this handler
        ' returns, and TOTAL is called one last time first.
        DialogResult = DialogResult.OK
        Call TOTAL()
    End Sub

    ''' <summary>
    ''' Setting each Text fires that box's TextChanged handler, which passes over the box while
    ''' Loading, so the shared values keep the decimals that the boxes do not show: V = 12.6 shows
    ''' "13" and stays 12.6.
    ''' </summary>
    Private Sub FormExternalForces_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxVerticalForce.Text = Format(V, "0")
        TextBoxHorizontalForceX.Text = Format(Hx, "0")
        TextBoxHorizontalForceY.Text = Format(Hy, "0")
        TextBoxHorizontalMomentX.Text = Format(Mx, "0")
        ' The variable is qualified because an unqualified My would refer to Visual Basic's My
        ' namespace.
        TextBoxHorizontalMomentY.Text = Format(Module1.My, "0")
        ' The action point uses two decimals, so 0.35 shows as "0.35" instead of rounding to "0".
        TextBoxActPointX.Text = Format(xP, "0.00")
        TextBoxActPointY.Text = Format(yP, "0.00")
        ' Cleared only after the last box is set, so every later TextChanged comes from the user.
        Loading = False
    End Sub

    Private Sub TextBoxVerticalForce_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVerticalForce.TextChanged
        If Loading Then Exit Sub
        ' Text that is not a number, such as an empty box or a lone "." or "-", cannot be converted
        ' by CSng, so the warning is shown, V keeps its last value, and TOTAL still runs.
        If Not IsNumeric(TextBoxVerticalForce.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            ' This runs on every keystroke. Typing "125" stores 1, then 12, then 125, and calls
            ' TOTAL three times.
            V = CSng(TextBoxVerticalForce.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalForceX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalForceX.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxHorizontalForceX.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Hx = CSng(TextBoxHorizontalForceX.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalForceY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalForceY.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxHorizontalForceY.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Hy = CSng(TextBoxHorizontalForceY.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalMomentX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalMomentX.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxHorizontalMomentX.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            Mx = CSng(TextBoxHorizontalMomentX.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxHorizontalMomentY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHorizontalMomentY.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxHorizontalMomentY.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            ' Qualified with Module1 for the same reason as in Load.
            Module1.My = CSng(TextBoxHorizontalMomentY.Text)
        End If
        Call TOTAL()
    End Sub

    Private Sub TextBoxActPointX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxActPointX.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxActPointX.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            xP = CSng(TextBoxActPointX.Text)
        End If
        Call TOTAL()
    End Sub

    ''' <summary>
    ''' Same per-keystroke pattern as the other boxes, here for the Y coordinate of the action
    ''' point.
    ''' </summary>
    Private Sub TextBoxActPointY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxActPointY.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxActPointY.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            yP = CSng(TextBoxActPointY.Text)
        End If
        Call TOTAL()
    End Sub
End Class
