<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGeometry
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

    Friend WithEvents GroupBoxGeometry As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFounationInclination As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLength As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWidth As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFoundationDepth As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonAcceptGeometry As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGeometry))
        Me.GroupBoxGeometry = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxFounationInclination = New System.Windows.Forms.TextBox
        Me.TextBoxLength = New System.Windows.Forms.TextBox
        Me.TextBoxWidth = New System.Windows.Forms.TextBox
        Me.TextBoxFoundationDepth = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonAcceptGeometry = New System.Windows.Forms.Button
        Me.GroupBoxGeometry.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxGeometry
        '
        Me.GroupBoxGeometry.BackgroundImage = CType(resources.GetObject("GroupBoxGeometry.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxGeometry.Controls.Add(Me.Label4)
        Me.GroupBoxGeometry.Controls.Add(Me.Label3)
        Me.GroupBoxGeometry.Controls.Add(Me.Label2)
        Me.GroupBoxGeometry.Controls.Add(Me.Label1)
        Me.GroupBoxGeometry.Controls.Add(Me.Label11)
        Me.GroupBoxGeometry.Controls.Add(Me.Label8)
        Me.GroupBoxGeometry.Controls.Add(Me.Label7)
        Me.GroupBoxGeometry.Controls.Add(Me.TextBoxFounationInclination)
        Me.GroupBoxGeometry.Controls.Add(Me.TextBoxLength)
        Me.GroupBoxGeometry.Controls.Add(Me.TextBoxWidth)
        Me.GroupBoxGeometry.Controls.Add(Me.TextBoxFoundationDepth)
        Me.GroupBoxGeometry.Controls.Add(Me.Label9)
        Me.GroupBoxGeometry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBoxGeometry.ForeColor = System.Drawing.Color.Blue
        Me.GroupBoxGeometry.Location = New System.Drawing.Point(8, 16)
        Me.GroupBoxGeometry.Name = "GroupBoxGeometry"
        Me.GroupBoxGeometry.Size = New System.Drawing.Size(368, 512)
        Me.GroupBoxGeometry.TabIndex = 14
        Me.GroupBoxGeometry.TabStop = False
        Me.GroupBoxGeometry.Text = "Γεωμετρία Πεδίλου"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(248, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "d="
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(88, 464)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "alpha="
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(264, 156)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "L="
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(131, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "B="
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(192, 465)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 16)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Γωνία κλίσης Θεμελίου (deg)"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(248, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Μήκος Θεμελίου (m)"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(219, 279)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Πλάτος Θεμελίου (m)"
        '
        'TextBoxFounationInclination
        '
        Me.TextBoxFounationInclination.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxFounationInclination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxFounationInclination.Location = New System.Drawing.Point(128, 462)
        Me.TextBoxFounationInclination.Name = "TextBoxFounationInclination"
        Me.TextBoxFounationInclination.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxFounationInclination.TabIndex = 3
        Me.TextBoxFounationInclination.Text = ""
        '
        'TextBoxLength
        '
        Me.TextBoxLength.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxLength.Location = New System.Drawing.Point(288, 152)
        Me.TextBoxLength.Name = "TextBoxLength"
        Me.TextBoxLength.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxLength.TabIndex = 1
        Me.TextBoxLength.Text = ""
        '
        'TextBoxWidth
        '
        Me.TextBoxWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxWidth.Location = New System.Drawing.Point(154, 276)
        Me.TextBoxWidth.Name = "TextBoxWidth"
        Me.TextBoxWidth.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxWidth.TabIndex = 0
        Me.TextBoxWidth.Text = ""
        '
        'TextBoxFoundationDepth
        '
        Me.TextBoxFoundationDepth.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxFoundationDepth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxFoundationDepth.Location = New System.Drawing.Point(280, 397)
        Me.TextBoxFoundationDepth.Name = "TextBoxFoundationDepth"
        Me.TextBoxFoundationDepth.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxFoundationDepth.TabIndex = 2
        Me.TextBoxFoundationDepth.Text = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(224, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 32)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Βάθος Θεμελίωσης από επιφάνεια εδάφους (m)"
        '
        'ButtonAcceptGeometry
        '
        Me.ButtonAcceptGeometry.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAcceptGeometry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonAcceptGeometry.Location = New System.Drawing.Point(256, 544)
        Me.ButtonAcceptGeometry.Name = "ButtonAcceptGeometry"
        Me.ButtonAcceptGeometry.Size = New System.Drawing.Size(112, 24)
        Me.ButtonAcceptGeometry.TabIndex = 4
        Me.ButtonAcceptGeometry.Text = "Επιστροφή"
        '
        'FormGeometry
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(386, 584)
        Me.Controls.Add(Me.ButtonAcceptGeometry)
        Me.Controls.Add(Me.GroupBoxGeometry)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormGeometry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Γεωμετρία Πεδίλου"
        Me.GroupBoxGeometry.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
