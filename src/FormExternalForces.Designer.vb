<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormExternalForces
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormExternalForces))
        Me.GroupBoxExternalForces = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxVerticalForce = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxHorizontalForceX = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxHorizontalForceY = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxHorizontalMomentX = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxHorizontalMomentY = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxActPointX = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxActPointY = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ButtonAcceptExternalForces = New System.Windows.Forms.Button
        Me.GroupBoxExternalForces.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxExternalForces
        '
        Me.GroupBoxExternalForces.BackgroundImage = CType(resources.GetObject("GroupBoxExternalForces.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label24)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label1)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxVerticalForce)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label2)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxHorizontalForceX)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label23)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label3)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxHorizontalForceY)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label22)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label4)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxHorizontalMomentX)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label21)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label5)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxHorizontalMomentY)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label20)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label6)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxActPointX)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label17)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label7)
        Me.GroupBoxExternalForces.Controls.Add(Me.TextBoxActPointY)
        Me.GroupBoxExternalForces.Controls.Add(Me.Label19)
        Me.GroupBoxExternalForces.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBoxExternalForces.ForeColor = System.Drawing.Color.Blue
        Me.GroupBoxExternalForces.Location = New System.Drawing.Point(8, 16)
        Me.GroupBoxExternalForces.Name = "GroupBoxExternalForces"
        Me.GroupBoxExternalForces.Size = New System.Drawing.Size(440, 536)
        Me.GroupBoxExternalForces.TabIndex = 15
        Me.GroupBoxExternalForces.TabStop = False
        Me.GroupBoxExternalForces.Text = "Επιβαλόμενες Εξωτερικές Δυνάμεις"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(96, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Κατακόρυφη δύναμη (KN)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(96, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "V="
        '
        'TextBoxVerticalForce
        '
        Me.TextBoxVerticalForce.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxVerticalForce.Location = New System.Drawing.Point(128, 127)
        Me.TextBoxVerticalForce.Name = "TextBoxVerticalForce"
        Me.TextBoxVerticalForce.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxVerticalForce.TabIndex = 0
        Me.TextBoxVerticalForce.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(88, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Hx="
        '
        'TextBoxHorizontalForceX
        '
        Me.TextBoxHorizontalForceX.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxHorizontalForceX.Location = New System.Drawing.Point(72, 288)
        Me.TextBoxHorizontalForceX.Name = "TextBoxHorizontalForceX"
        Me.TextBoxHorizontalForceX.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxHorizontalForceX.TabIndex = 1
        Me.TextBoxHorizontalForceX.Text = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(72, 307)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 45)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "Οριζόντια δύναμη κατα Χ (KN)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(224, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Hy="
        '
        'TextBoxHorizontalForceY
        '
        Me.TextBoxHorizontalForceY.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxHorizontalForceY.Location = New System.Drawing.Point(256, 174)
        Me.TextBoxHorizontalForceY.Name = "TextBoxHorizontalForceY"
        Me.TextBoxHorizontalForceY.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxHorizontalForceY.TabIndex = 2
        Me.TextBoxHorizontalForceY.Text = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(224, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 16)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Οριζόντια δύναμη κατα Υ (KN)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(312, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Mx="
        '
        'TextBoxHorizontalMomentX
        '
        Me.TextBoxHorizontalMomentX.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxHorizontalMomentX.Location = New System.Drawing.Point(344, 301)
        Me.TextBoxHorizontalMomentX.Name = "TextBoxHorizontalMomentX"
        Me.TextBoxHorizontalMomentX.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxHorizontalMomentX.TabIndex = 3
        Me.TextBoxHorizontalMomentX.Text = ""
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(312, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Ροπή κατά Χ (KNm)"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(238, 385)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "My="
        '
        'TextBoxHorizontalMomentY
        '
        Me.TextBoxHorizontalMomentY.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxHorizontalMomentY.Location = New System.Drawing.Point(270, 382)
        Me.TextBoxHorizontalMomentY.Name = "TextBoxHorizontalMomentY"
        Me.TextBoxHorizontalMomentY.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxHorizontalMomentY.TabIndex = 4
        Me.TextBoxHorizontalMomentY.Text = ""
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(239, 401)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 16)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Ροπή κατά Y (KNm)"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(256, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "xP="
        '
        'TextBoxActPointX
        '
        Me.TextBoxActPointX.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxActPointX.Location = New System.Drawing.Point(288, 238)
        Me.TextBoxActPointX.Name = "TextBoxActPointX"
        Me.TextBoxActPointX.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxActPointX.TabIndex = 5
        Me.TextBoxActPointX.Text = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(256, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 32)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Σημείο εφαρμογής δυνάμεων κατά Χ (m)"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(176, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "yP="
        '
        'TextBoxActPointY
        '
        Me.TextBoxActPointY.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.TextBoxActPointY.Location = New System.Drawing.Point(168, 316)
        Me.TextBoxActPointY.Name = "TextBoxActPointY"
        Me.TextBoxActPointY.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxActPointY.TabIndex = 6
        Me.TextBoxActPointY.Text = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(168, 335)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 54)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Σημείο εφαρμογής δυνάμεων κατά Υ (m)"
        '
        'ButtonAcceptExternalForces
        '
        Me.ButtonAcceptExternalForces.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAcceptExternalForces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonAcceptExternalForces.Location = New System.Drawing.Point(320, 568)
        Me.ButtonAcceptExternalForces.Name = "ButtonAcceptExternalForces"
        Me.ButtonAcceptExternalForces.Size = New System.Drawing.Size(112, 24)
        Me.ButtonAcceptExternalForces.TabIndex = 7
        Me.ButtonAcceptExternalForces.Text = "Επιστροφή"
        '
        'FormExternalForces
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(458, 608)
        Me.Controls.Add(Me.ButtonAcceptExternalForces)
        Me.Controls.Add(Me.GroupBoxExternalForces)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormExternalForces"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Επιβαλόμενες Εξωτερικές Δυνάμεις"
        Me.GroupBoxExternalForces.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxExternalForces As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxActPointX As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxActPointY As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHorizontalMomentY As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHorizontalMomentX As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHorizontalForceY As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHorizontalForceX As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVerticalForce As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAcceptExternalForces As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
