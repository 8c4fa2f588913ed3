' A main window that shows a text report and lets the user print it. Several events trigger a
' refresh: loading, activation, painting, the output-detail radio buttons and the section check
' boxes. Each refresh calls TOTAL() and then copies ResultText into textboxResults. The check
' boxes first encode their state into ChecksIndex, and the radio buttons set OutputIndex, before
' TOTAL() runs. Printing and preview both copy the text box into StringToPrint, which the
' PrintPage handler consumes page by page; they also share one PageSettings object with the page
' setup dialog.
Imports System.Drawing.Printing

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ' One font for the report, set again on each reload of the report.
    Private ResultFont As New Font("Microsoft Sans Serif", 9, FontStyle.Bold)

    ''' <summary>
    ''' The first fill of the report. ResultText is read only after TOTAL() returns, so the box
    ''' shows whatever TOTAL() leaves in it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub


    ''' <summary>
    ''' Recomputes the report when the form regains focus, so values entered in the modal input
    ''' dialogs show in the results. A closing dialog gives the focus back to the button that
    ''' opened it, which activates the form without firing the form's own GotFocus.
    ''' </summary>
    Private Sub Form1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus, MyBase.Activated
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub


    ''' <summary>
    ''' This runs on every repaint of the form, so the report is rebuilt and the text box reassigned
    ''' each time the form is drawn.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    ''' <summary>
    ''' This one object is handed to PageSetupDialog1, which edits it in place. Both the print and
    ''' preview paths copy it into DefaultPageSettings, so the user's page setup choices apply to
    ''' both.
    ''' </summary>
    Private PrintPageSettings As New Printing.PageSettings
    ''' <summary>
    ''' This holds the text not yet printed. PrintPage shortens it page by page and restores it to
    ''' the full report after the last page.
    ''' </summary>
    Private StringToPrint As String
    Private PrintFont As New Font("Arial", 10)

    ''' <summary>
    ''' Any exception from the dialog or the print run is shown as its message, and the click ends
    ''' there.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            ' This reloads the full report so the print starts from the beginning, even if an
            ' earlier run was cut short.
            StringToPrint = textboxResults.Text
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' A preview leaves its own controller on the document, so the printer's is put back
                ' here, the one a PrintDocument has by default.
                PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController)
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim LinesFilled, CharsFilled As Integer
        Dim PrintRect As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' The layout box is one font line shorter than the margin area, so the measured text
        ' always leaves a line of room inside PrintRect.
        Dim sz As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - PrintFont.GetHeight(e.Graphics))
        Dim sf As New StringFormat

        ' With word trimming, the measurement stops at a word boundary, so a page break does not
        ' split a word.
        sf.Trimming = StringTrimming.Word

        e.Graphics.MeasureString(StringToPrint, PrintFont, sz, sf, CharsFilled, LinesFilled)
        ' CharsFilled is how many characters fit on this page. For a 5000 character report where
        ' 3200 fit, this page prints 3200 and the next page prints the remaining 1800.
        e.Graphics.DrawString(StringToPrint.Substring(0, CharsFilled), PrintFont, Brushes.Black, PrintRect, sf)

        ' For an empty report, CharsFilled is 0 and the length is 0. The test fails, so exactly
        ' one blank page is printed.
        If CharsFilled < StringToPrint.Length Then
            StringToPrint = StringToPrint.Substring(CharsFilled)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' The full text is restored so that a second run on the same document starts from the
            ' top again. An example is printing from the preview window, which does not pass
            ' through the button handlers.
            StringToPrint = textboxResults.Text
        End If
    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
        Try
            ' The dialog edits PrintPageSettings directly, so no result needs to be read back
            ' after ShowDialog.
            PageSetupDialog1.PageSettings = PrintPageSettings
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrintPriview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPriview.Click
        Try
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            ' As in btnPrint_Click, the full report is reloaded so the preview starts at its first
            ' page.
            StringToPrint = textboxResults.Text
            PrintPreviewDialog1.Document = PrintDocument1
            ' A plain controller, which the preview replaces with its own, so an earlier print's
            ' controller does not send the preview's pages to the printer.
            PrintDocument1.PrintController = New StandardPrintController
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so no form Closing or Closed events run.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' Each of the three radio buttons stores its own code (1, 2 or 3) in OutputIndex before the
    ''' report is rebuilt.
    ''' </summary>
    Private Sub RadioButtonOutputMinimum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOutputMinimum.CheckedChanged
        OutputIndex = 1 'Συνοπτικά
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    Private Sub RadioButtonOutputNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOutputNormal.CheckedChanged
        OutputIndex = 2 'Κανονικά
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    Private Sub RadioButtonOutputMaximum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOutputMaximum.CheckedChanged
        OutputIndex = 3 'Αναλυτικά
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    ''' <summary>
    ''' This encodes the four check boxes into one ChecksIndex code. The sixteen tests are mutually
    ''' exclusive and cover all sixteen combinations, so exactly one assignment runs on each call.
    ''' For example, with only InputData and Settelment checked, the matching test gives 3. With
    ''' only BearingCapacity, SlidingCheck and Settelment checked, it gives 224.
    ''' </summary>
    Private Sub SelectionOfOutput()
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 0
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 101
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 1
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 2
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 3
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 12
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 13
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 23
        End If
        If CheckBoxInputData.Checked = True And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 123
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 102
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 103
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 104
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = False Then
            ChecksIndex = 113
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = False And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 114
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = False And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 124
        End If
        If CheckBoxInputData.Checked = False And CheckBoxBearingCapacity.Checked = True And CheckBoxSlidingCheck.Checked = True And CheckBoxSettelment.Checked = True Then
            ChecksIndex = 224
        End If
    End Sub

    ''' <summary>
    ''' The same order holds in all four check box handlers: SelectionOfOutput() runs before
    ''' TOTAL(), so TOTAL() sees a ChecksIndex that matches the current boxes.
    ''' </summary>
    Private Sub CheckBoxInputData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxInputData.CheckedChanged
        SelectionOfOutput()
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    Private Sub CheckBoxBearingCapacity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBearingCapacity.CheckedChanged
        SelectionOfOutput()
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    Private Sub CheckBoxSlidingCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSlidingCheck.CheckedChanged
        SelectionOfOutput()
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    Private Sub CheckBoxSettelment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSettelment.CheckedChanged
        SelectionOfOutput()
        TOTAL()
        textboxResults.Font = ResultFont
        textboxResults.Text = ResultText
    End Sub

    Private Sub ButtonGeometry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGeometry.Click
        Dim FormGeometry As New FormGeometry
        ' Modal. Nothing is read back from the dialog here, and the report is refreshed by the
        ' Activated and Paint handlers.
        FormGeometry.ShowDialog()
    End Sub

    ''' <summary>
    ''' Like the geometry button, this opens a modal dialog and reads nothing back. The report picks
    ''' up any changes on the next activation or repaint.
    ''' </summary>
    Private Sub ButtonSoilCharacteristics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSoilCharacteristics.Click
        Dim FormSoilCharacteristics As New FormSoilCharacteristics
        FormSoilCharacteristics.ShowDialog()
    End Sub

    ''' <summary>
    ''' This follows the same modal pattern for the external forces input. It runs no refresh of its
    ''' own.
    ''' </summary>
    Private Sub ButtonExternalForces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExternalForces.Click
        Dim FormExternalForces As New FormExternalForces
        FormExternalForces.ShowDialog()
    End Sub

End Class
