Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        'btnNonSyllabicDiacritic
        '
        Me.btnNonSyllabicDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNonSyllabicDiacritic.FlatAppearance.BorderSize = 0
        Me.btnNonSyllabicDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNonSyllabicDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNonSyllabicDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNonSyllabicDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonSyllabicDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNonSyllabicDiacritic.Location = New System.Drawing.Point(1, 331)
        Me.btnNonSyllabicDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNonSyllabicDiacritic.Name = "btnNonSyllabicDiacritic"
        Me.btnNonSyllabicDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnNonSyllabicDiacritic.TabIndex = 115
        Me.btnNonSyllabicDiacritic.Text = " ̯"
        Me.btnNonSyllabicDiacritic.UseVisualStyleBackColor = True
        '
        'btnCreakyVoicedDiacritic
        '
        Me.btnCreakyVoicedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCreakyVoicedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnCreakyVoicedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCreakyVoicedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCreakyVoicedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCreakyVoicedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreakyVoicedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCreakyVoicedDiacritic.Location = New System.Drawing.Point(120, 34)
        Me.btnCreakyVoicedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCreakyVoicedDiacritic.Name = "btnCreakyVoicedDiacritic"
        Me.btnCreakyVoicedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnCreakyVoicedDiacritic.TabIndex = 62
        Me.btnCreakyVoicedDiacritic.Text = " ̰"
        Me.btnCreakyVoicedDiacritic.UseVisualStyleBackColor = True
        '
        'btnBreathyVoicedDiacritic
        '
        Me.btnBreathyVoicedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBreathyVoicedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnBreathyVoicedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBreathyVoicedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBreathyVoicedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBreathyVoicedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBreathyVoicedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBreathyVoicedDiacritic.Location = New System.Drawing.Point(120, 1)
        Me.btnBreathyVoicedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBreathyVoicedDiacritic.Name = "btnBreathyVoicedDiacritic"
        Me.btnBreathyVoicedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnBreathyVoicedDiacritic.TabIndex = 62
        Me.btnBreathyVoicedDiacritic.Text = " ̤"
        Me.btnBreathyVoicedDiacritic.UseVisualStyleBackColor = True
        '
        'btnSyllabicDiacritic
        '
        Me.btnSyllabicDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSyllabicDiacritic.FlatAppearance.BorderSize = 0
        Me.btnSyllabicDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSyllabicDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSyllabicDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSyllabicDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSyllabicDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnSyllabicDiacritic.Location = New System.Drawing.Point(1, 298)
        Me.btnSyllabicDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSyllabicDiacritic.Name = "btnSyllabicDiacritic"
        Me.btnSyllabicDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnSyllabicDiacritic.TabIndex = 62
        Me.btnSyllabicDiacritic.Text = " ̩"
        Me.btnSyllabicDiacritic.UseVisualStyleBackColor = True
        '
        'btnMidCentralizedDiacritic
        '
        Me.btnMidCentralizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMidCentralizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnMidCentralizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidCentralizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidCentralizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidCentralizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMidCentralizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMidCentralizedDiacritic.Location = New System.Drawing.Point(1, 265)
        Me.btnMidCentralizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMidCentralizedDiacritic.Name = "btnMidCentralizedDiacritic"
        Me.btnMidCentralizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnMidCentralizedDiacritic.TabIndex = 62
        Me.btnMidCentralizedDiacritic.Text = " ̽"
        Me.btnMidCentralizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnCentralizedDiacritic
        '
        Me.btnCentralizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCentralizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnCentralizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCentralizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCentralizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCentralizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCentralizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCentralizedDiacritic.Location = New System.Drawing.Point(1, 232)
        Me.btnCentralizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCentralizedDiacritic.Name = "btnCentralizedDiacritic"
        Me.btnCentralizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnCentralizedDiacritic.TabIndex = 62
        Me.btnCentralizedDiacritic.Text = " ̈"
        Me.btnCentralizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnRetractedDiacritic
        '
        Me.btnRetractedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRetractedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnRetractedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRetractedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRetractedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRetractedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRetractedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRetractedDiacritic.Location = New System.Drawing.Point(1, 199)
        Me.btnRetractedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRetractedDiacritic.Name = "btnRetractedDiacritic"
        Me.btnRetractedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnRetractedDiacritic.TabIndex = 62
        Me.btnRetractedDiacritic.Text = " ̠"
        Me.btnRetractedDiacritic.UseVisualStyleBackColor = True
        '
        'btnAdvancedDiacritic
        '
        Me.btnAdvancedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdvancedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnAdvancedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdvancedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdvancedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdvancedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdvancedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnAdvancedDiacritic.Location = New System.Drawing.Point(1, 166)
        Me.btnAdvancedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdvancedDiacritic.Name = "btnAdvancedDiacritic"
        Me.btnAdvancedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnAdvancedDiacritic.TabIndex = 62
        Me.btnAdvancedDiacritic.Text = " ̟"
        Me.btnAdvancedDiacritic.UseVisualStyleBackColor = True
        '
        'btnLessRoundedDiacritic
        '
        Me.btnLessRoundedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLessRoundedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLessRoundedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLessRoundedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLessRoundedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLessRoundedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLessRoundedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLessRoundedDiacritic.Location = New System.Drawing.Point(1, 133)
        Me.btnLessRoundedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLessRoundedDiacritic.Name = "btnLessRoundedDiacritic"
        Me.btnLessRoundedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnLessRoundedDiacritic.TabIndex = 62
        Me.btnLessRoundedDiacritic.Text = " ̜"
        Me.btnLessRoundedDiacritic.UseVisualStyleBackColor = True
        '
        'btnMoreRoundedDiacritic
        '
        Me.btnMoreRoundedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMoreRoundedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnMoreRoundedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMoreRoundedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMoreRoundedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMoreRoundedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoreRoundedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMoreRoundedDiacritic.Location = New System.Drawing.Point(1, 100)
        Me.btnMoreRoundedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMoreRoundedDiacritic.Name = "btnMoreRoundedDiacritic"
        Me.btnMoreRoundedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnMoreRoundedDiacritic.TabIndex = 62
        Me.btnMoreRoundedDiacritic.Text = " ̹"
        Me.btnMoreRoundedDiacritic.UseVisualStyleBackColor = True
        '
        'btnAspiratedDiacritic
        '
        Me.btnAspiratedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAspiratedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnAspiratedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAspiratedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAspiratedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAspiratedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAspiratedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnAspiratedDiacritic.Location = New System.Drawing.Point(1, 67)
        Me.btnAspiratedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAspiratedDiacritic.Name = "btnAspiratedDiacritic"
        Me.btnAspiratedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnAspiratedDiacritic.TabIndex = 62
        Me.btnAspiratedDiacritic.Text = "ʰ"
        Me.btnAspiratedDiacritic.UseVisualStyleBackColor = True
        '
        'btnVoicedDiacritic
        '
        Me.btnVoicedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnVoicedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedDiacritic.Location = New System.Drawing.Point(1, 34)
        Me.btnVoicedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedDiacritic.Name = "btnVoicedDiacritic"
        Me.btnVoicedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnVoicedDiacritic.TabIndex = 62
        Me.btnVoicedDiacritic.Text = " ̬"
        Me.btnVoicedDiacritic.UseVisualStyleBackColor = True
        '
        'btnVoicelessDiacritic
        '
        Me.btnVoicelessDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicelessDiacritic.FlatAppearance.BorderSize = 0
        Me.btnVoicelessDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessDiacritic.Location = New System.Drawing.Point(1, 1)
        Me.btnVoicelessDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessDiacritic.Name = "btnVoicelessDiacritic"
        Me.btnVoicelessDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnVoicelessDiacritic.TabIndex = 61
        Me.btnVoicelessDiacritic.Text = " ̥ "
        Me.btnVoicelessDiacritic.UseVisualStyleBackColor = True
        '
        'btnLinguolabialDiacritic
        '
        Me.btnLinguolabialDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLinguolabialDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLinguolabialDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLinguolabialDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLinguolabialDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLinguolabialDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLinguolabialDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLinguolabialDiacritic.Location = New System.Drawing.Point(120, 67)
        Me.btnLinguolabialDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLinguolabialDiacritic.Name = "btnLinguolabialDiacritic"
        Me.btnLinguolabialDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnLinguolabialDiacritic.TabIndex = 63
        Me.btnLinguolabialDiacritic.Text = " ̼ "
        Me.btnLinguolabialDiacritic.UseVisualStyleBackColor = True
        '
        'btnLabalizedDiacritic
        '
        Me.btnLabalizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLabalizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLabalizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLabalizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLabalizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLabalizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLabalizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLabalizedDiacritic.Location = New System.Drawing.Point(120, 100)
        Me.btnLabalizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLabalizedDiacritic.Name = "btnLabalizedDiacritic"
        Me.btnLabalizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnLabalizedDiacritic.TabIndex = 64
        Me.btnLabalizedDiacritic.Text = "ʷ"
        Me.btnLabalizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnPalatizedDiacritic
        '
        Me.btnPalatizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPalatizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnPalatizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPalatizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnPalatizedDiacritic.Location = New System.Drawing.Point(120, 133)
        Me.btnPalatizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPalatizedDiacritic.Name = "btnPalatizedDiacritic"
        Me.btnPalatizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnPalatizedDiacritic.TabIndex = 65
        Me.btnPalatizedDiacritic.Text = "ʲ"
        Me.btnPalatizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnVelarizedDiacritic
        '
        Me.btnVelarizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVelarizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnVelarizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVelarizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVelarizedDiacritic.Location = New System.Drawing.Point(120, 166)
        Me.btnVelarizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVelarizedDiacritic.Name = "btnVelarizedDiacritic"
        Me.btnVelarizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnVelarizedDiacritic.TabIndex = 66
        Me.btnVelarizedDiacritic.Text = "ˠ"
        Me.btnVelarizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnPharyngealizedDiacritic
        '
        Me.btnPharyngealizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPharyngealizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnPharyngealizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPharyngealizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPharyngealizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPharyngealizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPharyngealizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnPharyngealizedDiacritic.Location = New System.Drawing.Point(120, 199)
        Me.btnPharyngealizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPharyngealizedDiacritic.Name = "btnPharyngealizedDiacritic"
        Me.btnPharyngealizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnPharyngealizedDiacritic.TabIndex = 67
        Me.btnPharyngealizedDiacritic.Text = "ˁ"
        Me.btnPharyngealizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnVelarizedPharyngealizedDiacritic
        '
        Me.btnVelarizedPharyngealizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVelarizedPharyngealizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnVelarizedPharyngealizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarizedPharyngealizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarizedPharyngealizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVelarizedPharyngealizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVelarizedPharyngealizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVelarizedPharyngealizedDiacritic.Location = New System.Drawing.Point(120, 232)
        Me.btnVelarizedPharyngealizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVelarizedPharyngealizedDiacritic.Name = "btnVelarizedPharyngealizedDiacritic"
        Me.btnVelarizedPharyngealizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnVelarizedPharyngealizedDiacritic.TabIndex = 68
        Me.btnVelarizedPharyngealizedDiacritic.Text = " ̴ "
        Me.btnVelarizedPharyngealizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnRaisedDiacritic
        '
        Me.btnRaisedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRaisedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnRaisedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRaisedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRaisedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRaisedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRaisedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRaisedDiacritic.Location = New System.Drawing.Point(120, 265)
        Me.btnRaisedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRaisedDiacritic.Name = "btnRaisedDiacritic"
        Me.btnRaisedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnRaisedDiacritic.TabIndex = 69
        Me.btnRaisedDiacritic.Text = " ̝"
        Me.btnRaisedDiacritic.UseVisualStyleBackColor = True
        '
        'btnLoweredDiacritic
        '
        Me.btnLoweredDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoweredDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLoweredDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoweredDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoweredDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoweredDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoweredDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLoweredDiacritic.Location = New System.Drawing.Point(120, 298)
        Me.btnLoweredDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLoweredDiacritic.Name = "btnLoweredDiacritic"
        Me.btnLoweredDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnLoweredDiacritic.TabIndex = 70
        Me.btnLoweredDiacritic.Text = " ̞ "
        Me.btnLoweredDiacritic.UseVisualStyleBackColor = True
        '
        'btnDentalDiacritic
        '
        Me.btnDentalDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDentalDiacritic.FlatAppearance.BorderSize = 0
        Me.btnDentalDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDentalDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnDentalDiacritic.Location = New System.Drawing.Point(237, 1)
        Me.btnDentalDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDentalDiacritic.Name = "btnDentalDiacritic"
        Me.btnDentalDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnDentalDiacritic.TabIndex = 72
        Me.btnDentalDiacritic.Text = " ̪"
        Me.btnDentalDiacritic.UseVisualStyleBackColor = True
        '
        'btnApicalDiacritic
        '
        Me.btnApicalDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnApicalDiacritic.FlatAppearance.BorderSize = 0
        Me.btnApicalDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnApicalDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnApicalDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnApicalDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApicalDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnApicalDiacritic.Location = New System.Drawing.Point(237, 34)
        Me.btnApicalDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnApicalDiacritic.Name = "btnApicalDiacritic"
        Me.btnApicalDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnApicalDiacritic.TabIndex = 73
        Me.btnApicalDiacritic.Text = " ̺"
        Me.btnApicalDiacritic.UseVisualStyleBackColor = True
        '
        'btnLaminalDiacritic
        '
        Me.btnLaminalDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLaminalDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLaminalDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLaminalDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLaminalDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLaminalDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLaminalDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLaminalDiacritic.Location = New System.Drawing.Point(237, 67)
        Me.btnLaminalDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLaminalDiacritic.Name = "btnLaminalDiacritic"
        Me.btnLaminalDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnLaminalDiacritic.TabIndex = 74
        Me.btnLaminalDiacritic.Text = " ̻"
        Me.btnLaminalDiacritic.UseVisualStyleBackColor = True
        '
        'btnNasalizedDiacritic
        '
        Me.btnNasalizedDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNasalizedDiacritic.FlatAppearance.BorderSize = 0
        Me.btnNasalizedDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNasalizedDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNasalizedDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNasalizedDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNasalizedDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNasalizedDiacritic.Location = New System.Drawing.Point(237, 100)
        Me.btnNasalizedDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNasalizedDiacritic.Name = "btnNasalizedDiacritic"
        Me.btnNasalizedDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnNasalizedDiacritic.TabIndex = 75
        Me.btnNasalizedDiacritic.Text = " ̃"
        Me.btnNasalizedDiacritic.UseVisualStyleBackColor = True
        '
        'btnNasalReleaseDiacritic
        '
        Me.btnNasalReleaseDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNasalReleaseDiacritic.FlatAppearance.BorderSize = 0
        Me.btnNasalReleaseDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNasalReleaseDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNasalReleaseDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNasalReleaseDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNasalReleaseDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNasalReleaseDiacritic.Location = New System.Drawing.Point(237, 133)
        Me.btnNasalReleaseDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNasalReleaseDiacritic.Name = "btnNasalReleaseDiacritic"
        Me.btnNasalReleaseDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnNasalReleaseDiacritic.TabIndex = 76
        Me.btnNasalReleaseDiacritic.Text = "ⁿ"
        Me.btnNasalReleaseDiacritic.UseVisualStyleBackColor = True
        '
        'btnLateralReleaseDiacritic
        '
        Me.btnLateralReleaseDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLateralReleaseDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLateralReleaseDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLateralReleaseDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLateralReleaseDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLateralReleaseDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLateralReleaseDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLateralReleaseDiacritic.Location = New System.Drawing.Point(237, 166)
        Me.btnLateralReleaseDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLateralReleaseDiacritic.Name = "btnLateralReleaseDiacritic"
        Me.btnLateralReleaseDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnLateralReleaseDiacritic.TabIndex = 77
        Me.btnLateralReleaseDiacritic.Text = "ˡ"
        Me.btnLateralReleaseDiacritic.UseVisualStyleBackColor = True
        '
        'btnNoAudibleReleaseDiacritic
        '
        Me.btnNoAudibleReleaseDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNoAudibleReleaseDiacritic.FlatAppearance.BorderSize = 0
        Me.btnNoAudibleReleaseDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNoAudibleReleaseDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNoAudibleReleaseDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNoAudibleReleaseDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoAudibleReleaseDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNoAudibleReleaseDiacritic.Location = New System.Drawing.Point(237, 199)
        Me.btnNoAudibleReleaseDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNoAudibleReleaseDiacritic.Name = "btnNoAudibleReleaseDiacritic"
        Me.btnNoAudibleReleaseDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnNoAudibleReleaseDiacritic.TabIndex = 78
        Me.btnNoAudibleReleaseDiacritic.Text = " ̚"
        Me.btnNoAudibleReleaseDiacritic.UseVisualStyleBackColor = True
        '
        'btnAdvancedTongueRootDiacritic
        '
        Me.btnAdvancedTongueRootDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdvancedTongueRootDiacritic.FlatAppearance.BorderSize = 0
        Me.btnAdvancedTongueRootDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdvancedTongueRootDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdvancedTongueRootDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdvancedTongueRootDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdvancedTongueRootDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnAdvancedTongueRootDiacritic.Location = New System.Drawing.Point(237, 265)
        Me.btnAdvancedTongueRootDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdvancedTongueRootDiacritic.Name = "btnAdvancedTongueRootDiacritic"
        Me.btnAdvancedTongueRootDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnAdvancedTongueRootDiacritic.TabIndex = 80
        Me.btnAdvancedTongueRootDiacritic.Text = " ̘"
        Me.btnAdvancedTongueRootDiacritic.UseVisualStyleBackColor = True
        '
        'btnRetractedTongueRootDiacritic
        '
        Me.btnRetractedTongueRootDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRetractedTongueRootDiacritic.FlatAppearance.BorderSize = 0
        Me.btnRetractedTongueRootDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRetractedTongueRootDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRetractedTongueRootDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRetractedTongueRootDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRetractedTongueRootDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRetractedTongueRootDiacritic.Location = New System.Drawing.Point(237, 298)
        Me.btnRetractedTongueRootDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRetractedTongueRootDiacritic.Name = "btnRetractedTongueRootDiacritic"
        Me.btnRetractedTongueRootDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnRetractedTongueRootDiacritic.TabIndex = 81
        Me.btnRetractedTongueRootDiacritic.Text = "  ̙"
        Me.btnRetractedTongueRootDiacritic.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label30.Location = New System.Drawing.Point(37, 1)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 32)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "Voiceless"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label31.Location = New System.Drawing.Point(37, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 32)
        Me.Label31.TabIndex = 84
        Me.Label31.Text = "Voiced"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label32.Location = New System.Drawing.Point(37, 67)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(79, 32)
        Me.Label32.TabIndex = 85
        Me.Label32.Text = "Aspirated"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label33.Location = New System.Drawing.Point(37, 100)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(79, 32)
        Me.Label33.TabIndex = 86
        Me.Label33.Text = "More rounded"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label34.Location = New System.Drawing.Point(37, 133)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 32)
        Me.Label34.TabIndex = 87
        Me.Label34.Text = "Less rounded"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label35.Location = New System.Drawing.Point(37, 166)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 32)
        Me.Label35.TabIndex = 88
        Me.Label35.Text = "Advanced"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label36.Location = New System.Drawing.Point(37, 199)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 32)
        Me.Label36.TabIndex = 89
        Me.Label36.Text = "Retracted"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label37.Location = New System.Drawing.Point(37, 232)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 32)
        Me.Label37.TabIndex = 90
        Me.Label37.Text = "Centralized"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label38.Location = New System.Drawing.Point(37, 265)
        Me.Label38.Name = "Label38"
    End Sub

End Class
