Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Overriden Dispose method is used to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents textboxResults As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents btnPageSetup As System.Windows.Forms.Button
    Friend WithEvents btnPrintPriview As System.Windows.Forms.Button
    Friend WithEvents GroupBoxChecks As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOutputExtent As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBearingCapacity As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSlidingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSettelment As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonOutputMinimum As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOutputMaximum As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOutputNormal As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxInputData As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonGeometry As System.Windows.Forms.Button
    Friend WithEvents ButtonSoilCharacteristics As System.Windows.Forms.Button
    Friend WithEvents ButtonExternalForces As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.textboxResults = New System.Windows.Forms.TextBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.btnExit = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.btnPageSetup = New System.Windows.Forms.Button
        Me.btnPrintPriview = New System.Windows.Forms.Button
        Me.GroupBoxChecks = New System.Windows.Forms.GroupBox
        Me.CheckBoxInputData = New System.Windows.Forms.CheckBox
        Me.CheckBoxSettelment = New System.Windows.Forms.CheckBox
        Me.CheckBoxSlidingCheck = New System.Windows.Forms.CheckBox
        Me.CheckBoxBearingCapacity = New System.Windows.Forms.CheckBox
        Me.GroupBoxOutputExtent = New System.Windows.Forms.GroupBox
        Me.RadioButtonOutputNormal = New System.Windows.Forms.RadioButton
        Me.RadioButtonOutputMaximum = New System.Windows.Forms.RadioButton
        Me.RadioButtonOutputMinimum = New System.Windows.Forms.RadioButton
        Me.ButtonGeometry = New System.Windows.Forms.Button
        Me.ButtonSoilCharacteristics = New System.Windows.Forms.Button
        Me.ButtonExternalForces = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBoxChecks.SuspendLayout()
        Me.GroupBoxOutputExtent.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'textboxResults
        '
        Me.textboxResults.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.textboxResults.Location = New System.Drawing.Point(216, 152)
        Me.textboxResults.Multiline = True
        Me.textboxResults.Name = "textboxResults"
        Me.textboxResults.ReadOnly = True
        Me.textboxResults.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textboxResults.Size = New System.Drawing.Size(600, 296)
        Me.textboxResults.TabIndex = 99
        Me.textboxResults.TabStop = False
        Me.textboxResults.Text = ""
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(288, 472)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 32)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "&Print"
        '
        'PrintDocument1
        '
        '
        'btnExit
        '
        Me.btnExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.btnExit.Location = New System.Drawing.Point(728, 472)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 32)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "&Exit"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Location = New System.Drawing.Point(401, 17)
        Me.PrintPreviewDialog1.MinimumSize = New System.Drawing.Size(375, 250)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.Visible = False
        '
        'btnPageSetup
        '
        Me.btnPageSetup.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPageSetup.Location = New System.Drawing.Point(392, 472)
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.Size = New System.Drawing.Size(72, 32)
        Me.btnPageSetup.TabIndex = 6
        Me.btnPageSetup.Text = "Page Setup"
        '
        'btnPrintPriview
        '
        Me.btnPrintPriview.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPrintPriview.Location = New System.Drawing.Point(496, 472)
        Me.btnPrintPriview.Name = "btnPrintPriview"
        Me.btnPrintPriview.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintPriview.TabIndex = 7
        Me.btnPrintPriview.Text = "Print Priview"
        '
        'GroupBoxChecks
        '
        Me.GroupBoxChecks.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxChecks.Controls.Add(Me.CheckBoxInputData)
        Me.GroupBoxChecks.Controls.Add(Me.CheckBoxSettelment)
        Me.GroupBoxChecks.Controls.Add(Me.CheckBoxSlidingCheck)
        Me.GroupBoxChecks.Controls.Add(Me.CheckBoxBearingCapacity)
        Me.GroupBoxChecks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBoxChecks.ForeColor = System.Drawing.Color.Blue
        Me.GroupBoxChecks.Location = New System.Drawing.Point(216, 16)
        Me.GroupBoxChecks.Name = "GroupBoxChecks"
        Me.GroupBoxChecks.Size = New System.Drawing.Size(216, 120)
        Me.GroupBoxChecks.TabIndex = 3
        Me.GroupBoxChecks.TabStop = False
        Me.GroupBoxChecks.Text = "Επιλογές Ελέγχων"
        '
        'CheckBoxInputData
        '
        Me.CheckBoxInputData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckBoxInputData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxInputData.Location = New System.Drawing.Point(16, 16)
        Me.CheckBoxInputData.Name = "CheckBoxInputData"
        Me.CheckBoxInputData.Size = New System.Drawing.Size(184, 24)
        Me.CheckBoxInputData.TabIndex = 0
        Me.CheckBoxInputData.Text = "Δεδομένα Υπολογισμών"
        '
        'CheckBoxSettelment
        '
        Me.CheckBoxSettelment.Checked = True
        Me.CheckBoxSettelment.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSettelment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckBoxSettelment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxSettelment.Location = New System.Drawing.Point(16, 88)
        Me.CheckBoxSettelment.Name = "CheckBoxSettelment"
        Me.CheckBoxSettelment.Size = New System.Drawing.Size(184, 24)
        Me.CheckBoxSettelment.TabIndex = 3
        Me.CheckBoxSettelment.Text = "Καθιζήσεις Θεμελίου"
        '
        'CheckBoxSlidingCheck
        '
        Me.CheckBoxSlidingCheck.Checked = True
        Me.CheckBoxSlidingCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSlidingCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckBoxSlidingCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxSlidingCheck.Location = New System.Drawing.Point(16, 64)
        Me.CheckBoxSlidingCheck.Name = "CheckBoxSlidingCheck"
        Me.CheckBoxSlidingCheck.Size = New System.Drawing.Size(184, 24)
        Me.CheckBoxSlidingCheck.TabIndex = 2
        Me.CheckBoxSlidingCheck.Text = "Έλεγχος Ολίσθησης Θεμελίου"
        '
        'CheckBoxBearingCapacity
        '
        Me.CheckBoxBearingCapacity.Checked = True
        Me.CheckBoxBearingCapacity.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBearingCapacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckBoxBearingCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxBearingCapacity.Location = New System.Drawing.Point(16, 40)
        Me.CheckBoxBearingCapacity.Name = "CheckBoxBearingCapacity"
        Me.CheckBoxBearingCapacity.Size = New System.Drawing.Size(184, 24)
        Me.CheckBoxBearingCapacity.TabIndex = 1
        Me.CheckBoxBearingCapacity.Text = "Φέρουσα Ικανότητα Θεμελίου"
        '
        'GroupBoxOutputExtent
        '
        Me.GroupBoxOutputExtent.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxOutputExtent.Controls.Add(Me.RadioButtonOutputNormal)
        Me.GroupBoxOutputExtent.Controls.Add(Me.RadioButtonOutputMaximum)
        Me.GroupBoxOutputExtent.Controls.Add(Me.RadioButtonOutputMinimum)
        Me.GroupBoxOutputExtent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBoxOutputExtent.ForeColor = System.Drawing.Color.Blue
        Me.GroupBoxOutputExtent.Location = New System.Drawing.Point(448, 16)
        Me.GroupBoxOutputExtent.Name = "GroupBoxOutputExtent"
        Me.GroupBoxOutputExtent.Size = New System.Drawing.Size(168, 120)
        Me.GroupBoxOutputExtent.TabIndex = 4
        Me.GroupBoxOutputExtent.TabStop = False
        Me.GroupBoxOutputExtent.Text = "Έκταση Αποτελεσμάτων"
        '
        'RadioButtonOutputNormal
        '
        Me.RadioButtonOutputNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioButtonOutputNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonOutputNormal.Location = New System.Drawing.Point(32, 56)
        Me.RadioButtonOutputNormal.Name = "RadioButtonOutputNormal"
        Me.RadioButtonOutputNormal.Size = New System.Drawing.Size(96, 24)
        Me.RadioButtonOutputNormal.TabIndex = 1
        Me.RadioButtonOutputNormal.Text = "Κανονικά"
        '
        'RadioButtonOutputMaximum
        '
        Me.RadioButtonOutputMaximum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioButtonOutputMaximum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonOutputMaximum.Location = New System.Drawing.Point(32, 88)
        Me.RadioButtonOutputMaximum.Name = "RadioButtonOutputMaximum"
        Me.RadioButtonOutputMaximum.Size = New System.Drawing.Size(96, 24)
        Me.RadioButtonOutputMaximum.TabIndex = 2
        Me.RadioButtonOutputMaximum.Text = "Εκτεταμένα"
        '
        'RadioButtonOutputMinimum
        '
        Me.RadioButtonOutputMinimum.Checked = True
        Me.RadioButtonOutputMinimum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioButtonOutputMinimum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonOutputMinimum.Location = New System.Drawing.Point(32, 24)
        Me.RadioButtonOutputMinimum.Name = "RadioButtonOutputMinimum"
        Me.RadioButtonOutputMinimum.Size = New System.Drawing.Size(96, 24)
        Me.RadioButtonOutputMinimum.TabIndex = 0
        Me.RadioButtonOutputMinimum.TabStop = True
        Me.RadioButtonOutputMinimum.Text = "Συνοπτικά"
        '
        'ButtonGeometry
        '
        Me.ButtonGeometry.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.ButtonGeometry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonGeometry.ForeColor = System.Drawing.Color.Black
        Me.ButtonGeometry.Location = New System.Drawing.Point(16, 32)
        Me.ButtonGeometry.Name = "ButtonGeometry"
        Me.ButtonGeometry.Size = New System.Drawing.Size(152, 72)
        Me.ButtonGeometry.TabIndex = 0
        Me.ButtonGeometry.Text = "Γεωμετρία Πεδίλου"
        '
        'ButtonSoilCharacteristics
        '
        Me.ButtonSoilCharacteristics.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.ButtonSoilCharacteristics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonSoilCharacteristics.ForeColor = System.Drawing.Color.Black
        Me.ButtonSoilCharacteristics.Location = New System.Drawing.Point(16, 128)
        Me.ButtonSoilCharacteristics.Name = "ButtonSoilCharacteristics"
        Me.ButtonSoilCharacteristics.Size = New System.Drawing.Size(152, 72)
        Me.ButtonSoilCharacteristics.TabIndex = 1
        Me.ButtonSoilCharacteristics.Text = "Χαρακτηριστικά + Γεωμετρία Εδάφους"
        '
        'ButtonExternalForces
        '
        Me.ButtonExternalForces.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.ButtonExternalForces.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonExternalForces.ForeColor = System.Drawing.Color.Black
        Me.ButtonExternalForces.Location = New System.Drawing.Point(16, 224)
        Me.ButtonExternalForces.Name = "ButtonExternalForces"
        Me.ButtonExternalForces.Size = New System.Drawing.Size(152, 80)
        Me.ButtonExternalForces.TabIndex = 2
        Me.ButtonExternalForces.Text = "Επιβαλόμενες Εξωτερικές Δυνάμεις"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonGeometry)
        Me.GroupBox1.Controls.Add(Me.ButtonSoilCharacteristics)
        Me.GroupBox1.Controls.Add(Me.ButtonExternalForces)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(16, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 328)
        Me.GroupBox1.TabIndex = 100
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Εισαγωγή Δεδομένων"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(832, 526)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxOutputExtent)
        Me.Controls.Add(Me.GroupBoxChecks)
        Me.Controls.Add(Me.btnPrintPriview)
        Me.Controls.Add(Me.btnPageSetup)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.textboxResults)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Φέρουσα Ικανότητα Πεδίλου"
        Me.GroupBoxChecks.ResumeLayout(False)
        Me.GroupBoxOutputExtent.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
