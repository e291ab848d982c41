Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.lblOpenMidVowels.Size = New System.Drawing.Size(56, 18)
        Me.lblOpenMidVowels.TabIndex = 2
        Me.lblOpenMidVowels.Text = "Open-mid"
        Me.lblCloseMidVowels.AutoSize = True
        Me.lblCloseMidVowels.Location = New System.Drawing.Point(9, 85)
        Me.lblCloseMidVowels.Name = "lblCloseMidVowels"
        Me.lblCloseMidVowels.Size = New System.Drawing.Size(55, 18)
        Me.lblCloseMidVowels.TabIndex = 1
        Me.lblCloseMidVowels.Text = "Close-mid"
        Me.lblCloseVowels.AutoSize = True
        Me.lblCloseVowels.Location = New System.Drawing.Point(9, 36)
        Me.lblCloseVowels.Name = "lblCloseVowels"
        Me.lblCloseVowels.Size = New System.Drawing.Size(33, 18)
        Me.lblCloseVowels.TabIndex = 0
        Me.lblCloseVowels.Text = "Close"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.IPAVowelGridGrey
        Me.PictureBox1.Location = New System.Drawing.Point(54, 35)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(206, 180)
        Me.PictureBox1.TabIndex = 65
        Me.PictureBox1.TabStop = False
        '
        'lblVowels
        '
        Me.lblVowels.AutoSize = True
        Me.lblVowels.Location = New System.Drawing.Point(389, 340)
        Me.lblVowels.Name = "lblVowels"
        Me.lblVowels.Size = New System.Drawing.Size(51, 18)
        Me.lblVowels.TabIndex = 14
        Me.lblVowels.Text = "VOWELS"
        '
        'lblOtherSymbols
        '
        Me.lblOtherSymbols.AutoSize = True
        Me.lblOtherSymbols.Location = New System.Drawing.Point(10, 561)
        Me.lblOtherSymbols.Name = "lblOtherSymbols"
        Me.lblOtherSymbols.Size = New System.Drawing.Size(97, 18)
        Me.lblOtherSymbols.TabIndex = 15
        Me.lblOtherSymbols.Text = "OTHER SYMBOLS"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.lblEpiglottalPlosive, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.lblVoicedEpiglottalFricative, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.lblVoicelessEpiglottalFricative, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.lblVoicedLabialPalatalApproximant, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.lblVoicedLabialVelarApproximant, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.lblVoicelessLabialVelarFricative, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnVoicelessLabialVelarFricative, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnVoicedLabialVelarApproximant, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.btnVoicedLabialPalatalApproximant, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.btnVoicelessEpiglottalFricative, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.btnVoicedEpiglottalFricative, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.btnEpiglottalPlosive, 0, 5)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(13, 582)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 7
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(189, 199)
        Me.TableLayoutPanel7.TabIndex = 16
        '
        'lblEpiglottalPlosive
        '
        Me.lblEpiglottalPlosive.AutoSize = True
        Me.lblEpiglottalPlosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEpiglottalPlosive.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblEpiglottalPlosive.Location = New System.Drawing.Point(32, 166)
        Me.lblEpiglottalPlosive.Name = "lblEpiglottalPlosive"
        Me.lblEpiglottalPlosive.Size = New System.Drawing.Size(155, 32)
        Me.lblEpiglottalPlosive.TabIndex = 52
        Me.lblEpiglottalPlosive.Text = "Epiglottal plosive"
        Me.lblEpiglottalPlosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVoicedEpiglottalFricative
        '
        Me.lblVoicedEpiglottalFricative.AutoSize = True
        Me.lblVoicedEpiglottalFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicedEpiglottalFricative.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicedEpiglottalFricative.Location = New System.Drawing.Point(32, 133)
        Me.lblVoicedEpiglottalFricative.Name = "lblVoicedEpiglottalFricative"
        Me.lblVoicedEpiglottalFricative.Size = New System.Drawing.Size(155, 32)
        Me.lblVoicedEpiglottalFricative.TabIndex = 51
        Me.lblVoicedEpiglottalFricative.Text = "Voiced epiglottal fricative"
        Me.lblVoicedEpiglottalFricative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVoicelessEpiglottalFricative
        '
        Me.lblVoicelessEpiglottalFricative.AutoSize = True
        Me.lblVoicelessEpiglottalFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicelessEpiglottalFricative.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicelessEpiglottalFricative.Location = New System.Drawing.Point(32, 100)
        Me.lblVoicelessEpiglottalFricative.Name = "lblVoicelessEpiglottalFricative"
        Me.lblVoicelessEpiglottalFricative.Size = New System.Drawing.Size(155, 32)
        Me.lblVoicelessEpiglottalFricative.TabIndex = 50
        Me.lblVoicelessEpiglottalFricative.Text = "Voiceless epiglottal fricative"
        Me.lblVoicelessEpiglottalFricative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVoicedLabialPalatalApproximant
        '
        Me.lblVoicedLabialPalatalApproximant.AutoSize = True
        Me.lblVoicedLabialPalatalApproximant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicedLabialPalatalApproximant.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicedLabialPalatalApproximant.Location = New System.Drawing.Point(32, 67)
        Me.lblVoicedLabialPalatalApproximant.Name = "lblVoicedLabialPalatalApproximant"
        Me.lblVoicedLabialPalatalApproximant.Size = New System.Drawing.Size(155, 32)
        Me.lblVoicedLabialPalatalApproximant.TabIndex = 49
        Me.lblVoicedLabialPalatalApproximant.Text = "Voiced labial-palatal approx."
        Me.lblVoicedLabialPalatalApproximant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVoicedLabialVelarApproximant
        '
        Me.lblVoicedLabialVelarApproximant.AutoSize = True
        Me.lblVoicedLabialVelarApproximant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicedLabialVelarApproximant.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicedLabialVelarApproximant.Location = New System.Drawing.Point(32, 34)
        Me.lblVoicedLabialVelarApproximant.Name = "lblVoicedLabialVelarApproximant"
        Me.lblVoicedLabialVelarApproximant.Size = New System.Drawing.Size(155, 32)
        Me.lblVoicedLabialVelarApproximant.TabIndex = 48
        Me.lblVoicedLabialVelarApproximant.Text = "Voiced labial-velar approximant"
        Me.lblVoicedLabialVelarApproximant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVoicelessLabialVelarFricative
        '
        Me.lblVoicelessLabialVelarFricative.AutoSize = True
        Me.lblVoicelessLabialVelarFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicelessLabialVelarFricative.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicelessLabialVelarFricative.Location = New System.Drawing.Point(32, 1)
        Me.lblVoicelessLabialVelarFricative.Name = "lblVoicelessLabialVelarFricative"
        Me.lblVoicelessLabialVelarFricative.Size = New System.Drawing.Size(155, 32)
        Me.lblVoicelessLabialVelarFricative.TabIndex = 47
        Me.lblVoicelessLabialVelarFricative.Text = "Voiceless labial-velar fricative"
        Me.lblVoicelessLabialVelarFricative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnVoicelessLabialVelarFricative
        '
        Me.btnVoicelessLabialVelarFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicelessLabialVelarFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicelessLabialVelarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessLabialVelarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessLabialVelarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessLabialVelarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessLabialVelarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessLabialVelarFricative.Location = New System.Drawing.Point(1, 1)
        Me.btnVoicelessLabialVelarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessLabialVelarFricative.Name = "btnVoicelessLabialVelarFricative"
        Me.btnVoicelessLabialVelarFricative.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicelessLabialVelarFricative.TabIndex = 41
        Me.btnVoicelessLabialVelarFricative.Text = "ʍ"
        Me.btnVoicelessLabialVelarFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedLabialVelarApproximant
        '
        Me.btnVoicedLabialVelarApproximant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicedLabialVelarApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedLabialVelarApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabialVelarApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabialVelarApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabialVelarApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedLabialVelarApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedLabialVelarApproximant.Location = New System.Drawing.Point(1, 34)
        Me.btnVoicedLabialVelarApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedLabialVelarApproximant.Name = "btnVoicedLabialVelarApproximant"
        Me.btnVoicedLabialVelarApproximant.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedLabialVelarApproximant.TabIndex = 42
        Me.btnVoicedLabialVelarApproximant.Text = "w"
        Me.btnVoicedLabialVelarApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicedLabialPalatalApproximant
        '
        Me.btnVoicedLabialPalatalApproximant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicedLabialPalatalApproximant.FlatAppearance.BorderSize = 0
        Me.btnVoicedLabialPalatalApproximant.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabialPalatalApproximant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabialPalatalApproximant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabialPalatalApproximant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedLabialPalatalApproximant.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedLabialPalatalApproximant.Location = New System.Drawing.Point(1, 67)
        Me.btnVoicedLabialPalatalApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedLabialPalatalApproximant.Name = "btnVoicedLabialPalatalApproximant"
        Me.btnVoicedLabialPalatalApproximant.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedLabialPalatalApproximant.TabIndex = 43
        Me.btnVoicedLabialPalatalApproximant.Text = "ɥ"
        Me.btnVoicedLabialPalatalApproximant.UseVisualStyleBackColor = True
        '
        'btnVoicelessEpiglottalFricative
        '
        Me.btnVoicelessEpiglottalFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicelessEpiglottalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicelessEpiglottalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessEpiglottalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessEpiglottalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessEpiglottalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessEpiglottalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessEpiglottalFricative.Location = New System.Drawing.Point(1, 100)
        Me.btnVoicelessEpiglottalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessEpiglottalFricative.Name = "btnVoicelessEpiglottalFricative"
        Me.btnVoicelessEpiglottalFricative.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicelessEpiglottalFricative.TabIndex = 44
        Me.btnVoicelessEpiglottalFricative.Text = "ʜ"
        Me.btnVoicelessEpiglottalFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedEpiglottalFricative
        '
        Me.btnVoicedEpiglottalFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicedEpiglottalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedEpiglottalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedEpiglottalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedEpiglottalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedEpiglottalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedEpiglottalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedEpiglottalFricative.Location = New System.Drawing.Point(1, 133)
        Me.btnVoicedEpiglottalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedEpiglottalFricative.Name = "btnVoicedEpiglottalFricative"
        Me.btnVoicedEpiglottalFricative.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedEpiglottalFricative.TabIndex = 45
        Me.btnVoicedEpiglottalFricative.Text = "ʢ"
        Me.btnVoicedEpiglottalFricative.UseVisualStyleBackColor = True
        '
        'btnEpiglottalPlosive
        '
        Me.btnEpiglottalPlosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEpiglottalPlosive.FlatAppearance.BorderSize = 0
        Me.btnEpiglottalPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEpiglottalPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEpiglottalPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEpiglottalPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEpiglottalPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnEpiglottalPlosive.Location = New System.Drawing.Point(1, 166)
        Me.btnEpiglottalPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEpiglottalPlosive.Name = "btnEpiglottalPlosive"
        Me.btnEpiglottalPlosive.Size = New System.Drawing.Size(27, 32)
        Me.btnEpiglottalPlosive.TabIndex = 46
        Me.btnEpiglottalPlosive.Text = "ʡ"
        Me.btnEpiglottalPlosive.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.Controls.Add(Me.btnVoicedAlveolarLateralFlap, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.btnVoicedAlveoloPalatalFricative, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblVoicelessPalatalVelarFricative, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.lblVoicedAlveolarLateralFlap, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.lblAlveoloPalatalFricatives, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.btnVoicelessAlveoloPalatalFricative, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.btnVoicelessPalatalVelarFricative, 0, 2)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(201, 582)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(182, 100)
        Me.TableLayoutPanel8.TabIndex = 53
        '
        'btnVoicedAlveolarLateralFlap
        '
        Me.btnVoicedAlveolarLateralFlap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicedAlveolarLateralFlap.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarLateralFlap.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralFlap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralFlap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarLateralFlap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarLateralFlap.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarLateralFlap.Location = New System.Drawing.Point(25, 34)
        Me.btnVoicedAlveolarLateralFlap.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarLateralFlap.Name = "btnVoicedAlveolarLateralFlap"
        Me.btnVoicedAlveolarLateralFlap.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarLateralFlap.TabIndex = 55
        Me.btnVoicedAlveolarLateralFlap.Text = "ɺ"
        Me.btnVoicedAlveolarLateralFlap.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveoloPalatalFricative
        '
        Me.btnVoicedAlveoloPalatalFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicedAlveoloPalatalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveoloPalatalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveoloPalatalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveoloPalatalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveoloPalatalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveoloPalatalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveoloPalatalFricative.Location = New System.Drawing.Point(25, 1)
        Me.btnVoicedAlveoloPalatalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveoloPalatalFricative.Name = "btnVoicedAlveoloPalatalFricative"
        Me.btnVoicedAlveoloPalatalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveoloPalatalFricative.TabIndex = 54
        Me.btnVoicedAlveoloPalatalFricative.Text = "ʑ"
        Me.btnVoicedAlveoloPalatalFricative.UseVisualStyleBackColor = True
        '
        'lblVoicelessPalatalVelarFricative
        '
        Me.lblVoicelessPalatalVelarFricative.AutoSize = True
        Me.lblVoicelessPalatalVelarFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicelessPalatalVelarFricative.Font = New System.Drawing.Font("Charis SIL", 8.25!)
        Me.lblVoicelessPalatalVelarFricative.Location = New System.Drawing.Point(52, 67)
        Me.lblVoicelessPalatalVelarFricative.Name = "lblVoicelessPalatalVelarFricative"
        Me.lblVoicelessPalatalVelarFricative.Size = New System.Drawing.Size(129, 32)
        Me.lblVoicelessPalatalVelarFricative.TabIndex = 49
        Me.lblVoicelessPalatalVelarFricative.Text = "Simultaneous ʃ and x"
        Me.lblVoicelessPalatalVelarFricative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVoicedAlveolarLateralFlap
        '
        Me.lblVoicedAlveolarLateralFlap.AutoSize = True
        Me.lblVoicedAlveolarLateralFlap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicedAlveolarLateralFlap.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicedAlveolarLateralFlap.Location = New System.Drawing.Point(52, 34)
        Me.lblVoicedAlveolarLateralFlap.Name = "lblVoicedAlveolarLateralFlap"
        Me.lblVoicedAlveolarLateralFlap.Size = New System.Drawing.Size(129, 32)
        Me.lblVoicedAlveolarLateralFlap.TabIndex = 48
        Me.lblVoicedAlveolarLateralFlap.Text = "Voicel alveolar lateral flap"
        Me.lblVoicedAlveolarLateralFlap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlveoloPalatalFricatives
        '
        Me.lblAlveoloPalatalFricatives.AutoSize = True
        Me.lblAlveoloPalatalFricatives.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlveoloPalatalFricatives.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblAlveoloPalatalFricatives.Location = New System.Drawing.Point(52, 1)
        Me.lblAlveoloPalatalFricatives.Name = "lblAlveoloPalatalFricatives"
        Me.lblAlveoloPalatalFricatives.Size = New System.Drawing.Size(129, 32)
        Me.lblAlveoloPalatalFricatives.TabIndex = 47
        Me.lblAlveoloPalatalFricatives.Text = "Alveolo-palatal fricatives"
        Me.lblAlveoloPalatalFricatives.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnVoicelessAlveoloPalatalFricative
        '
        Me.btnVoicelessAlveoloPalatalFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicelessAlveoloPalatalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicelessAlveoloPalatalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessAlveoloPalatalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessAlveoloPalatalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessAlveoloPalatalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessAlveoloPalatalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessAlveoloPalatalFricative.Location = New System.Drawing.Point(1, 1)
        Me.btnVoicelessAlveoloPalatalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessAlveoloPalatalFricative.Name = "btnVoicelessAlveoloPalatalFricative"
        Me.btnVoicelessAlveoloPalatalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicelessAlveoloPalatalFricative.TabIndex = 41
        Me.btnVoicelessAlveoloPalatalFricative.Text = "ɕ"
        Me.btnVoicelessAlveoloPalatalFricative.UseVisualStyleBackColor = True
        '
        'btnVoicelessPalatalVelarFricative
        '
        Me.btnVoicelessPalatalVelarFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVoicelessPalatalVelarFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicelessPalatalVelarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessPalatalVelarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessPalatalVelarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessPalatalVelarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessPalatalVelarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessPalatalVelarFricative.Location = New System.Drawing.Point(1, 67)
        Me.btnVoicelessPalatalVelarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessPalatalVelarFricative.Name = "btnVoicelessPalatalVelarFricative"
        Me.btnVoicelessPalatalVelarFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicelessPalatalVelarFricative.TabIndex = 43
        Me.btnVoicelessPalatalVelarFricative.Text = "ɧ"
        Me.btnVoicelessPalatalVelarFricative.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnTieBarBottom)
        Me.Panel1.Controls.Add(Me.btnTopTieBar)
        Me.Panel1.Controls.Add(Me.btnVoicelessAlveolarAffricate)
        Me.Panel1.Controls.Add(Me.btnVoicelessLabialVelarPlosive)
        Me.Panel1.Location = New System.Drawing.Point(226, 715)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(156, 66)
        Me.Panel1.TabIndex = 54
        '
        'btnTieBarBottom
        '
        Me.btnTieBarBottom.BackColor = System.Drawing.Color.Transparent
        Me.btnTieBarBottom.FlatAppearance.BorderSize = 0
        Me.btnTieBarBottom.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTieBarBottom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTieBarBottom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTieBarBottom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTieBarBottom.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnTieBarBottom.Location = New System.Drawing.Point(77, 17)
        Me.btnTieBarBottom.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTieBarBottom.Name = "btnTieBarBottom"
        Me.btnTieBarBottom.Size = New System.Drawing.Size(38, 32)
        Me.btnTieBarBottom.TabIndex = 58
        Me.btnTieBarBottom.Text = " ͜ "
        Me.btnTieBarBottom.UseVisualStyleBackColor = False
        '
        'btnTopTieBar
        '
        Me.btnTopTieBar.BackColor = System.Drawing.Color.Transparent
        Me.btnTopTieBar.FlatAppearance.BorderSize = 0
        Me.btnTopTieBar.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTopTieBar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTopTieBar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTopTieBar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTopTieBar.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnTopTieBar.Location = New System.Drawing.Point(5, 18)
        Me.btnTopTieBar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTopTieBar.Name = "btnTopTieBar"
        Me.btnTopTieBar.Size = New System.Drawing.Size(38, 30)
        Me.btnTopTieBar.TabIndex = 57
        Me.btnTopTieBar.Text = " ͡ "
        Me.btnTopTieBar.UseVisualStyleBackColor = False
        '
        'btnVoicelessAlveolarAffricate
        '
        Me.btnVoicelessAlveolarAffricate.BackColor = System.Drawing.Color.Transparent
        Me.btnVoicelessAlveolarAffricate.FlatAppearance.BorderSize = 0
        Me.btnVoicelessAlveolarAffricate.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessAlveolarAffricate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessAlveolarAffricate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessAlveolarAffricate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessAlveolarAffricate.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessAlveolarAffricate.Location = New System.Drawing.Point(109, 16)
        Me.btnVoicelessAlveolarAffricate.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessAlveolarAffricate.Name = "btnVoicelessAlveolarAffricate"
        Me.btnVoicelessAlveolarAffricate.Size = New System.Drawing.Size(38, 32)
        Me.btnVoicelessAlveolarAffricate.TabIndex = 56
        Me.btnVoicelessAlveolarAffricate.Text = "t͜s"
        Me.btnVoicelessAlveolarAffricate.UseVisualStyleBackColor = False
        '
        'btnVoicelessLabialVelarPlosive
        '
        Me.btnVoicelessLabialVelarPlosive.BackColor = System.Drawing.Color.Transparent
        Me.btnVoicelessLabialVelarPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicelessLabialVelarPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessLabialVelarPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessLabialVelarPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicelessLabialVelarPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicelessLabialVelarPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicelessLabialVelarPlosive.Location = New System.Drawing.Point(39, 17)
        Me.btnVoicelessLabialVelarPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicelessLabialVelarPlosive.Name = "btnVoicelessLabialVelarPlosive"
        Me.btnVoicelessLabialVelarPlosive.Size = New System.Drawing.Size(38, 32)
        Me.btnVoicelessLabialVelarPlosive.TabIndex = 55
        Me.btnVoicelessLabialVelarPlosive.Text = "k͡p"
        Me.btnVoicelessLabialVelarPlosive.UseVisualStyleBackColor = False
        '
        'lblAffricates
        '
        Me.lblAffricates.AutoSize = True
        Me.lblAffricates.Location = New System.Drawing.Point(223, 694)
        Me.lblAffricates.Name = "lblAffricates"
        Me.lblAffricates.Size = New System.Drawing.Size(71, 18)
        Me.lblAffricates.TabIndex = 55
        Me.lblAffricates.Text = "AFFRICATES"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.lblLinking, 1, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.lblSyllableBreak, 1, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.lblMajorGroup, 1, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.btnLinking, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.btnSyllableBreak, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.btnMajorGroup, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.lblMinorGroup, 1, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.lblExtraShort, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.lblHalfLong, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.lblLong, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.lblSecondaryStress, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.lblPrimaryStress, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.btnPrimaryStress, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.btnSecondaryStress, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.btnLong, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.btnHalfLong, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.btnExtraShort, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.btnMinorGroup, 0, 5)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(473, 619)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 9
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(203, 299)
        Me.TableLayoutPanel9.TabIndex = 56
        '
        'lblLinking
        '
        Me.lblLinking.AutoSize = True
        Me.lblLinking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLinking.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblLinking.Location = New System.Drawing.Point(32, 265)
        Me.lblLinking.Name = "lblLinking"
        Me.lblLinking.Size = New System.Drawing.Size(167, 33)
        Me.lblLinking.TabIndex = 63
        Me.lblLinking.Text = "Linking (absence of a break)"
        Me.lblLinking.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSyllableBreak
        '
        Me.lblSyllableBreak.AutoSize = True
        Me.lblSyllableBreak.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSyllableBreak.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblSyllableBreak.Location = New System.Drawing.Point(32, 232)
        Me.lblSyllableBreak.Name = "lblSyllableBreak"
        Me.lblSyllableBreak.Size = New System.Drawing.Size(167, 32)
        Me.lblSyllableBreak.TabIndex = 62
        Me.lblSyllableBreak.Text = "Syllable break"
        Me.lblSyllableBreak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMajorGroup
        '
        Me.lblMajorGroup.AutoSize = True
        Me.lblMajorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMajorGroup.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblMajorGroup.Location = New System.Drawing.Point(32, 199)
        Me.lblMajorGroup.Name = "lblMajorGroup"
        Me.lblMajorGroup.Size = New System.Drawing.Size(167, 32)
        Me.lblMajorGroup.TabIndex = 61
        Me.lblMajorGroup.Text = "Major (intonation) group"
        Me.lblMajorGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLinking
        '
        Me.btnLinking.FlatAppearance.BorderSize = 0
        Me.btnLinking.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLinking.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLinking.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLinking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLinking.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLinking.Location = New System.Drawing.Point(1, 265)
        Me.btnLinking.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLinking.Name = "btnLinking"
        Me.btnLinking.Size = New System.Drawing.Size(27, 32)
        Me.btnLinking.TabIndex = 60
        Me.btnLinking.Text = "‿"
        Me.btnLinking.UseVisualStyleBackColor = True
        '
        'btnSyllableBreak
        '
        Me.btnSyllableBreak.FlatAppearance.BorderSize = 0
        Me.btnSyllableBreak.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSyllableBreak.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSyllableBreak.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSyllableBreak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSyllableBreak.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnSyllableBreak.Location = New System.Drawing.Point(1, 232)
        Me.btnSyllableBreak.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSyllableBreak.Name = "btnSyllableBreak"
        Me.btnSyllableBreak.Size = New System.Drawing.Size(27, 32)
        Me.btnSyllableBreak.TabIndex = 60
        Me.btnSyllableBreak.Text = "."
        Me.btnSyllableBreak.UseVisualStyleBackColor = True
        '
        'btnMajorGroup
        '
        Me.btnMajorGroup.FlatAppearance.BorderSize = 0
        Me.btnMajorGroup.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMajorGroup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMajorGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMajorGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMajorGroup.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMajorGroup.Location = New System.Drawing.Point(1, 199)
        Me.btnMajorGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMajorGroup.Name = "btnMajorGroup"
        Me.btnMajorGroup.Size = New System.Drawing.Size(27, 32)
        Me.btnMajorGroup.TabIndex = 59
        Me.btnMajorGroup.Text = "‖"
        Me.btnMajorGroup.UseVisualStyleBackColor = True
        '
        'lblMinorGroup
        '
        Me.lblMinorGroup.AutoSize = True
        Me.lblMinorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMinorGroup.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblMinorGroup.Location = New System.Drawing.Point(32, 166)
        Me.lblMinorGroup.Name = "lblMinorGroup"
        Me.lblMinorGroup.Size = New System.Drawing.Size(167, 32)
        Me.lblMinorGroup.TabIndex = 52
        Me.lblMinorGroup.Text = "Minor (foot) group"
        Me.lblMinorGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblExtraShort
        '
        Me.lblExtraShort.AutoSize = True
        Me.lblExtraShort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtraShort.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblExtraShort.Location = New System.Drawing.Point(32, 133)
        Me.lblExtraShort.Name = "lblExtraShort"
        Me.lblExtraShort.Size = New System.Drawing.Size(167, 32)
        Me.lblExtraShort.TabIndex = 51
        Me.lblExtraShort.Text = "Extra-short"
        Me.lblExtraShort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHalfLong
        '
        Me.lblHalfLong.AutoSize = True
        Me.lblHalfLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHalfLong.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblHalfLong.Location = New System.Drawing.Point(32, 100)
        Me.lblHalfLong.Name = "lblHalfLong"
        Me.lblHalfLong.Size = New System.Drawing.Size(167, 32)
        Me.lblHalfLong.TabIndex = 50
        Me.lblHalfLong.Text = "Half-long"
        Me.lblHalfLong.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLong
        '
        Me.lblLong.AutoSize = True
        Me.lblLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLong.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblLong.Location = New System.Drawing.Point(32, 67)
        Me.lblLong.Name = "lblLong"
        Me.lblLong.Size = New System.Drawing.Size(167, 32)
        Me.lblLong.TabIndex = 49
        Me.lblLong.Text = "Long"
        Me.lblLong.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSecondaryStress
        '
        Me.lblSecondaryStress.AutoSize = True
        Me.lblSecondaryStress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSecondaryStress.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblSecondaryStress.Location = New System.Drawing.Point(32, 34)
        Me.lblSecondaryStress.Name = "lblSecondaryStress"
        Me.lblSecondaryStress.Size = New System.Drawing.Size(167, 32)
        Me.lblSecondaryStress.TabIndex = 48
        Me.lblSecondaryStress.Text = "Secondary stress"
        Me.lblSecondaryStress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrimaryStress
        '
        Me.lblPrimaryStress.AutoSize = True
        Me.lblPrimaryStress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrimaryStress.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPrimaryStress.Location = New System.Drawing.Point(32, 1)
        Me.lblPrimaryStress.Name = "lblPrimaryStress"
        Me.lblPrimaryStress.Size = New System.Drawing.Size(167, 32)
        Me.lblPrimaryStress.TabIndex = 47
        Me.lblPrimaryStress.Text = "Primary stress"
        Me.lblPrimaryStress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrimaryStress
        '
        Me.btnPrimaryStress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrimaryStress.FlatAppearance.BorderSize = 0
        Me.btnPrimaryStress.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrimaryStress.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrimaryStress.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrimaryStress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrimaryStress.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnPrimaryStress.Location = New System.Drawing.Point(1, 1)
        Me.btnPrimaryStress.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPrimaryStress.Name = "btnPrimaryStress"
        Me.btnPrimaryStress.Size = New System.Drawing.Size(27, 32)
        Me.btnPrimaryStress.TabIndex = 41
        Me.btnPrimaryStress.Text = "ˈ"
        Me.btnPrimaryStress.UseVisualStyleBackColor = True
        '
        'btnSecondaryStress
        '
        Me.btnSecondaryStress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSecondaryStress.FlatAppearance.BorderSize = 0
        Me.btnSecondaryStress.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSecondaryStress.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSecondaryStress.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSecondaryStress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSecondaryStress.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnSecondaryStress.Location = New System.Drawing.Point(1, 34)
        Me.btnSecondaryStress.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSecondaryStress.Name = "btnSecondaryStress"
        Me.btnSecondaryStress.Size = New System.Drawing.Size(27, 32)
        Me.btnSecondaryStress.TabIndex = 42
        Me.btnSecondaryStress.Text = "ˌ"
        Me.btnSecondaryStress.UseVisualStyleBackColor = True
        '
        'btnLong
        '
        Me.btnLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLong.FlatAppearance.BorderSize = 0
        Me.btnLong.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLong.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLong.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLong.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLong.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnLong.Location = New System.Drawing.Point(1, 67)
        Me.btnLong.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLong.Name = "btnLong"
        Me.btnLong.Size = New System.Drawing.Size(27, 32)
        Me.btnLong.TabIndex = 43
        Me.btnLong.Text = "ː"
        Me.btnLong.UseVisualStyleBackColor = True
        '
        'btnHalfLong
        '
        Me.btnHalfLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHalfLong.FlatAppearance.BorderSize = 0
        Me.btnHalfLong.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHalfLong.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHalfLong.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHalfLong.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHalfLong.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnHalfLong.Location = New System.Drawing.Point(1, 100)
        Me.btnHalfLong.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHalfLong.Name = "btnHalfLong"
        Me.btnHalfLong.Size = New System.Drawing.Size(27, 32)
        Me.btnHalfLong.TabIndex = 44
        Me.btnHalfLong.Text = "ˑ"
        Me.btnHalfLong.UseVisualStyleBackColor = True
        '
        'btnExtraShort
        '
        Me.btnExtraShort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExtraShort.FlatAppearance.BorderSize = 0
        Me.btnExtraShort.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraShort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraShort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExtraShort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtraShort.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnExtraShort.Location = New System.Drawing.Point(1, 133)
        Me.btnExtraShort.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExtraShort.Name = "btnExtraShort"
        Me.btnExtraShort.Size = New System.Drawing.Size(27, 32)
        Me.btnExtraShort.TabIndex = 45
        Me.btnExtraShort.Text = " ̆"
        Me.btnExtraShort.UseVisualStyleBackColor = True
        '
        'btnMinorGroup
        '
        Me.btnMinorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMinorGroup.FlatAppearance.BorderSize = 0
        Me.btnMinorGroup.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMinorGroup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMinorGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMinorGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinorGroup.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMinorGroup.Location = New System.Drawing.Point(1, 166)
        Me.btnMinorGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMinorGroup.Name = "btnMinorGroup"
        Me.btnMinorGroup.Size = New System.Drawing.Size(27, 32)
        Me.btnMinorGroup.TabIndex = 46
        Me.btnMinorGroup.Text = "|"
        Me.btnMinorGroup.UseVisualStyleBackColor = True
        '
        'lblSuprasegmentals
        '
        Me.lblSuprasegmentals.AutoSize = True
        Me.lblSuprasegmentals.Location = New System.Drawing.Point(471, 598)
        Me.lblSuprasegmentals.Name = "lblSuprasegmentals"
        Me.lblSuprasegmentals.Size = New System.Drawing.Size(112, 18)
        Me.lblSuprasegmentals.TabIndex = 57
        Me.lblSuprasegmentals.Text = "SUPRASEGMENTALS"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtTextBuffer)
        Me.Panel2.Controls.Add(Me.btnClear)
        Me.Panel2.Controls.Add(Me.btnCopy)
        Me.Panel2.Controls.Add(Me.lblBrackets)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(702, 67)
        Me.Panel2.TabIndex = 58
        '
        'txtTextBuffer
        '
        Me.txtTextBuffer.DetectUrls = False
        Me.txtTextBuffer.EnableAutoDragDrop = True
        Me.txtTextBuffer.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.txtTextBuffer.HideSelection = False
        Me.txtTextBuffer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTextBuffer.Location = New System.Drawing.Point(12, 14)
        Me.txtTextBuffer.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTextBuffer.Multiline = False
        Me.txtTextBuffer.Name = "txtTextBuffer"
        Me.txtTextBuffer.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.txtTextBuffer.Size = New System.Drawing.Size(355, 38)
        Me.txtTextBuffer.TabIndex = 1
        Me.txtTextBuffer.Text = ""
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel11)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel10)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.lblPulmonicConsonants)
        Me.Panel3.Controls.Add(Me.lblSuprasegmentals)
        Me.Panel3.Controls.Add(Me.lblNonPulmonicConsonants)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel3.Controls.Add(Me.lblAffricates)
    End Sub

End Class
