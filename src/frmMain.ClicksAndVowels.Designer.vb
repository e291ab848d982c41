Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
        Me.btnBilabialVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBilabialVoicedImplosive.FlatAppearance.BorderSize = 0
        Me.btnBilabialVoicedImplosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialVoicedImplosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialVoicedImplosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialVoicedImplosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBilabialVoicedImplosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBilabialVoicedImplosive.Location = New System.Drawing.Point(0, 0)
        Me.btnBilabialVoicedImplosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBilabialVoicedImplosive.Name = "btnBilabialVoicedImplosive"
        Me.btnBilabialVoicedImplosive.Size = New System.Drawing.Size(27, 32)
        Me.btnBilabialVoicedImplosive.TabIndex = 40
        Me.btnBilabialVoicedImplosive.Text = "ɓ"
        Me.btnBilabialVoicedImplosive.UseVisualStyleBackColor = True
        '
        'btnDentalAlveolarVoicedImplosive
        '
        Me.btnDentalAlveolarVoicedImplosive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDentalAlveolarVoicedImplosive.FlatAppearance.BorderSize = 0
        Me.btnDentalAlveolarVoicedImplosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalAlveolarVoicedImplosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalAlveolarVoicedImplosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalAlveolarVoicedImplosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDentalAlveolarVoicedImplosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnDentalAlveolarVoicedImplosive.Location = New System.Drawing.Point(0, 32)
        Me.btnDentalAlveolarVoicedImplosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDentalAlveolarVoicedImplosive.Name = "btnDentalAlveolarVoicedImplosive"
        Me.btnDentalAlveolarVoicedImplosive.Size = New System.Drawing.Size(27, 32)
        Me.btnDentalAlveolarVoicedImplosive.TabIndex = 41
        Me.btnDentalAlveolarVoicedImplosive.Text = "ɗ"
        Me.btnDentalAlveolarVoicedImplosive.UseVisualStyleBackColor = True
        '
        'lblClicks
        '
        Me.lblClicks.AutoSize = True
        Me.lblClicks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblClicks.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblClicks.Location = New System.Drawing.Point(1, 1)
        Me.lblClicks.Margin = New System.Windows.Forms.Padding(0)
        Me.lblClicks.Name = "lblClicks"
        Me.lblClicks.Size = New System.Drawing.Size(116, 32)
        Me.lblClicks.TabIndex = 0
        Me.lblClicks.Text = "Clicks"
        Me.lblClicks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVoicedImplosives
        '
        Me.lblVoicedImplosives.AutoSize = True
        Me.lblVoicedImplosives.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVoicedImplosives.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVoicedImplosives.Location = New System.Drawing.Point(118, 1)
        Me.lblVoicedImplosives.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVoicedImplosives.Name = "lblVoicedImplosives"
        Me.lblVoicedImplosives.Size = New System.Drawing.Size(116, 32)
        Me.lblVoicedImplosives.TabIndex = 1
        Me.lblVoicedImplosives.Text = "Voiced implosives"
        Me.lblVoicedImplosives.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEjectives
        '
        Me.lblEjectives.AutoSize = True
        Me.lblEjectives.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEjectives.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblEjectives.Location = New System.Drawing.Point(235, 1)
        Me.lblEjectives.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEjectives.Name = "lblEjectives"
        Me.lblEjectives.Size = New System.Drawing.Size(127, 32)
        Me.lblEjectives.TabIndex = 2
        Me.lblEjectives.Text = "Ejectives"
        Me.lblEjectives.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAlveloarLateralClick, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.btnPalatoalveolarClick, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.btnPostAlveolarClick, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lblBilabialClick, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblDentalClick, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblPostalveolarClick, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lblPalatoalveolarClick, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblAlveolarLateralClick, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.btnBilabialClick, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnDentalClick, 0, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(1, 34)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(116, 161)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'btnAlveloarLateralClick
        '
        Me.btnAlveloarLateralClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAlveloarLateralClick.FlatAppearance.BorderSize = 0
        Me.btnAlveloarLateralClick.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAlveloarLateralClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAlveloarLateralClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAlveloarLateralClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAlveloarLateralClick.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnAlveloarLateralClick.Location = New System.Drawing.Point(0, 128)
        Me.btnAlveloarLateralClick.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAlveloarLateralClick.Name = "btnAlveloarLateralClick"
        Me.btnAlveloarLateralClick.Size = New System.Drawing.Size(27, 33)
        Me.btnAlveloarLateralClick.TabIndex = 41
        Me.btnAlveloarLateralClick.Text = "ǁ"
        Me.btnAlveloarLateralClick.UseVisualStyleBackColor = True
        '
        'btnPalatoalveolarClick
        '
        Me.btnPalatoalveolarClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPalatoalveolarClick.FlatAppearance.BorderSize = 0
        Me.btnPalatoalveolarClick.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatoalveolarClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatoalveolarClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPalatoalveolarClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPalatoalveolarClick.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnPalatoalveolarClick.Location = New System.Drawing.Point(0, 96)
        Me.btnPalatoalveolarClick.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPalatoalveolarClick.Name = "btnPalatoalveolarClick"
        Me.btnPalatoalveolarClick.Size = New System.Drawing.Size(27, 32)
        Me.btnPalatoalveolarClick.TabIndex = 41
        Me.btnPalatoalveolarClick.Text = "ǂ"
        Me.btnPalatoalveolarClick.UseVisualStyleBackColor = True
        '
        'btnPostAlveolarClick
        '
        Me.btnPostAlveolarClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPostAlveolarClick.FlatAppearance.BorderSize = 0
        Me.btnPostAlveolarClick.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPostAlveolarClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPostAlveolarClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPostAlveolarClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPostAlveolarClick.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnPostAlveolarClick.Location = New System.Drawing.Point(0, 64)
        Me.btnPostAlveolarClick.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPostAlveolarClick.Name = "btnPostAlveolarClick"
        Me.btnPostAlveolarClick.Size = New System.Drawing.Size(27, 32)
        Me.btnPostAlveolarClick.TabIndex = 41
        Me.btnPostAlveolarClick.Text = "ǃ"
        Me.btnPostAlveolarClick.UseVisualStyleBackColor = True
        '
        'lblBilabialClick
        '
        Me.lblBilabialClick.AutoSize = True
        Me.lblBilabialClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBilabialClick.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblBilabialClick.Location = New System.Drawing.Point(30, 0)
        Me.lblBilabialClick.Name = "lblBilabialClick"
        Me.lblBilabialClick.Size = New System.Drawing.Size(83, 32)
        Me.lblBilabialClick.TabIndex = 0
        Me.lblBilabialClick.Text = "Bilabial"
        Me.lblBilabialClick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDentalClick
        '
        Me.lblDentalClick.AutoSize = True
        Me.lblDentalClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDentalClick.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblDentalClick.Location = New System.Drawing.Point(30, 32)
        Me.lblDentalClick.Name = "lblDentalClick"
        Me.lblDentalClick.Size = New System.Drawing.Size(83, 32)
        Me.lblDentalClick.TabIndex = 1
        Me.lblDentalClick.Text = "Dental"
        Me.lblDentalClick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPostalveolarClick
        '
        Me.lblPostalveolarClick.AutoSize = True
        Me.lblPostalveolarClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPostalveolarClick.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPostalveolarClick.Location = New System.Drawing.Point(30, 64)
        Me.lblPostalveolarClick.Name = "lblPostalveolarClick"
        Me.lblPostalveolarClick.Size = New System.Drawing.Size(83, 32)
        Me.lblPostalveolarClick.TabIndex = 2
        Me.lblPostalveolarClick.Text = "(Post)alveolar"
        Me.lblPostalveolarClick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPalatoalveolarClick
        '
        Me.lblPalatoalveolarClick.AutoSize = True
        Me.lblPalatoalveolarClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPalatoalveolarClick.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPalatoalveolarClick.Location = New System.Drawing.Point(30, 96)
        Me.lblPalatoalveolarClick.Name = "lblPalatoalveolarClick"
        Me.lblPalatoalveolarClick.Size = New System.Drawing.Size(83, 32)
        Me.lblPalatoalveolarClick.TabIndex = 3
        Me.lblPalatoalveolarClick.Text = "Palatoalveolar"
        Me.lblPalatoalveolarClick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlveolarLateralClick
        '
        Me.lblAlveolarLateralClick.AutoSize = True
        Me.lblAlveolarLateralClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlveolarLateralClick.Location = New System.Drawing.Point(30, 128)
        Me.lblAlveolarLateralClick.Name = "lblAlveolarLateralClick"
        Me.lblAlveolarLateralClick.Size = New System.Drawing.Size(83, 33)
        Me.lblAlveolarLateralClick.TabIndex = 4
        Me.lblAlveolarLateralClick.Text = "Alveolar lateral"
        Me.lblAlveolarLateralClick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBilabialClick
        '
        Me.btnBilabialClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBilabialClick.FlatAppearance.BorderSize = 0
        Me.btnBilabialClick.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBilabialClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBilabialClick.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBilabialClick.Location = New System.Drawing.Point(0, 0)
        Me.btnBilabialClick.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBilabialClick.Name = "btnBilabialClick"
        Me.btnBilabialClick.Size = New System.Drawing.Size(27, 32)
        Me.btnBilabialClick.TabIndex = 40
        Me.btnBilabialClick.Text = "ʘ"
        Me.btnBilabialClick.UseVisualStyleBackColor = True
        '
        'btnDentalClick
        '
        Me.btnDentalClick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDentalClick.FlatAppearance.BorderSize = 0
        Me.btnDentalClick.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDentalClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDentalClick.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnDentalClick.Location = New System.Drawing.Point(0, 32)
        Me.btnDentalClick.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDentalClick.Name = "btnDentalClick"
        Me.btnDentalClick.Size = New System.Drawing.Size(27, 32)
        Me.btnDentalClick.TabIndex = 41
        Me.btnDentalClick.Text = "ǀ"
        Me.btnDentalClick.UseVisualStyleBackColor = True
        '
        'panVowels
        '
        Me.panVowels.BackColor = System.Drawing.Color.White
        Me.panVowels.Controls.Add(Me.btnNearOpenFrontUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnNearCloseNearBackRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnNearCloseNearFrontRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnNearCloseNearFrontUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnNearOpenCentralVowel)
        Me.panVowels.Controls.Add(Me.btnMidCentralVowel)
        Me.panVowels.Controls.Add(Me.btnOpenMidCentralRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenMidCentralUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseMidCentralRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseMidCentralUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenFrontRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenFrontUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenMidFrontRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenMidFrontUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseMidFrontRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseMidFrontUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenBackRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenBackUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenMidBackRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnOpenMidBackUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseMidBackRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseMidBackUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseBackRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseBackUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseCentralRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseCentralUnroundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseFrontRoundedVowel)
        Me.panVowels.Controls.Add(Me.btnCloseFrontUnroundedVowel)
        Me.panVowels.Controls.Add(Me.lblBackVowels)
        Me.panVowels.Controls.Add(Me.lblCentralVowels)
        Me.panVowels.Controls.Add(Me.lblFrontVowels)
        Me.panVowels.Controls.Add(Me.lblOpenVowels)
        Me.panVowels.Controls.Add(Me.lblOpenMidVowels)
        Me.panVowels.Controls.Add(Me.lblCloseMidVowels)
        Me.panVowels.Controls.Add(Me.lblCloseVowels)
        Me.panVowels.Controls.Add(Me.PictureBox1)
        Me.panVowels.Location = New System.Drawing.Point(392, 361)
        Me.panVowels.Name = "panVowels"
        Me.panVowels.Size = New System.Drawing.Size(285, 233)
        Me.panVowels.TabIndex = 13
        '
        'btnNearOpenFrontUnroundedVowel
        '
        Me.btnNearOpenFrontUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnNearOpenFrontUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearOpenFrontUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearOpenFrontUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearOpenFrontUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNearOpenFrontUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNearOpenFrontUnroundedVowel.Location = New System.Drawing.Point(92, 162)
        Me.btnNearOpenFrontUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNearOpenFrontUnroundedVowel.Name = "btnNearOpenFrontUnroundedVowel"
        Me.btnNearOpenFrontUnroundedVowel.Size = New System.Drawing.Size(26, 28)
        Me.btnNearOpenFrontUnroundedVowel.TabIndex = 69
        Me.btnNearOpenFrontUnroundedVowel.Text = "æ"
        Me.btnNearOpenFrontUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnNearCloseNearBackRoundedVowel
        '
        Me.btnNearCloseNearBackRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnNearCloseNearBackRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearBackRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearBackRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearBackRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNearCloseNearBackRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNearCloseNearBackRoundedVowel.Location = New System.Drawing.Point(204, 53)
        Me.btnNearCloseNearBackRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNearCloseNearBackRoundedVowel.Name = "btnNearCloseNearBackRoundedVowel"
        Me.btnNearCloseNearBackRoundedVowel.Size = New System.Drawing.Size(23, 30)
        Me.btnNearCloseNearBackRoundedVowel.TabIndex = 68
        Me.btnNearCloseNearBackRoundedVowel.Text = "ʊ"
        Me.btnNearCloseNearBackRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnNearCloseNearFrontRoundedVowel
        '
        Me.btnNearCloseNearFrontRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnNearCloseNearFrontRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearFrontRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearFrontRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearFrontRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNearCloseNearFrontRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNearCloseNearFrontRoundedVowel.Location = New System.Drawing.Point(107, 53)
        Me.btnNearCloseNearFrontRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNearCloseNearFrontRoundedVowel.Name = "btnNearCloseNearFrontRoundedVowel"
        Me.btnNearCloseNearFrontRoundedVowel.Size = New System.Drawing.Size(18, 30)
        Me.btnNearCloseNearFrontRoundedVowel.TabIndex = 67
        Me.btnNearCloseNearFrontRoundedVowel.Text = "ʏ"
        Me.btnNearCloseNearFrontRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnNearCloseNearFrontUnroundedVowel
        '
        Me.btnNearCloseNearFrontUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnNearCloseNearFrontUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearFrontUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearFrontUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearCloseNearFrontUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNearCloseNearFrontUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNearCloseNearFrontUnroundedVowel.Location = New System.Drawing.Point(87, 53)
        Me.btnNearCloseNearFrontUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNearCloseNearFrontUnroundedVowel.Name = "btnNearCloseNearFrontUnroundedVowel"
        Me.btnNearCloseNearFrontUnroundedVowel.Size = New System.Drawing.Size(17, 31)
        Me.btnNearCloseNearFrontUnroundedVowel.TabIndex = 66
        Me.btnNearCloseNearFrontUnroundedVowel.Text = "ɪ"
        Me.btnNearCloseNearFrontUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnNearOpenCentralVowel
        '
        Me.btnNearOpenCentralVowel.FlatAppearance.BorderSize = 0
        Me.btnNearOpenCentralVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearOpenCentralVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearOpenCentralVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNearOpenCentralVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNearOpenCentralVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnNearOpenCentralVowel.Location = New System.Drawing.Point(170, 163)
        Me.btnNearOpenCentralVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNearOpenCentralVowel.Name = "btnNearOpenCentralVowel"
        Me.btnNearOpenCentralVowel.Size = New System.Drawing.Size(26, 27)
        Me.btnNearOpenCentralVowel.TabIndex = 64
        Me.btnNearOpenCentralVowel.Text = "ɐ"
        Me.btnNearOpenCentralVowel.UseVisualStyleBackColor = True
        '
        'btnMidCentralVowel
        '
        Me.btnMidCentralVowel.FlatAppearance.BorderSize = 0
        Me.btnMidCentralVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidCentralVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidCentralVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMidCentralVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMidCentralVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnMidCentralVowel.Location = New System.Drawing.Point(166, 106)
        Me.btnMidCentralVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMidCentralVowel.Name = "btnMidCentralVowel"
        Me.btnMidCentralVowel.Size = New System.Drawing.Size(20, 27)
        Me.btnMidCentralVowel.TabIndex = 63
        Me.btnMidCentralVowel.Text = "ə"
        Me.btnMidCentralVowel.UseVisualStyleBackColor = True
        '
        'btnOpenMidCentralRoundedVowel
        '
        Me.btnOpenMidCentralRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenMidCentralRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidCentralRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidCentralRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidCentralRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMidCentralRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenMidCentralRoundedVowel.Location = New System.Drawing.Point(183, 131)
        Me.btnOpenMidCentralRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenMidCentralRoundedVowel.Name = "btnOpenMidCentralRoundedVowel"
        Me.btnOpenMidCentralRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenMidCentralRoundedVowel.TabIndex = 62
        Me.btnOpenMidCentralRoundedVowel.Text = "ɞ"
        Me.btnOpenMidCentralRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenMidCentralUnroundedVowel
        '
        Me.btnOpenMidCentralUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenMidCentralUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidCentralUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidCentralUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidCentralUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMidCentralUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenMidCentralUnroundedVowel.Location = New System.Drawing.Point(156, 131)
        Me.btnOpenMidCentralUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenMidCentralUnroundedVowel.Name = "btnOpenMidCentralUnroundedVowel"
        Me.btnOpenMidCentralUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenMidCentralUnroundedVowel.TabIndex = 61
        Me.btnOpenMidCentralUnroundedVowel.Text = "ɜ"
        Me.btnOpenMidCentralUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseMidCentralRoundedVowel
        '
        Me.btnCloseMidCentralRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseMidCentralRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidCentralRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidCentralRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidCentralRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseMidCentralRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseMidCentralRoundedVowel.Location = New System.Drawing.Point(174, 77)
        Me.btnCloseMidCentralRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMidCentralRoundedVowel.Name = "btnCloseMidCentralRoundedVowel"
        Me.btnCloseMidCentralRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseMidCentralRoundedVowel.TabIndex = 60
        Me.btnCloseMidCentralRoundedVowel.Text = "ɵ"
        Me.btnCloseMidCentralRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseMidCentralUnroundedVowel
        '
        Me.btnCloseMidCentralUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseMidCentralUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidCentralUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidCentralUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidCentralUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseMidCentralUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseMidCentralUnroundedVowel.Location = New System.Drawing.Point(147, 77)
        Me.btnCloseMidCentralUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMidCentralUnroundedVowel.Name = "btnCloseMidCentralUnroundedVowel"
        Me.btnCloseMidCentralUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseMidCentralUnroundedVowel.TabIndex = 59
        Me.btnCloseMidCentralUnroundedVowel.Text = "ɘ"
        Me.btnCloseMidCentralUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenFrontRoundedVowel
        '
        Me.btnOpenFrontRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenFrontRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenFrontRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenFrontRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenFrontRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenFrontRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenFrontRoundedVowel.Location = New System.Drawing.Point(139, 190)
        Me.btnOpenFrontRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenFrontRoundedVowel.Name = "btnOpenFrontRoundedVowel"
        Me.btnOpenFrontRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenFrontRoundedVowel.TabIndex = 58
        Me.btnOpenFrontRoundedVowel.Text = "ɶ"
        Me.btnOpenFrontRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenFrontUnroundedVowel
        '
        Me.btnOpenFrontUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenFrontUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenFrontUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenFrontUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenFrontUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenFrontUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenFrontUnroundedVowel.Location = New System.Drawing.Point(109, 190)
        Me.btnOpenFrontUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenFrontUnroundedVowel.Name = "btnOpenFrontUnroundedVowel"
        Me.btnOpenFrontUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenFrontUnroundedVowel.TabIndex = 57
        Me.btnOpenFrontUnroundedVowel.Text = "a"
        Me.btnOpenFrontUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenMidFrontRoundedVowel
        '
        Me.btnOpenMidFrontRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenMidFrontRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidFrontRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidFrontRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidFrontRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMidFrontRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenMidFrontRoundedVowel.Location = New System.Drawing.Point(117, 132)
        Me.btnOpenMidFrontRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenMidFrontRoundedVowel.Name = "btnOpenMidFrontRoundedVowel"
        Me.btnOpenMidFrontRoundedVowel.Size = New System.Drawing.Size(20, 28)
        Me.btnOpenMidFrontRoundedVowel.TabIndex = 56
        Me.btnOpenMidFrontRoundedVowel.Text = "œ"
        Me.btnOpenMidFrontRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenMidFrontUnroundedVowel
        '
        Me.btnOpenMidFrontUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenMidFrontUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidFrontUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidFrontUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidFrontUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMidFrontUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenMidFrontUnroundedVowel.Location = New System.Drawing.Point(85, 131)
        Me.btnOpenMidFrontUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenMidFrontUnroundedVowel.Name = "btnOpenMidFrontUnroundedVowel"
        Me.btnOpenMidFrontUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenMidFrontUnroundedVowel.TabIndex = 55
        Me.btnOpenMidFrontUnroundedVowel.Text = "ɛ"
        Me.btnOpenMidFrontUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseMidFrontRoundedVowel
        '
        Me.btnCloseMidFrontRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseMidFrontRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidFrontRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidFrontRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidFrontRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseMidFrontRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseMidFrontRoundedVowel.Location = New System.Drawing.Point(94, 76)
        Me.btnCloseMidFrontRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMidFrontRoundedVowel.Name = "btnCloseMidFrontRoundedVowel"
        Me.btnCloseMidFrontRoundedVowel.Size = New System.Drawing.Size(20, 27)
        Me.btnCloseMidFrontRoundedVowel.TabIndex = 54
        Me.btnCloseMidFrontRoundedVowel.Text = "ø"
        Me.btnCloseMidFrontRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseMidFrontUnroundedVowel
        '
        Me.btnCloseMidFrontUnroundedVowel.BackColor = System.Drawing.Color.Transparent
        Me.btnCloseMidFrontUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseMidFrontUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidFrontUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidFrontUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidFrontUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseMidFrontUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseMidFrontUnroundedVowel.Location = New System.Drawing.Point(64, 75)
        Me.btnCloseMidFrontUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMidFrontUnroundedVowel.Name = "btnCloseMidFrontUnroundedVowel"
        Me.btnCloseMidFrontUnroundedVowel.Size = New System.Drawing.Size(20, 28)
        Me.btnCloseMidFrontUnroundedVowel.TabIndex = 53
        Me.btnCloseMidFrontUnroundedVowel.Text = "e"
        Me.btnCloseMidFrontUnroundedVowel.UseVisualStyleBackColor = False
        '
        'btnOpenBackRoundedVowel
        '
        Me.btnOpenBackRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenBackRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenBackRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenBackRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenBackRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenBackRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenBackRoundedVowel.Location = New System.Drawing.Point(246, 190)
        Me.btnOpenBackRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenBackRoundedVowel.Name = "btnOpenBackRoundedVowel"
        Me.btnOpenBackRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenBackRoundedVowel.TabIndex = 52
        Me.btnOpenBackRoundedVowel.Text = "ɒ"
        Me.btnOpenBackRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenBackUnroundedVowel
        '
        Me.btnOpenBackUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenBackUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenBackUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenBackUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenBackUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenBackUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenBackUnroundedVowel.Location = New System.Drawing.Point(217, 190)
        Me.btnOpenBackUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenBackUnroundedVowel.Name = "btnOpenBackUnroundedVowel"
        Me.btnOpenBackUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenBackUnroundedVowel.TabIndex = 51
        Me.btnOpenBackUnroundedVowel.Text = "ɑ "
        Me.btnOpenBackUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenMidBackRoundedVowel
        '
        Me.btnOpenMidBackRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenMidBackRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidBackRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidBackRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidBackRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMidBackRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenMidBackRoundedVowel.Location = New System.Drawing.Point(247, 131)
        Me.btnOpenMidBackRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenMidBackRoundedVowel.Name = "btnOpenMidBackRoundedVowel"
        Me.btnOpenMidBackRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenMidBackRoundedVowel.TabIndex = 50
        Me.btnOpenMidBackRoundedVowel.Text = "ɔ"
        Me.btnOpenMidBackRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnOpenMidBackUnroundedVowel
        '
        Me.btnOpenMidBackUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnOpenMidBackUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidBackUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidBackUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOpenMidBackUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMidBackUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnOpenMidBackUnroundedVowel.Location = New System.Drawing.Point(218, 131)
        Me.btnOpenMidBackUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpenMidBackUnroundedVowel.Name = "btnOpenMidBackUnroundedVowel"
        Me.btnOpenMidBackUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnOpenMidBackUnroundedVowel.TabIndex = 49
        Me.btnOpenMidBackUnroundedVowel.Text = "ʌ"
        Me.btnOpenMidBackUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseMidBackRoundedVowel
        '
        Me.btnCloseMidBackRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseMidBackRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidBackRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidBackRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidBackRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseMidBackRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseMidBackRoundedVowel.Location = New System.Drawing.Point(246, 77)
        Me.btnCloseMidBackRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMidBackRoundedVowel.Name = "btnCloseMidBackRoundedVowel"
        Me.btnCloseMidBackRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseMidBackRoundedVowel.TabIndex = 48
        Me.btnCloseMidBackRoundedVowel.Text = "o"
        Me.btnCloseMidBackRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseMidBackUnroundedVowel
        '
        Me.btnCloseMidBackUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseMidBackUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidBackUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidBackUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseMidBackUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseMidBackUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseMidBackUnroundedVowel.Location = New System.Drawing.Point(218, 77)
        Me.btnCloseMidBackUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseMidBackUnroundedVowel.Name = "btnCloseMidBackUnroundedVowel"
        Me.btnCloseMidBackUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseMidBackUnroundedVowel.TabIndex = 47
        Me.btnCloseMidBackUnroundedVowel.Text = "ɤ"
        Me.btnCloseMidBackUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseBackRoundedVowel
        '
        Me.btnCloseBackRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseBackRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseBackRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseBackRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseBackRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseBackRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseBackRoundedVowel.Location = New System.Drawing.Point(245, 28)
        Me.btnCloseBackRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseBackRoundedVowel.Name = "btnCloseBackRoundedVowel"
        Me.btnCloseBackRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseBackRoundedVowel.TabIndex = 46
        Me.btnCloseBackRoundedVowel.Text = "u"
        Me.btnCloseBackRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseBackUnroundedVowel
        '
        Me.btnCloseBackUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseBackUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseBackUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseBackUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseBackUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseBackUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseBackUnroundedVowel.Location = New System.Drawing.Point(217, 28)
        Me.btnCloseBackUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseBackUnroundedVowel.Name = "btnCloseBackUnroundedVowel"
        Me.btnCloseBackUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseBackUnroundedVowel.TabIndex = 45
        Me.btnCloseBackUnroundedVowel.Text = "ɯ"
        Me.btnCloseBackUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseCentralRoundedVowel
        '
        Me.btnCloseCentralRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseCentralRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCentralRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCentralRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCentralRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseCentralRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseCentralRoundedVowel.Location = New System.Drawing.Point(168, 28)
        Me.btnCloseCentralRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseCentralRoundedVowel.Name = "btnCloseCentralRoundedVowel"
        Me.btnCloseCentralRoundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseCentralRoundedVowel.TabIndex = 44
        Me.btnCloseCentralRoundedVowel.Text = "ʉ"
        Me.btnCloseCentralRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseCentralUnroundedVowel
        '
        Me.btnCloseCentralUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseCentralUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCentralUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCentralUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCentralUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseCentralUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseCentralUnroundedVowel.Location = New System.Drawing.Point(141, 28)
        Me.btnCloseCentralUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseCentralUnroundedVowel.Name = "btnCloseCentralUnroundedVowel"
        Me.btnCloseCentralUnroundedVowel.Size = New System.Drawing.Size(20, 30)
        Me.btnCloseCentralUnroundedVowel.TabIndex = 43
        Me.btnCloseCentralUnroundedVowel.Text = "ɨ"
        Me.btnCloseCentralUnroundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseFrontRoundedVowel
        '
        Me.btnCloseFrontRoundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseFrontRoundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseFrontRoundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseFrontRoundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseFrontRoundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseFrontRoundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseFrontRoundedVowel.Location = New System.Drawing.Point(77, 28)
        Me.btnCloseFrontRoundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseFrontRoundedVowel.Name = "btnCloseFrontRoundedVowel"
        Me.btnCloseFrontRoundedVowel.Size = New System.Drawing.Size(17, 30)
        Me.btnCloseFrontRoundedVowel.TabIndex = 42
        Me.btnCloseFrontRoundedVowel.Text = "y"
        Me.btnCloseFrontRoundedVowel.UseVisualStyleBackColor = True
        '
        'btnCloseFrontUnroundedVowel
        '
        Me.btnCloseFrontUnroundedVowel.FlatAppearance.BorderSize = 0
        Me.btnCloseFrontUnroundedVowel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseFrontUnroundedVowel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseFrontUnroundedVowel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseFrontUnroundedVowel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseFrontUnroundedVowel.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnCloseFrontUnroundedVowel.Location = New System.Drawing.Point(53, 28)
        Me.btnCloseFrontUnroundedVowel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseFrontUnroundedVowel.Name = "btnCloseFrontUnroundedVowel"
        Me.btnCloseFrontUnroundedVowel.Size = New System.Drawing.Size(17, 31)
        Me.btnCloseFrontUnroundedVowel.TabIndex = 41
        Me.btnCloseFrontUnroundedVowel.Text = "i"
        Me.btnCloseFrontUnroundedVowel.UseVisualStyleBackColor = True
        '
        'lblBackVowels
        '
        Me.lblBackVowels.AutoSize = True
        Me.lblBackVowels.Location = New System.Drawing.Point(226, 9)
        Me.lblBackVowels.Name = "lblBackVowels"
        Me.lblBackVowels.Size = New System.Drawing.Size(32, 18)
        Me.lblBackVowels.TabIndex = 6
        Me.lblBackVowels.Text = "Back"
        '
        'lblCentralVowels
        '
        Me.lblCentralVowels.AutoSize = True
        Me.lblCentralVowels.Location = New System.Drawing.Point(142, 9)
        Me.lblCentralVowels.Name = "lblCentralVowels"
        Me.lblCentralVowels.Size = New System.Drawing.Size(43, 18)
        Me.lblCentralVowels.TabIndex = 5
        Me.lblCentralVowels.Text = "Central"
        '
        'lblFrontVowels
        '
        Me.lblFrontVowels.AutoSize = True
        Me.lblFrontVowels.Location = New System.Drawing.Point(55, 9)
        Me.lblFrontVowels.Name = "lblFrontVowels"
        Me.lblFrontVowels.Size = New System.Drawing.Size(34, 18)
        Me.lblFrontVowels.TabIndex = 4
        Me.lblFrontVowels.Text = "Front"
        '
        'lblOpenVowels
        '
        Me.lblOpenVowels.AutoSize = True
        Me.lblOpenVowels.Location = New System.Drawing.Point(9, 198)
        Me.lblOpenVowels.Name = "lblOpenVowels"
        Me.lblOpenVowels.Size = New System.Drawing.Size(34, 18)
        Me.lblOpenVowels.TabIndex = 3
        Me.lblOpenVowels.Text = "Open"
        '
        'lblOpenMidVowels
        '
        Me.lblOpenMidVowels.AutoSize = True
        Me.lblOpenMidVowels.Location = New System.Drawing.Point(9, 139)
        Me.lblOpenMidVowels.Name = "lblOpenMidVowels"
    End Sub
End Class
