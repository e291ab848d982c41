Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Visual Studio Form Designer code

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'btnUnvoicedPalatalFricative
        '
        Me.btnUnvoicedPalatalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedPalatalFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedPalatalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPalatalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPalatalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPalatalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedPalatalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedPalatalFricative.Location = New System.Drawing.Point(408, 166)
        Me.btnUnvoicedPalatalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedPalatalFricative.Name = "btnUnvoicedPalatalFricative"
        Me.btnUnvoicedPalatalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedPalatalFricative.TabIndex = 57
        Me.btnUnvoicedPalatalFricative.Text = "ç"
        Me.btnUnvoicedPalatalFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedPalatalFricative
        '
        Me.btnVoicedPalatalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPalatalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedPalatalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPalatalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPalatalFricative.Location = New System.Drawing.Point(432, 166)
        Me.btnVoicedPalatalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPalatalFricative.Name = "btnVoicedPalatalFricative"
        Me.btnVoicedPalatalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedPalatalFricative.TabIndex = 58
        Me.btnVoicedPalatalFricative.Text = "ʝ"
        Me.btnVoicedPalatalFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedVelarFricative
        '
        Me.btnUnvoicedVelarFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedVelarFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedVelarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedVelarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedVelarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedVelarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedVelarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedVelarFricative.Location = New System.Drawing.Point(456, 166)
        Me.btnUnvoicedVelarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedVelarFricative.Name = "btnUnvoicedVelarFricative"
        Me.btnUnvoicedVelarFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedVelarFricative.TabIndex = 59
        Me.btnUnvoicedVelarFricative.Text = "x"
        Me.btnUnvoicedVelarFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedVelarFricative
        '
        Me.btnVoicedVelarFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedVelarFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedVelarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedVelarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedVelarFricative.Location = New System.Drawing.Point(480, 166)
        Me.btnVoicedVelarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedVelarFricative.Name = "btnVoicedVelarFricative"
        Me.btnVoicedVelarFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedVelarFricative.TabIndex = 60
        Me.btnVoicedVelarFricative.Text = "ɣ"
        Me.btnVoicedVelarFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedUvularFricative
        '
        Me.btnUnvoicedUvularFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedUvularFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedUvularFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedUvularFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedUvularFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedUvularFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedUvularFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedUvularFricative.Location = New System.Drawing.Point(504, 166)
        Me.btnUnvoicedUvularFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedUvularFricative.Name = "btnUnvoicedUvularFricative"
        Me.btnUnvoicedUvularFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedUvularFricative.TabIndex = 61
        Me.btnUnvoicedUvularFricative.Text = "χ"
        Me.btnUnvoicedUvularFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedUvularFricative
        '
        Me.btnVoicedUvularFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedUvularFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedUvularFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedUvularFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedUvularFricative.Location = New System.Drawing.Point(528, 166)
        Me.btnVoicedUvularFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedUvularFricative.Name = "btnVoicedUvularFricative"
        Me.btnVoicedUvularFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedUvularFricative.TabIndex = 62
        Me.btnVoicedUvularFricative.Text = "ʁ"
        Me.btnVoicedUvularFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedPharyngealFricative
        '
        Me.btnUnvoicedPharyngealFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedPharyngealFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedPharyngealFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPharyngealFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPharyngealFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPharyngealFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedPharyngealFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedPharyngealFricative.Location = New System.Drawing.Point(552, 166)
        Me.btnUnvoicedPharyngealFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedPharyngealFricative.Name = "btnUnvoicedPharyngealFricative"
        Me.btnUnvoicedPharyngealFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedPharyngealFricative.TabIndex = 63
        Me.btnUnvoicedPharyngealFricative.Text = "ħ"
        Me.btnUnvoicedPharyngealFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedPharyngealFricative
        '
        Me.btnVoicedPharyngealFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPharyngealFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedPharyngealFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPharyngealFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPharyngealFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPharyngealFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPharyngealFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPharyngealFricative.Location = New System.Drawing.Point(576, 166)
        Me.btnVoicedPharyngealFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPharyngealFricative.Name = "btnVoicedPharyngealFricative"
        Me.btnVoicedPharyngealFricative.Size = New System.Drawing.Size(38, 32)
        Me.btnVoicedPharyngealFricative.TabIndex = 64
        Me.btnVoicedPharyngealFricative.Text = "ʕ"
        Me.btnVoicedPharyngealFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedGlottalFricative
        '
        Me.btnUnvoicedGlottalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedGlottalFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedGlottalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedGlottalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedGlottalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedGlottalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedGlottalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedGlottalFricative.Location = New System.Drawing.Point(615, 166)
        Me.btnUnvoicedGlottalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedGlottalFricative.Name = "btnUnvoicedGlottalFricative"
        Me.btnUnvoicedGlottalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedGlottalFricative.TabIndex = 65
        Me.btnUnvoicedGlottalFricative.Text = "h"
        Me.btnUnvoicedGlottalFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedGlottalFricative
        '
        Me.btnVoicedGlottalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedGlottalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedGlottalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedGlottalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedGlottalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedGlottalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedGlottalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedGlottalFricative.Location = New System.Drawing.Point(639, 166)
        Me.btnVoicedGlottalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedGlottalFricative.Name = "btnVoicedGlottalFricative"
        Me.btnVoicedGlottalFricative.Size = New System.Drawing.Size(26, 32)
        Me.btnVoicedGlottalFricative.TabIndex = 66
        Me.btnVoicedGlottalFricative.Text = "ɦ"
        Me.btnVoicedGlottalFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedAlveolarLateralFricative
        '
        Me.btnUnvoicedAlveolarLateralFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedAlveolarLateralFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedAlveolarLateralFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarLateralFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarLateralFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarLateralFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedAlveolarLateralFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedAlveolarLateralFricative.Location = New System.Drawing.Point(242, 199)
        Me.btnUnvoicedAlveolarLateralFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedAlveolarLateralFricative.Name = "btnUnvoicedAlveolarLateralFricative"
        Me.btnUnvoicedAlveolarLateralFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedAlveolarLateralFricative.TabIndex = 67
        Me.btnUnvoicedAlveolarLateralFricative.Text = "ɬ"
        Me.btnUnvoicedAlveolarLateralFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarLateralFricative
        '
        Me.btnVoicedAlveolarLateralFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarLateralFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarLateralFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarLateralFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarLateralFricative.Location = New System.Drawing.Point(266, 199)
        Me.btnVoicedAlveolarLateralFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarLateralFricative.Name = "btnVoicedAlveolarLateralFricative"
        Me.btnVoicedAlveolarLateralFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarLateralFricative.TabIndex = 68
        Me.btnVoicedAlveolarLateralFricative.Text = "ɮ"
        Me.btnVoicedAlveolarLateralFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarApproximant
        '
        Me.btnVoicedAlveolarApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarApproximant.Location = New System.Drawing.Point(266, 232)
        Me.btnVoicedAlveolarApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarApproximant.Name = "btnVoicedAlveolarApproximant"
        Me.btnVoicedAlveolarApproximant.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarApproximant.TabIndex = 69
        Me.btnVoicedAlveolarApproximant.Text = "ɹ"
        Me.btnVoicedAlveolarApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedLabiodentalApproximant
        '
        Me.btnVoicedLabiodentalApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedLabiodentalApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedLabiodentalApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedLabiodentalApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedLabiodentalApproximant.Location = New System.Drawing.Point(156, 232)
        Me.btnVoicedLabiodentalApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedLabiodentalApproximant.Name = "btnVoicedLabiodentalApproximant"
        Me.btnVoicedLabiodentalApproximant.Size = New System.Drawing.Size(37, 32)
        Me.btnVoicedLabiodentalApproximant.TabIndex = 70
        Me.btnVoicedLabiodentalApproximant.Text = "ʋ"
        Me.btnVoicedLabiodentalApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarLateralApproximant
        '
        Me.btnVoicedAlveolarLateralApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarLateralApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarLateralApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarLateralApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarLateralApproximant.Location = New System.Drawing.Point(266, 265)
        Me.btnVoicedAlveolarLateralApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarLateralApproximant.Name = "btnVoicedAlveolarLateralApproximant"
        Me.btnVoicedAlveolarLateralApproximant.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarLateralApproximant.TabIndex = 71
        Me.btnVoicedAlveolarLateralApproximant.Text = "l"
        Me.btnVoicedAlveolarLateralApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedRetroflexApproximant
        '
        Me.btnVoicedRetroflexApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedRetroflexApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedRetroflexApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedRetroflexApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedRetroflexApproximant.Location = New System.Drawing.Point(380, 232)
        Me.btnVoicedRetroflexApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedRetroflexApproximant.Name = "btnVoicedRetroflexApproximant"
        Me.btnVoicedRetroflexApproximant.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedRetroflexApproximant.TabIndex = 72
        Me.btnVoicedRetroflexApproximant.Text = "ɻ"
        Me.btnVoicedRetroflexApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedRetroflexLateralApproximant
        '
        Me.btnVoicedRetroflexLateralApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedRetroflexLateralApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedRetroflexLateralApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexLateralApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexLateralApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexLateralApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedRetroflexLateralApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedRetroflexLateralApproximant.Location = New System.Drawing.Point(380, 265)
        Me.btnVoicedRetroflexLateralApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedRetroflexLateralApproximant.Name = "btnVoicedRetroflexLateralApproximant"
        Me.btnVoicedRetroflexLateralApproximant.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedRetroflexLateralApproximant.TabIndex = 73
        Me.btnVoicedRetroflexLateralApproximant.Text = "ɭ"
        Me.btnVoicedRetroflexLateralApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedPalatalApproximant
        '
        Me.btnVoicedPalatalApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPalatalApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedPalatalApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPalatalApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPalatalApproximant.Location = New System.Drawing.Point(432, 232)
        Me.btnVoicedPalatalApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPalatalApproximant.Name = "btnVoicedPalatalApproximant"
        Me.btnVoicedPalatalApproximant.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedPalatalApproximant.TabIndex = 74
        Me.btnVoicedPalatalApproximant.Text = "j"
        Me.btnVoicedPalatalApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedPalatalLateralApproximant
        '
        Me.btnVoicedPalatalLateralApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPalatalLateralApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedPalatalLateralApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalLateralApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalLateralApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalLateralApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPalatalLateralApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPalatalLateralApproximant.Location = New System.Drawing.Point(432, 265)
        Me.btnVoicedPalatalLateralApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPalatalLateralApproximant.Name = "btnVoicedPalatalLateralApproximant"
        Me.btnVoicedPalatalLateralApproximant.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedPalatalLateralApproximant.TabIndex = 75
        Me.btnVoicedPalatalLateralApproximant.Text = "ʎ"
        Me.btnVoicedPalatalLateralApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedVelarApproximant
        '
        Me.btnVoicedVelarApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedVelarApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedVelarApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedVelarApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedVelarApproximant.Location = New System.Drawing.Point(480, 232)
        Me.btnVoicedVelarApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedVelarApproximant.Name = "btnVoicedVelarApproximant"
        Me.btnVoicedVelarApproximant.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedVelarApproximant.TabIndex = 76
        Me.btnVoicedVelarApproximant.Text = "ɰ"
        Me.btnVoicedVelarApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedVelarLateralApproximant
        '
        Me.btnVoicedVelarLateralApproximant.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedVelarLateralApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedVelarLateralApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarLateralApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarLateralApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarLateralApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedVelarLateralApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedVelarLateralApproximant.Location = New System.Drawing.Point(480, 265)
        Me.btnVoicedVelarLateralApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedVelarLateralApproximant.Name = "btnVoicedVelarLateralApproximant"
        Me.btnVoicedVelarLateralApproximant.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedVelarLateralApproximant.TabIndex = 77
        Me.btnVoicedVelarLateralApproximant.Text = "ʟ"
        Me.btnVoicedVelarLateralApproximant.UseVisualStyleBackColor = True
        '
        'lblPlosive
        '
        Me.lblPlosive.AutoSize = True
        Me.lblPlosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlosive.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPlosive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblPlosive.Location = New System.Drawing.Point(1, 34)
        Me.lblPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPlosive.Name = "lblPlosive"
        Me.lblPlosive.Size = New System.Drawing.Size(82, 32)
        Me.lblPlosive.TabIndex = 0
        Me.lblPlosive.Text = "Plosive"
        Me.lblPlosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblShade1
        '
        Me.lblShade1.AutoSize = True
        Me.lblShade1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade1, 2)
        Me.lblShade1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade1.Location = New System.Drawing.Point(84, 199)
        Me.lblShade1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade1.Name = "lblShade1"
        Me.lblShade1.Size = New System.Drawing.Size(47, 32)
        Me.lblShade1.TabIndex = 78
        Me.lblShade1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade4
        '
        Me.lblShade4.AutoSize = True
        Me.lblShade4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade4, 2)
        Me.lblShade4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade4.Location = New System.Drawing.Point(456, 133)
        Me.lblShade4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade4.Name = "lblShade4"
        Me.lblShade4.Size = New System.Drawing.Size(47, 32)
        Me.lblShade4.TabIndex = 79
        Me.lblShade4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade2
        '
        Me.lblShade2.AutoSize = True
        Me.lblShade2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade2, 2)
        Me.lblShade2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade2.Location = New System.Drawing.Point(456, 100)
        Me.lblShade2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade2.Name = "lblShade2"
        Me.lblShade2.Size = New System.Drawing.Size(47, 32)
        Me.lblShade2.TabIndex = 79
        Me.lblShade2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPulmonicConsonants
        '
        Me.lblPulmonicConsonants.AutoSize = True
        Me.lblPulmonicConsonants.Location = New System.Drawing.Point(9, 3)
        Me.lblPulmonicConsonants.Name = "lblPulmonicConsonants"
        Me.lblPulmonicConsonants.Size = New System.Drawing.Size(149, 18)
        Me.lblPulmonicConsonants.TabIndex = 9
        Me.lblPulmonicConsonants.Text = "CONSONANTS (PULMONIC)"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.btnBracketSqOpen, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnBracketSqClose, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnBracketSlash, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(605, 14)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(73, 40)
        Me.TableLayoutPanel2.TabIndex = 10
        '
        'lblNonPulmonicConsonants
        '
        Me.lblNonPulmonicConsonants.AutoSize = True
        Me.lblNonPulmonicConsonants.Location = New System.Drawing.Point(9, 340)
        Me.lblNonPulmonicConsonants.Name = "lblNonPulmonicConsonants"
        Me.lblNonPulmonicConsonants.Size = New System.Drawing.Size(180, 18)
        Me.lblNonPulmonicConsonants.TabIndex = 11
        Me.lblNonPulmonicConsonants.Text = "CONSONANTS ( NON-PULMONIC)"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblClicks, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblVoicedImplosives, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblEjectives, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(12, 361)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(363, 196)
        Me.TableLayoutPanel3.TabIndex = 12
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.Controls.Add(Me.btnAlveolarFricativeEjective, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.btnVelarEjective, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.btnDentalAlveolarEjective, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblEjectiveExample, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblBilabialEjective, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.lblDentalAlveolarEjective, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblVelarEjective, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblAlveolarFricativeEjective, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.btnEjective, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.btnBilabialEjective, 0, 1)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(235, 34)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(123, 161)
        Me.TableLayoutPanel6.TabIndex = 13
        '
        'btnAlveolarFricativeEjective
        '
        Me.btnAlveolarFricativeEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAlveolarFricativeEjective.FlatAppearance.BorderSize = 0
        Me.btnAlveolarFricativeEjective.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAlveolarFricativeEjective.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAlveolarFricativeEjective.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAlveolarFricativeEjective.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAlveolarFricativeEjective.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnAlveolarFricativeEjective.Location = New System.Drawing.Point(0, 128)
        Me.btnAlveolarFricativeEjective.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAlveolarFricativeEjective.Name = "btnAlveolarFricativeEjective"
        Me.btnAlveolarFricativeEjective.Size = New System.Drawing.Size(32, 33)
        Me.btnAlveolarFricativeEjective.TabIndex = 41
        Me.btnAlveolarFricativeEjective.Text = "sʼ"
        Me.btnAlveolarFricativeEjective.UseVisualStyleBackColor = True
        '
        'btnVelarEjective
        '
        Me.btnVelarEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVelarEjective.FlatAppearance.BorderSize = 0
        Me.btnVelarEjective.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarEjective.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarEjective.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarEjective.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVelarEjective.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVelarEjective.Location = New System.Drawing.Point(0, 96)
        Me.btnVelarEjective.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVelarEjective.Name = "btnVelarEjective"
        Me.btnVelarEjective.Size = New System.Drawing.Size(32, 32)
        Me.btnVelarEjective.TabIndex = 41
        Me.btnVelarEjective.Text = "kʼ"
        Me.btnVelarEjective.UseVisualStyleBackColor = True
        '
        'btnDentalAlveolarEjective
        '
        Me.btnDentalAlveolarEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDentalAlveolarEjective.FlatAppearance.BorderSize = 0
        Me.btnDentalAlveolarEjective.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalAlveolarEjective.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalAlveolarEjective.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalAlveolarEjective.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDentalAlveolarEjective.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnDentalAlveolarEjective.Location = New System.Drawing.Point(0, 64)
        Me.btnDentalAlveolarEjective.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDentalAlveolarEjective.Name = "btnDentalAlveolarEjective"
        Me.btnDentalAlveolarEjective.Size = New System.Drawing.Size(32, 32)
        Me.btnDentalAlveolarEjective.TabIndex = 41
        Me.btnDentalAlveolarEjective.Text = "tʼ"
        Me.btnDentalAlveolarEjective.UseVisualStyleBackColor = True
        '
        'lblEjectiveExample
        '
        Me.lblEjectiveExample.AutoSize = True
        Me.lblEjectiveExample.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEjectiveExample.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblEjectiveExample.Location = New System.Drawing.Point(35, 0)
        Me.lblEjectiveExample.Name = "lblEjectiveExample"
        Me.lblEjectiveExample.Size = New System.Drawing.Size(91, 32)
        Me.lblEjectiveExample.TabIndex = 0
        Me.lblEjectiveExample.Text = "Examples:"
        Me.lblEjectiveExample.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBilabialEjective
        '
        Me.lblBilabialEjective.AutoSize = True
        Me.lblBilabialEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBilabialEjective.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblBilabialEjective.Location = New System.Drawing.Point(35, 32)
        Me.lblBilabialEjective.Name = "lblBilabialEjective"
        Me.lblBilabialEjective.Size = New System.Drawing.Size(91, 32)
        Me.lblBilabialEjective.TabIndex = 1
        Me.lblBilabialEjective.Text = "Bilabial"
        Me.lblBilabialEjective.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDentalAlveolarEjective
        '
        Me.lblDentalAlveolarEjective.AutoSize = True
        Me.lblDentalAlveolarEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDentalAlveolarEjective.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblDentalAlveolarEjective.Location = New System.Drawing.Point(35, 64)
        Me.lblDentalAlveolarEjective.Name = "lblDentalAlveolarEjective"
        Me.lblDentalAlveolarEjective.Size = New System.Drawing.Size(91, 32)
        Me.lblDentalAlveolarEjective.TabIndex = 2
        Me.lblDentalAlveolarEjective.Text = "Dental/alveolar"
        Me.lblDentalAlveolarEjective.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVelarEjective
        '
        Me.lblVelarEjective.AutoSize = True
        Me.lblVelarEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVelarEjective.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVelarEjective.Location = New System.Drawing.Point(35, 96)
        Me.lblVelarEjective.Name = "lblVelarEjective"
        Me.lblVelarEjective.Size = New System.Drawing.Size(91, 32)
        Me.lblVelarEjective.TabIndex = 3
        Me.lblVelarEjective.Text = "Velar"
        Me.lblVelarEjective.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlveolarFricativeEjective
        '
        Me.lblAlveolarFricativeEjective.AutoSize = True
        Me.lblAlveolarFricativeEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlveolarFricativeEjective.Location = New System.Drawing.Point(35, 128)
        Me.lblAlveolarFricativeEjective.Name = "lblAlveolarFricativeEjective"
        Me.lblAlveolarFricativeEjective.Size = New System.Drawing.Size(91, 33)
        Me.lblAlveolarFricativeEjective.TabIndex = 4
        Me.lblAlveolarFricativeEjective.Text = "Alveolar fricative"
        Me.lblAlveolarFricativeEjective.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEjective
        '
        Me.btnEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEjective.FlatAppearance.BorderSize = 0
        Me.btnEjective.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEjective.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEjective.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEjective.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEjective.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnEjective.Location = New System.Drawing.Point(0, 0)
        Me.btnEjective.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEjective.Name = "btnEjective"
        Me.btnEjective.Size = New System.Drawing.Size(32, 32)
        Me.btnEjective.TabIndex = 40
        Me.btnEjective.Text = "ʼ"
        Me.btnEjective.UseVisualStyleBackColor = True
        '
        'btnBilabialEjective
        '
        Me.btnBilabialEjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBilabialEjective.FlatAppearance.BorderSize = 0
        Me.btnBilabialEjective.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialEjective.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialEjective.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialEjective.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBilabialEjective.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBilabialEjective.Location = New System.Drawing.Point(0, 32)
        Me.btnBilabialEjective.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBilabialEjective.Name = "btnBilabialEjective"
        Me.btnBilabialEjective.Size = New System.Drawing.Size(32, 32)
        Me.btnBilabialEjective.TabIndex = 41
        Me.btnBilabialEjective.Text = "pʼ"
        Me.btnBilabialEjective.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.btnUvularVoicedImplosive, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.btnVelarVoicedImplosive, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.btnPalatalVoicedImplosive, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.lblBilabialVoicedImplosive, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.lblDentalAlveolarVoicedImplosive, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.lblPalatalVoicedImplosive, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.lblVelarVoicedImplosive, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.lblUvularVoicedImplosive, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBilabialVoicedImplosive, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnDentalAlveolarVoicedImplosive, 0, 1)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(118, 34)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(116, 161)
        Me.TableLayoutPanel5.TabIndex = 13
        '
        'btnUvularVoicedImplosive
        '
        Me.btnUvularVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUvularVoicedImplosive.FlatAppearance.BorderSize = 0
        Me.btnUvularVoicedImplosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUvularVoicedImplosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUvularVoicedImplosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUvularVoicedImplosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUvularVoicedImplosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUvularVoicedImplosive.Location = New System.Drawing.Point(0, 128)
        Me.btnUvularVoicedImplosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUvularVoicedImplosive.Name = "btnUvularVoicedImplosive"
        Me.btnUvularVoicedImplosive.Size = New System.Drawing.Size(27, 33)
        Me.btnUvularVoicedImplosive.TabIndex = 41
        Me.btnUvularVoicedImplosive.Text = "ʛ"
        Me.btnUvularVoicedImplosive.UseVisualStyleBackColor = True
        '
        'btnVelarVoicedImplosive
        '
        Me.btnVelarVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVelarVoicedImplosive.FlatAppearance.BorderSize = 0
        Me.btnVelarVoicedImplosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarVoicedImplosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarVoicedImplosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarVoicedImplosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVelarVoicedImplosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVelarVoicedImplosive.Location = New System.Drawing.Point(0, 96)
        Me.btnVelarVoicedImplosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVelarVoicedImplosive.Name = "btnVelarVoicedImplosive"
        Me.btnVelarVoicedImplosive.Size = New System.Drawing.Size(27, 32)
        Me.btnVelarVoicedImplosive.TabIndex = 41
        Me.btnVelarVoicedImplosive.Text = "ɠ"
        Me.btnVelarVoicedImplosive.UseVisualStyleBackColor = True
        '
        'btnPalatalVoicedImplosive
        '
        Me.btnPalatalVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPalatalVoicedImplosive.FlatAppearance.BorderSize = 0
        Me.btnPalatalVoicedImplosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatalVoicedImplosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatalVoicedImplosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatalVoicedImplosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPalatalVoicedImplosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnPalatalVoicedImplosive.Location = New System.Drawing.Point(0, 64)
        Me.btnPalatalVoicedImplosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPalatalVoicedImplosive.Name = "btnPalatalVoicedImplosive"
        Me.btnPalatalVoicedImplosive.Size = New System.Drawing.Size(27, 32)
        Me.btnPalatalVoicedImplosive.TabIndex = 41
        Me.btnPalatalVoicedImplosive.Text = "ʄ"
        Me.btnPalatalVoicedImplosive.UseVisualStyleBackColor = True
        '
        'lblBilabialVoicedImplosive
        '
        Me.lblBilabialVoicedImplosive.AutoSize = True
        Me.lblBilabialVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBilabialVoicedImplosive.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblBilabialVoicedImplosive.Location = New System.Drawing.Point(30, 0)
        Me.lblBilabialVoicedImplosive.Name = "lblBilabialVoicedImplosive"
        Me.lblBilabialVoicedImplosive.Size = New System.Drawing.Size(83, 32)
        Me.lblBilabialVoicedImplosive.TabIndex = 0
        Me.lblBilabialVoicedImplosive.Text = "Bilabial"
        Me.lblBilabialVoicedImplosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDentalAlveolarVoicedImplosive
        '
        Me.lblDentalAlveolarVoicedImplosive.AutoSize = True
        Me.lblDentalAlveolarVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDentalAlveolarVoicedImplosive.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblDentalAlveolarVoicedImplosive.Location = New System.Drawing.Point(30, 32)
        Me.lblDentalAlveolarVoicedImplosive.Name = "lblDentalAlveolarVoicedImplosive"
        Me.lblDentalAlveolarVoicedImplosive.Size = New System.Drawing.Size(83, 32)
        Me.lblDentalAlveolarVoicedImplosive.TabIndex = 1
        Me.lblDentalAlveolarVoicedImplosive.Text = "Dental/alveolar"
        Me.lblDentalAlveolarVoicedImplosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPalatalVoicedImplosive
        '
        Me.lblPalatalVoicedImplosive.AutoSize = True
        Me.lblPalatalVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPalatalVoicedImplosive.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPalatalVoicedImplosive.Location = New System.Drawing.Point(30, 64)
        Me.lblPalatalVoicedImplosive.Name = "lblPalatalVoicedImplosive"
        Me.lblPalatalVoicedImplosive.Size = New System.Drawing.Size(83, 32)
        Me.lblPalatalVoicedImplosive.TabIndex = 2
        Me.lblPalatalVoicedImplosive.Text = "Palatal"
        Me.lblPalatalVoicedImplosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVelarVoicedImplosive
        '
        Me.lblVelarVoicedImplosive.AutoSize = True
        Me.lblVelarVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVelarVoicedImplosive.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVelarVoicedImplosive.Location = New System.Drawing.Point(30, 96)
        Me.lblVelarVoicedImplosive.Name = "lblVelarVoicedImplosive"
        Me.lblVelarVoicedImplosive.Size = New System.Drawing.Size(83, 32)
        Me.lblVelarVoicedImplosive.TabIndex = 3
        Me.lblVelarVoicedImplosive.Text = "Velar"
        Me.lblVelarVoicedImplosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUvularVoicedImplosive
        '
        Me.lblUvularVoicedImplosive.AutoSize = True
        Me.lblUvularVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUvularVoicedImplosive.Location = New System.Drawing.Point(30, 128)
        Me.lblUvularVoicedImplosive.Name = "lblUvularVoicedImplosive"
        Me.lblUvularVoicedImplosive.Size = New System.Drawing.Size(83, 33)
        Me.lblUvularVoicedImplosive.TabIndex = 4
        Me.lblUvularVoicedImplosive.Text = "Uvular"
        Me.lblUvularVoicedImplosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
