Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        
        Me.Panel3.Controls.Add(Me.panVowels)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.lblVowels)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel8)
        Me.Panel3.Controls.Add(Me.lblOtherSymbols)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(702, 647)
        Me.Panel3.TabIndex = 59
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label25.Location = New System.Drawing.Point(12, 1184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(419, 14)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "Written by Sam Taylor: sam.taylor@mail.example  -  IPA as published & revised to" & _
            " 2005"
        Me.Label25.UseMnemonic = False
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 6
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label69, 4, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.btnGlobalFallSymbol, 3, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label68, 4, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.btnGlobalRiseSymbol, 3, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.btnRisingFallingDiacritic, 3, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.BtnLowRisingDiacritic, 3, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.btnHighRisingDiacritic, 3, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.btnFallingDiacritic, 3, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnRisingDiacritic, 3, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label67, 2, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.btnExtraLowSymbol, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label66, 2, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.btnLowSymbol, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label65, 2, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.btnMidSymbol, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label63, 2, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnHighSymbol, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label62, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.btnExtraHighSymbol, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label64, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label93, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.btnUpstepSymbol, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.btnDownstepSymbol, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.btnExtraLowDiacritic, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.btnLowDiacritic, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.btnMidDiacritic, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.btnHighDiacritic, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnExtraHighDiacritic, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.btnRisingSymbol, 4, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.btnFallingSymbol, 4, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnHighRisingSymbol, 4, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.btnLowRisingSymbol, 4, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.btnRisingFallingSymbol, 4, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label70, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.Label71, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label85, 5, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label86, 5, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label87, 5, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label88, 5, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label89, 5, 5)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(473, 943)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 8
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(203, 265)
        Me.TableLayoutPanel11.TabIndex = 62
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.Label69, 2)
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label69.Location = New System.Drawing.Point(128, 232)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(76, 32)
        Me.Label69.TabIndex = 130
        Me.Label69.Text = "Global fall"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGlobalFallSymbol
        '
        Me.btnGlobalFallSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGlobalFallSymbol.FlatAppearance.BorderSize = 0
        Me.btnGlobalFallSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGlobalFallSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGlobalFallSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGlobalFallSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGlobalFallSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnGlobalFallSymbol.Location = New System.Drawing.Point(97, 232)
        Me.btnGlobalFallSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGlobalFallSymbol.Name = "btnGlobalFallSymbol"
        Me.btnGlobalFallSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnGlobalFallSymbol.TabIndex = 129
        Me.btnGlobalFallSymbol.Text = "↘ "
        Me.btnGlobalFallSymbol.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.Label68, 2)
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label68.Location = New System.Drawing.Point(128, 199)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(76, 32)
        Me.Label68.TabIndex = 128
        Me.Label68.Text = "Global rise"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGlobalRiseSymbol
        '
        Me.btnGlobalRiseSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGlobalRiseSymbol.FlatAppearance.BorderSize = 0
        Me.btnGlobalRiseSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGlobalRiseSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGlobalRiseSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGlobalRiseSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGlobalRiseSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnGlobalRiseSymbol.Location = New System.Drawing.Point(97, 199)
        Me.btnGlobalRiseSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGlobalRiseSymbol.Name = "btnGlobalRiseSymbol"
        Me.btnGlobalRiseSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnGlobalRiseSymbol.TabIndex = 127
        Me.btnGlobalRiseSymbol.Text = "↗"
        Me.btnGlobalRiseSymbol.UseVisualStyleBackColor = True
        '
        'btnRisingFallingDiacritic
        '
        Me.btnRisingFallingDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRisingFallingDiacritic.FlatAppearance.BorderSize = 0
        Me.btnRisingFallingDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingFallingDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingFallingDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingFallingDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRisingFallingDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRisingFallingDiacritic.Location = New System.Drawing.Point(97, 166)
        Me.btnRisingFallingDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRisingFallingDiacritic.Name = "btnRisingFallingDiacritic"
        Me.btnRisingFallingDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnRisingFallingDiacritic.TabIndex = 126
        Me.btnRisingFallingDiacritic.Text = " ᷈"
        Me.btnRisingFallingDiacritic.UseVisualStyleBackColor = True
        '
        'BtnLowRisingDiacritic
        '
        Me.BtnLowRisingDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnLowRisingDiacritic.FlatAppearance.BorderSize = 0
        Me.BtnLowRisingDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnLowRisingDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnLowRisingDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnLowRisingDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLowRisingDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.BtnLowRisingDiacritic.Location = New System.Drawing.Point(97, 133)
        Me.BtnLowRisingDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnLowRisingDiacritic.Name = "BtnLowRisingDiacritic"
        Me.BtnLowRisingDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.BtnLowRisingDiacritic.TabIndex = 125
        Me.BtnLowRisingDiacritic.Text = " ᷅"
        Me.BtnLowRisingDiacritic.UseVisualStyleBackColor = True
        '
        'btnHighRisingDiacritic
        '
        Me.btnHighRisingDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHighRisingDiacritic.FlatAppearance.BorderSize = 0
        Me.btnHighRisingDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighRisingDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighRisingDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighRisingDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHighRisingDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnHighRisingDiacritic.Location = New System.Drawing.Point(97, 100)
        Me.btnHighRisingDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHighRisingDiacritic.Name = "btnHighRisingDiacritic"
        Me.btnHighRisingDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnHighRisingDiacritic.TabIndex = 124
        Me.btnHighRisingDiacritic.Text = " ᷄"
        Me.btnHighRisingDiacritic.UseVisualStyleBackColor = True
        '
        'btnFallingDiacritic
        '
        Me.btnFallingDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFallingDiacritic.FlatAppearance.BorderSize = 0
        Me.btnFallingDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFallingDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFallingDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFallingDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFallingDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnFallingDiacritic.Location = New System.Drawing.Point(97, 67)
        Me.btnFallingDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFallingDiacritic.Name = "btnFallingDiacritic"
        Me.btnFallingDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnFallingDiacritic.TabIndex = 123
        Me.btnFallingDiacritic.Text = " ̂"
        Me.btnFallingDiacritic.UseVisualStyleBackColor = True
        '
        'btnRisingDiacritic
        '
        Me.btnRisingDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRisingDiacritic.FlatAppearance.BorderSize = 0
        Me.btnRisingDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRisingDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRisingDiacritic.Location = New System.Drawing.Point(97, 34)
        Me.btnRisingDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRisingDiacritic.Name = "btnRisingDiacritic"
        Me.btnRisingDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnRisingDiacritic.TabIndex = 122
        Me.btnRisingDiacritic.Text = " ̌"
        Me.btnRisingDiacritic.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label67.Location = New System.Drawing.Point(60, 166)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(33, 32)
        Me.Label67.TabIndex = 121
        Me.Label67.Text = "Extra low"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExtraLowSymbol
        '
        Me.btnExtraLowSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExtraLowSymbol.FlatAppearance.BorderSize = 0
        Me.btnExtraLowSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraLowSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraLowSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraLowSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtraLowSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnExtraLowSymbol.Location = New System.Drawing.Point(29, 166)
        Me.btnExtraLowSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtraLowSymbol.Name = "btnExtraLowSymbol"
        Me.btnExtraLowSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnExtraLowSymbol.TabIndex = 120
        Me.btnExtraLowSymbol.Text = "˩"
        Me.btnExtraLowSymbol.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label66.Location = New System.Drawing.Point(60, 133)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(33, 32)
        Me.Label66.TabIndex = 119
        Me.Label66.Text = "Low"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLowSymbol
        '
        Me.btnLowSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLowSymbol.FlatAppearance.BorderSize = 0
        Me.btnLowSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLowSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLowSymbol.Location = New System.Drawing.Point(29, 133)
        Me.btnLowSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLowSymbol.Name = "btnLowSymbol"
        Me.btnLowSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnLowSymbol.TabIndex = 118
        Me.btnLowSymbol.Text = "˨"
        Me.btnLowSymbol.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label65.Location = New System.Drawing.Point(60, 100)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(33, 32)
        Me.Label65.TabIndex = 117
        Me.Label65.Text = "Mid"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMidSymbol
        '
        Me.btnMidSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMidSymbol.FlatAppearance.BorderSize = 0
        Me.btnMidSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMidSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMidSymbol.Location = New System.Drawing.Point(29, 100)
        Me.btnMidSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMidSymbol.Name = "btnMidSymbol"
        Me.btnMidSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnMidSymbol.TabIndex = 116
        Me.btnMidSymbol.Text = "˧"
        Me.btnMidSymbol.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label63.Location = New System.Drawing.Point(60, 67)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(33, 32)
        Me.Label63.TabIndex = 115
        Me.Label63.Text = "High"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHighSymbol
        '
        Me.btnHighSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHighSymbol.FlatAppearance.BorderSize = 0
        Me.btnHighSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHighSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnHighSymbol.Location = New System.Drawing.Point(29, 67)
        Me.btnHighSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHighSymbol.Name = "btnHighSymbol"
        Me.btnHighSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnHighSymbol.TabIndex = 114
        Me.btnHighSymbol.Text = "˦"
        Me.btnHighSymbol.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label62.Location = New System.Drawing.Point(60, 34)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 32)
        Me.Label62.TabIndex = 113
        Me.Label62.Text = "Extra high"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExtraHighSymbol
        '
        Me.btnExtraHighSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExtraHighSymbol.FlatAppearance.BorderSize = 0
        Me.btnExtraHighSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraHighSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraHighSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraHighSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtraHighSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnExtraHighSymbol.Location = New System.Drawing.Point(29, 34)
        Me.btnExtraHighSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtraHighSymbol.Name = "btnExtraHighSymbol"
        Me.btnExtraHighSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnExtraHighSymbol.TabIndex = 112
        Me.btnExtraHighSymbol.Text = "˥"
        Me.btnExtraHighSymbol.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.Label64, 3)
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Location = New System.Drawing.Point(100, 1)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(104, 32)
        Me.Label64.TabIndex = 63
        Me.Label64.Text = "CONTOUR"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.Label93, 3)
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Location = New System.Drawing.Point(4, 1)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(89, 32)
        Me.Label93.TabIndex = 63
        Me.Label93.Text = "LEVEL"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUpstepSymbol
        '
        Me.btnUpstepSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpstepSymbol.FlatAppearance.BorderSize = 0
        Me.btnUpstepSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpstepSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpstepSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpstepSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpstepSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUpstepSymbol.Location = New System.Drawing.Point(1, 232)
        Me.btnUpstepSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUpstepSymbol.Name = "btnUpstepSymbol"
        Me.btnUpstepSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnUpstepSymbol.TabIndex = 62
        Me.btnUpstepSymbol.Text = "↑"
        Me.btnUpstepSymbol.UseVisualStyleBackColor = True
        '
        'btnDownstepSymbol
        '
        Me.btnDownstepSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDownstepSymbol.FlatAppearance.BorderSize = 0
        Me.btnDownstepSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDownstepSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDownstepSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDownstepSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownstepSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnDownstepSymbol.Location = New System.Drawing.Point(1, 199)
        Me.btnDownstepSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDownstepSymbol.Name = "btnDownstepSymbol"
        Me.btnDownstepSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnDownstepSymbol.TabIndex = 62
        Me.btnDownstepSymbol.Text = "↓"
        Me.btnDownstepSymbol.UseVisualStyleBackColor = True
        '
        'btnExtraLowDiacritic
        '
        Me.btnExtraLowDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExtraLowDiacritic.FlatAppearance.BorderSize = 0
        Me.btnExtraLowDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraLowDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraLowDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraLowDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtraLowDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnExtraLowDiacritic.Location = New System.Drawing.Point(1, 166)
        Me.btnExtraLowDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtraLowDiacritic.Name = "btnExtraLowDiacritic"
        Me.btnExtraLowDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnExtraLowDiacritic.TabIndex = 62
        Me.btnExtraLowDiacritic.Text = " ̏ "
        Me.btnExtraLowDiacritic.UseVisualStyleBackColor = True
        '
        'btnLowDiacritic
        '
        Me.btnLowDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLowDiacritic.FlatAppearance.BorderSize = 0
        Me.btnLowDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLowDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLowDiacritic.Location = New System.Drawing.Point(1, 133)
        Me.btnLowDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLowDiacritic.Name = "btnLowDiacritic"
        Me.btnLowDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnLowDiacritic.TabIndex = 62
        Me.btnLowDiacritic.Text = " ̀"
        Me.btnLowDiacritic.UseVisualStyleBackColor = True
        '
        'btnMidDiacritic
        '
        Me.btnMidDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMidDiacritic.FlatAppearance.BorderSize = 0
        Me.btnMidDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMidDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMidDiacritic.Location = New System.Drawing.Point(1, 100)
        Me.btnMidDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMidDiacritic.Name = "btnMidDiacritic"
        Me.btnMidDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnMidDiacritic.TabIndex = 62
        Me.btnMidDiacritic.Text = " ̄"
        Me.btnMidDiacritic.UseVisualStyleBackColor = True
        '
        'btnHighDiacritic
        '
        Me.btnHighDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHighDiacritic.FlatAppearance.BorderSize = 0
        Me.btnHighDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHighDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnHighDiacritic.Location = New System.Drawing.Point(1, 67)
        Me.btnHighDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHighDiacritic.Name = "btnHighDiacritic"
        Me.btnHighDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnHighDiacritic.TabIndex = 62
        Me.btnHighDiacritic.Text = " ́"
        Me.btnHighDiacritic.UseVisualStyleBackColor = True
        '
        'btnExtraHighDiacritic
        '
        Me.btnExtraHighDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExtraHighDiacritic.FlatAppearance.BorderSize = 0
        Me.btnExtraHighDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraHighDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraHighDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraHighDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtraHighDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnExtraHighDiacritic.Location = New System.Drawing.Point(1, 34)
        Me.btnExtraHighDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtraHighDiacritic.Name = "btnExtraHighDiacritic"
        Me.btnExtraHighDiacritic.Size = New System.Drawing.Size(27, 32)
        Me.btnExtraHighDiacritic.TabIndex = 62
        Me.btnExtraHighDiacritic.Text = " ̋"
        Me.btnExtraHighDiacritic.UseVisualStyleBackColor = True
        '
        'btnRisingSymbol
        '
        Me.btnRisingSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRisingSymbol.FlatAppearance.BorderSize = 0
        Me.btnRisingSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRisingSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRisingSymbol.Location = New System.Drawing.Point(125, 34)
        Me.btnRisingSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRisingSymbol.Name = "btnRisingSymbol"
        Me.btnRisingSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnRisingSymbol.TabIndex = 73
        Me.btnRisingSymbol.Text = "˩˥"
        Me.btnRisingSymbol.UseVisualStyleBackColor = True
        '
        'btnFallingSymbol
        '
        Me.btnFallingSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFallingSymbol.FlatAppearance.BorderSize = 0
        Me.btnFallingSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFallingSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFallingSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFallingSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFallingSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnFallingSymbol.Location = New System.Drawing.Point(125, 67)
        Me.btnFallingSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFallingSymbol.Name = "btnFallingSymbol"
        Me.btnFallingSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnFallingSymbol.TabIndex = 74
        Me.btnFallingSymbol.Text = "˥˩"
        Me.btnFallingSymbol.UseVisualStyleBackColor = True
        '
        'btnHighRisingSymbol
        '
        Me.btnHighRisingSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHighRisingSymbol.FlatAppearance.BorderSize = 0
        Me.btnHighRisingSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighRisingSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighRisingSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHighRisingSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHighRisingSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnHighRisingSymbol.Location = New System.Drawing.Point(125, 100)
        Me.btnHighRisingSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHighRisingSymbol.Name = "btnHighRisingSymbol"
        Me.btnHighRisingSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnHighRisingSymbol.TabIndex = 75
        Me.btnHighRisingSymbol.Text = "˦˥"
        Me.btnHighRisingSymbol.UseVisualStyleBackColor = True
        '
        'btnLowRisingSymbol
        '
        Me.btnLowRisingSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLowRisingSymbol.FlatAppearance.BorderSize = 0
        Me.btnLowRisingSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowRisingSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowRisingSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLowRisingSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLowRisingSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLowRisingSymbol.Location = New System.Drawing.Point(125, 133)
        Me.btnLowRisingSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLowRisingSymbol.Name = "btnLowRisingSymbol"
        Me.btnLowRisingSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnLowRisingSymbol.TabIndex = 76
        Me.btnLowRisingSymbol.Text = "˩˨"
        Me.btnLowRisingSymbol.UseVisualStyleBackColor = True
        '
        'btnRisingFallingSymbol
        '
        Me.btnRisingFallingSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRisingFallingSymbol.FlatAppearance.BorderSize = 0
        Me.btnRisingFallingSymbol.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingFallingSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingFallingSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRisingFallingSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRisingFallingSymbol.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRisingFallingSymbol.Location = New System.Drawing.Point(125, 166)
        Me.btnRisingFallingSymbol.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRisingFallingSymbol.Name = "btnRisingFallingSymbol"
        Me.btnRisingFallingSymbol.Size = New System.Drawing.Size(27, 32)
        Me.btnRisingFallingSymbol.TabIndex = 77
        Me.btnRisingFallingSymbol.Text = "˧˦˧"
        Me.btnRisingFallingSymbol.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.Label70, 2)
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label70.Location = New System.Drawing.Point(32, 199)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(61, 32)
        Me.Label70.TabIndex = 89
        Me.Label70.Text = "Downstep"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.Label71, 2)
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label71.Location = New System.Drawing.Point(32, 232)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(61, 32)
        Me.Label71.TabIndex = 90
        Me.Label71.Text = "Upstep"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label85.Location = New System.Drawing.Point(156, 34)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(48, 32)
        Me.Label85.TabIndex = 106
        Me.Label85.Text = "Rising"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label86.Location = New System.Drawing.Point(156, 67)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(48, 32)
        Me.Label86.TabIndex = 107
        Me.Label86.Text = "Falling"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label87.Location = New System.Drawing.Point(156, 100)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(48, 32)
        Me.Label87.TabIndex = 108
        Me.Label87.Text = "High rising"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label88.Location = New System.Drawing.Point(156, 133)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 32)
        Me.Label88.TabIndex = 109
        Me.Label88.Text = "Low rising"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label89.Location = New System.Drawing.Point(156, 166)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(48, 32)
        Me.Label89.TabIndex = 110
        Me.Label89.Text = "Rising- falling"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(471, 922)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(150, 18)
        Me.Label59.TabIndex = 61
        Me.Label59.Text = "TONES AND WORD ACCENT"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(11, 785)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 18)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "DIACRITICS"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 6
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel10.Controls.Add(Me.Label51, 3, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.btnRhoticityDiacritic, 2, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.Label40, 1, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.btnNonSyllabicDiacritic, 0, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.btnCreakyVoicedDiacritic, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.btnBreathyVoicedDiacritic, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnSyllabicDiacritic, 0, 9)
        Me.TableLayoutPanel10.Controls.Add(Me.btnMidCentralizedDiacritic, 0, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.btnCentralizedDiacritic, 0, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.btnRetractedDiacritic, 0, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAdvancedDiacritic, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.btnLessRoundedDiacritic, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.btnMoreRoundedDiacritic, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAspiratedDiacritic, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnVoicedDiacritic, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.btnVoicelessDiacritic, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnLinguolabialDiacritic, 2, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnLabalizedDiacritic, 2, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.btnPalatizedDiacritic, 2, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.btnVelarizedDiacritic, 2, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.btnPharyngealizedDiacritic, 2, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.btnVelarizedPharyngealizedDiacritic, 2, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.btnRaisedDiacritic, 2, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.btnLoweredDiacritic, 2, 9)
        Me.TableLayoutPanel10.Controls.Add(Me.btnDentalDiacritic, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.btnApicalDiacritic, 4, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.btnLaminalDiacritic, 4, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnNasalizedDiacritic, 4, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.btnNasalReleaseDiacritic, 4, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.btnLateralReleaseDiacritic, 4, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.btnNoAudibleReleaseDiacritic, 4, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.btnAdvancedTongueRootDiacritic, 4, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.btnRetractedTongueRootDiacritic, 4, 9)
        Me.TableLayoutPanel10.Controls.Add(Me.Label30, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label31, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label32, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label33, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label34, 1, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label35, 1, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Label36, 1, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.Label37, 1, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.Label38, 1, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.Label39, 1, 9)
        Me.TableLayoutPanel10.Controls.Add(Me.Label41, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label42, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label43, 3, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label44, 3, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label45, 3, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label46, 3, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Label47, 3, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.Label48, 3, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.Label49, 3, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.Label50, 3, 9)
        Me.TableLayoutPanel10.Controls.Add(Me.Label52, 5, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label53, 5, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label54, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label55, 5, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label56, 5, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label57, 5, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Label58, 5, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.Label60, 5, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.Label61, 5, 9)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(14, 806)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 12
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(448, 364)
        Me.TableLayoutPanel10.TabIndex = 59
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label51, 3)
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label51.Location = New System.Drawing.Point(156, 331)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(288, 32)
        Me.Label51.TabIndex = 118
        Me.Label51.Text = "Rhoticity"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRhoticityDiacritic
        '
        Me.btnRhoticityDiacritic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRhoticityDiacritic.FlatAppearance.BorderSize = 0
        Me.btnRhoticityDiacritic.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRhoticityDiacritic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRhoticityDiacritic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRhoticityDiacritic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRhoticityDiacritic.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnRhoticityDiacritic.Location = New System.Drawing.Point(120, 331)
        Me.btnRhoticityDiacritic.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRhoticityDiacritic.Name = "btnRhoticityDiacritic"
        Me.btnRhoticityDiacritic.Size = New System.Drawing.Size(32, 32)
        Me.btnRhoticityDiacritic.TabIndex = 117
        Me.btnRhoticityDiacritic.Text = "˞"
        Me.btnRhoticityDiacritic.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label40.Location = New System.Drawing.Point(37, 331)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(79, 32)
        Me.Label40.TabIndex = 116
        Me.Label40.Text = "Non-syllabic"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

    End Sub

End Class
