<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSoilCharacteristics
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

    Friend WithEvents GroupBoxSoilCharacteristics As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFrictionAngle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCohesion As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxUnitWeightUpper As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxUnitWeightLower As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxElasticityModulus As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPoissonRatio As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGroundInclination As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSlopeDistance As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSurfaceLoad As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRockDepth As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWaterDepth As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAcceptCharacteristics As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxSoilCharacteristics = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxFrictionAngle = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxCohesion = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxUnitWeightUpper = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxUnitWeightLower = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxElasticityModulus = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxPoissonRatio = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxGroundInclination = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxSlopeDistance = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxSurfaceLoad = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxRockDepth = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxWaterDepth = New System.Windows.Forms.TextBox
        Me.ButtonAcceptCharacteristics = New System.Windows.Forms.Button
        Me.GroupBoxSoilCharacteristics.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxSoilCharacteristics
        '
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label1)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxFrictionAngle)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label2)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxCohesion)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label3)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxUnitWeightUpper)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label4)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxUnitWeightLower)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label5)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxElasticityModulus)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label6)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxPoissonRatio)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label7)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxGroundInclination)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label8)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxSlopeDistance)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label9)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxSurfaceLoad)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label10)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxRockDepth)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.Label11)
        Me.GroupBoxSoilCharacteristics.Controls.Add(Me.TextBoxWaterDepth)
        Me.GroupBoxSoilCharacteristics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBoxSoilCharacteristics.ForeColor = System.Drawing.Color.Blue
        Me.GroupBoxSoilCharacteristics.Location = New System.Drawing.Point(8, 16)
        Me.GroupBoxSoilCharacteristics.Name = "GroupBoxSoilCharacteristics"
        Me.GroupBoxSoilCharacteristics.Size = New System.Drawing.Size(440, 376)
        Me.GroupBoxSoilCharacteristics.TabIndex = 12
        Me.GroupBoxSoilCharacteristics.TabStop = False
        Me.GroupBoxSoilCharacteristics.Text = "Χαρακτηριστικά + Γεωμετρία Εδάφους"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Γωνία εσωτερικής τριβής : phi (deg)"
        '
        'TextBoxFrictionAngle
        '
        Me.TextBoxFrictionAngle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxFrictionAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxFrictionAngle.Location = New System.Drawing.Point(360, 24)
        Me.TextBoxFrictionAngle.Name = "TextBoxFrictionAngle"
        Me.TextBoxFrictionAngle.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxFrictionAngle.TabIndex = 0
        Me.TextBoxFrictionAngle.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(336, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Συνοχή : coh (KPa)"
        '
        'TextBoxCohesion
        '
        Me.TextBoxCohesion.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxCohesion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxCohesion.Location = New System.Drawing.Point(360, 56)
        Me.TextBoxCohesion.Name = "TextBoxCohesion"
        Me.TextBoxCohesion.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxCohesion.TabIndex = 1
        Me.TextBoxCohesion.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(336, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Ειδικό βάρος πάνω από την στάθμη θεμελίωσης : gam_u (KN/m3)"
        '
        'TextBoxUnitWeightUpper
        '
        Me.TextBoxUnitWeightUpper.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxUnitWeightUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxUnitWeightUpper.Location = New System.Drawing.Point(360, 88)
        Me.TextBoxUnitWeightUpper.Name = "TextBoxUnitWeightUpper"
        Me.TextBoxUnitWeightUpper.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxUnitWeightUpper.TabIndex = 2
        Me.TextBoxUnitWeightUpper.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(336, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Ειδικό βάρος κάτω από την στάθμη θεμελίωσης : gam_l (KN/m3)"
        '
        'TextBoxUnitWeightLower
        '
        Me.TextBoxUnitWeightLower.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxUnitWeightLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxUnitWeightLower.Location = New System.Drawing.Point(360, 120)
        Me.TextBoxUnitWeightLower.Name = "TextBoxUnitWeightLower"
        Me.TextBoxUnitWeightLower.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxUnitWeightLower.TabIndex = 3
        Me.TextBoxUnitWeightLower.Text = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(336, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Μέτρο ελαστικότητας εδάφους : Εmod (MN/m2)"
        '
        'TextBoxElasticityModulus
        '
        Me.TextBoxElasticityModulus.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxElasticityModulus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxElasticityModulus.Location = New System.Drawing.Point(360, 152)
        Me.TextBoxElasticityModulus.Name = "TextBoxElasticityModulus"
        Me.TextBoxElasticityModulus.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxElasticityModulus.TabIndex = 4
        Me.TextBoxElasticityModulus.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(16, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(336, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Λόγος Poisson : Pois"
        '
        'TextBoxPoissonRatio
        '
        Me.TextBoxPoissonRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxPoissonRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxPoissonRatio.Location = New System.Drawing.Point(360, 184)
        Me.TextBoxPoissonRatio.Name = "TextBoxPoissonRatio"
        Me.TextBoxPoissonRatio.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxPoissonRatio.TabIndex = 5
        Me.TextBoxPoissonRatio.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(336, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Γωνία κλίσης εδάφους : beta (deg)"
        '
        'TextBoxGroundInclination
        '
        Me.TextBoxGroundInclination.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxGroundInclination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxGroundInclination.Location = New System.Drawing.Point(360, 216)
        Me.TextBoxGroundInclination.Name = "TextBoxGroundInclination"
        Me.TextBoxGroundInclination.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxGroundInclination.TabIndex = 6
        Me.TextBoxGroundInclination.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 251)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(336, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Απόσταση έναρξης κλίσης εδάφους από θεμέλιο : S (m)"
        '
        'TextBoxSlopeDistance
        '
        Me.TextBoxSlopeDistance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxSlopeDistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxSlopeDistance.Location = New System.Drawing.Point(360, 248)
        Me.TextBoxSlopeDistance.Name = "TextBoxSlopeDistance"
        Me.TextBoxSlopeDistance.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxSlopeDistance.TabIndex = 7
        Me.TextBoxSlopeDistance.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 283)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(336, 16)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Μόνιμο επιφανειακό φορτίο : Qsur (KPa)"
        '
        'TextBoxSurfaceLoad
        '
        Me.TextBoxSurfaceLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxSurfaceLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxSurfaceLoad.Location = New System.Drawing.Point(360, 280)
        Me.TextBoxSurfaceLoad.Name = "TextBoxSurfaceLoad"
        Me.TextBoxSurfaceLoad.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxSurfaceLoad.TabIndex = 8
        Me.TextBoxSurfaceLoad.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(16, 315)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(336, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Βάθος απαρομόρφωτου βράχου : H_rock (m)"
        '
        'TextBoxRockDepth
        '
        Me.TextBoxRockDepth.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxRockDepth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxRockDepth.Location = New System.Drawing.Point(360, 312)
        Me.TextBoxRockDepth.Name = "TextBoxRockDepth"
        Me.TextBoxRockDepth.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxRockDepth.TabIndex = 9
        Me.TextBoxRockDepth.Text = ""
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(16, 347)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(336, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Βάθος Υδροφόρου Ορίζοντα : Hw (m)"
        '
        'TextBoxWaterDepth
        '
        Me.TextBoxWaterDepth.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxWaterDepth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxWaterDepth.Location = New System.Drawing.Point(360, 344)
        Me.TextBoxWaterDepth.Name = "TextBoxWaterDepth"
        Me.TextBoxWaterDepth.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxWaterDepth.TabIndex = 10
        Me.TextBoxWaterDepth.Text = ""
        '
        'ButtonAcceptCharacteristics
        '
        Me.ButtonAcceptCharacteristics.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAcceptCharacteristics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonAcceptCharacteristics.Location = New System.Drawing.Point(336, 408)
        Me.ButtonAcceptCharacteristics.Name = "ButtonAcceptCharacteristics"
        Me.ButtonAcceptCharacteristics.Size = New System.Drawing.Size(112, 24)
        Me.ButtonAcceptCharacteristics.TabIndex = 11
        Me.ButtonAcceptCharacteristics.Text = "Επιστροφή"
        '
        'FormSoilCharacteristics
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(458, 448)
        Me.Controls.Add(Me.ButtonAcceptCharacteristics)
        Me.Controls.Add(Me.GroupBoxSoilCharacteristics)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSoilCharacteristics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Χαρακτηριστικά + Γεωμετρία Εδάφους"
        Me.GroupBoxSoilCharacteristics.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
