''' <summary>
''' Checks that print preview of the longest report, with input data and maximum detail, is split
''' over several pages.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintPreviewSplitsTheLongReportIntoPages()
        Defaults()
        Using main As Form1 = OpenMain()
            main.CheckBoxInputData.Checked = True
            main.RadioButtonOutputMaximum.Checked = True
            Dim morePages As New List(Of Boolean)
            ' Records HasMorePages for each page printed: True on the first and False on the last
            ' shows a split that ends.
            AddHandler main.PrintDocument1.PrintPage, Sub(sender, e) morePages.Add(e.HasMorePages)
            ' The preview is modal: it is closed once its pages are made.
            AddHandler main.PrintDocument1.EndPrint, Sub(sender, e) main.BeginInvoke(New MethodInvoker(AddressOf main.PrintPreviewDialog1.Close))
            main.btnPrintPriview.PerformClick()
            Assert.True(morePages.Count > 1)
            Assert.True(morePages.First())
            Assert.False(morePages.Last())
        End Using
    End Sub

End Class
