Public Class FormGeometry

    Private Loading As Boolean = True

    Private Sub ButtonAcceptGeometry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcceptGeometry.Click
        ' The dialog closes as OK after TOTAL has recalculated the shared results.
        Me.DialogResult = DialogResult.OK
        TOTAL()
    End Sub

    ''' <summary>
    ''' Setting each Text fires its TextChanged handler, which passes over the box while Loading,
    ''' so values keep the decimals that the boxes do not show: B = 1.234 shows "1.23" and stays
    ''' 1.234.
    ''' </summary>
    Private Sub FormGeometry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxWidth.Text = Format(B, "0.00")
        TextBoxLength.Text = Format(L, "0.00")
        TextBoxFoundationDepth.Text = Format(d, "0.00")
        TextBoxFounationInclination.Text = Format(alpha, "0")
        Loading = False
    End Sub

    Private Sub TextBoxWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxWidth.TextChanged
        If Loading Then Exit Sub
        ' Text that is not a number (an empty box, a lone "." or "-") or a width over L keeps the
        ' previous B, but TOTAL still runs with it.
        If Not IsNumeric(TextBoxWidth.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        ElseIf CSng(TextBoxWidth.Text) > L Then
            MsgBox("Πρέπει το Β<=L!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            B = CSng(TextBoxWidth.Text)
        End If
        TOTAL()
    End Sub

    Private Sub TextBoxLength_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxLength.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxLength.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        ElseIf B > CSng(TextBoxLength.Text) Then
            MsgBox("Πρέπει το Β<=L!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            L = CSng(TextBoxLength.Text)
        End If
        TOTAL()
    End Sub

    Private Sub TextBoxFoundationDepth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFoundationDepth.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxFoundationDepth.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            d = CSng(TextBoxFoundationDepth.Text)
        End If
        TOTAL()
    End Sub

    Private Sub TextBoxFounationInclination_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFounationInclination.TextChanged
        If Loading Then Exit Sub
        If Not IsNumeric(TextBoxFounationInclination.Text) Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            alpha = CSng(TextBoxFounationInclination.Text)
        End If
        TOTAL()
    End Sub

End Class
