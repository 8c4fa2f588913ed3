Public Class FormGeometry

    Private Sub ButtonAcceptGeometry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcceptGeometry.Click
        ' The dialog closes as OK after TOTAL has recalculated the shared results.
        Me.DialogResult = DialogResult.OK
        TOTAL()
    End Sub

    ''' <summary>
    ''' Setting each Text fires its TextChanged handler, so values are parsed back as rounded: B =
    ''' 1.234 returns as 1.23, alpha = 12.6 as 13.
    ''' </summary>
    Private Sub FormGeometry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxWidth.Text = Format(B, "0.00")
        TextBoxLength.Text = Format(L, "0.00")
        TextBoxFoundationDepth.Text = Format(d, "0.00")
        TextBoxFounationInclination.Text = Format(alpha, "0")
    End Sub

    Private Sub TextBoxWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxWidth.TextChanged
        ' An empty box or a lone "." keeps the previous B, but TOTAL still runs with it.
        If TextBoxWidth.Text = "." Or TextBoxWidth.Text = "" Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            B = CSng(TextBoxWidth.Text)
        End If
        ' B already holds the typed width here, so the warning leaves it in place.
        If B > L Then
            MsgBox("Πρέπει το Β<=L!", MsgBoxStyle.OkOnly, "Προσοχή")
        ElseIf TextBoxWidth.Text <> "." And TextBoxWidth.Text <> "" Then
            B = CSng(TextBoxWidth.Text)
        End If
        TOTAL()
    End Sub

    Private Sub TextBoxLength_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxLength.TextChanged
        If TextBoxLength.Text = "." Or TextBoxLength.Text = "" Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            L = CSng(TextBoxLength.Text)
        End If
        If B > L Then
            MsgBox("Πρέπει το Β<=L!", MsgBoxStyle.OkOnly, "Προσοχή")
        ElseIf TextBoxLength.Text <> "." And TextBoxLength.Text <> "" Then
            L = CSng(TextBoxLength.Text)
        End If
        TOTAL()
    End Sub

    Private Sub TextBoxFoundationDepth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFoundationDepth.TextChanged
        If TextBoxFoundationDepth.Text = "." Or TextBoxFoundationDepth.Text = "" Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            d = CSng(TextBoxFoundationDepth.Text)
        End If
        TOTAL()
    End Sub

    Private Sub TextBoxFounationInclination_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFounationInclination.TextChanged
        If TextBoxFounationInclination.Text = "." Or TextBoxFounationInclination.Text = "" Then
            MsgBox("Δώσε έναν αριθμό!", MsgBoxStyle.OkOnly, "Προσοχή")
        Else
            alpha = CSng(TextBoxFounationInclination.Text)
        End If
        TOTAL()
    End Sub

End Class
