Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblLabiodental
        '
        Me.lblLabiodental.Size = New System.Drawing.Size(61, 32)
        Me.lblLabiodental.TabIndex = 9
        Me.lblLabiodental.Text = "Labiodental"
        Me.lblLabiodental.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDental
        '
        Me.lblDental.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblDental, 2)
        Me.lblDental.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDental.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblDental.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblDental.Location = New System.Drawing.Point(194, 1)
        Me.lblDental.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDental.Name = "lblDental"
        Me.lblDental.Size = New System.Drawing.Size(47, 32)
        Me.lblDental.TabIndex = 10
        Me.lblDental.Text = "Dental"
        Me.lblDental.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlveolar
        '
        Me.lblAlveolar.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblAlveolar, 2)
        Me.lblAlveolar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlveolar.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblAlveolar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblAlveolar.Location = New System.Drawing.Point(242, 1)
        Me.lblAlveolar.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlveolar.Name = "lblAlveolar"
        Me.lblAlveolar.Size = New System.Drawing.Size(47, 32)
        Me.lblAlveolar.TabIndex = 11
        Me.lblAlveolar.Text = "Alveolar"
        Me.lblAlveolar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPostalveolar
        '
        Me.lblPostalveolar.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPostalveolar, 2)
        Me.lblPostalveolar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPostalveolar.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPostalveolar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblPostalveolar.Location = New System.Drawing.Point(290, 1)
        Me.lblPostalveolar.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPostalveolar.Name = "lblPostalveolar"
        Me.lblPostalveolar.Size = New System.Drawing.Size(65, 32)
        Me.lblPostalveolar.TabIndex = 12
        Me.lblPostalveolar.Text = "Postalveolar"
        Me.lblPostalveolar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRetroflex
        '
        Me.lblRetroflex.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblRetroflex, 2)
        Me.lblRetroflex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRetroflex.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblRetroflex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblRetroflex.Location = New System.Drawing.Point(356, 1)
        Me.lblRetroflex.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRetroflex.Name = "lblRetroflex"
        Me.lblRetroflex.Size = New System.Drawing.Size(51, 32)
        Me.lblRetroflex.TabIndex = 13
        Me.lblRetroflex.Text = "Retroflex"
        Me.lblRetroflex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPalatal
        '
        Me.lblPalatal.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPalatal, 2)
        Me.lblPalatal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPalatal.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPalatal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblPalatal.Location = New System.Drawing.Point(408, 1)
        Me.lblPalatal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPalatal.Name = "lblPalatal"
        Me.lblPalatal.Size = New System.Drawing.Size(47, 32)
        Me.lblPalatal.TabIndex = 14
        Me.lblPalatal.Text = "Palatal"
        Me.lblPalatal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVelar
        '
        Me.lblVelar.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblVelar, 2)
        Me.lblVelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVelar.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblVelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblVelar.Location = New System.Drawing.Point(456, 1)
        Me.lblVelar.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVelar.Name = "lblVelar"
        Me.lblVelar.Size = New System.Drawing.Size(47, 32)
        Me.lblVelar.TabIndex = 15
        Me.lblVelar.Text = "Velar"
        Me.lblVelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUvular
        '
        Me.lblUvular.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblUvular, 2)
        Me.lblUvular.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUvular.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblUvular.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblUvular.Location = New System.Drawing.Point(504, 1)
        Me.lblUvular.Margin = New System.Windows.Forms.Padding(0)
        Me.lblUvular.Name = "lblUvular"
        Me.lblUvular.Size = New System.Drawing.Size(47, 32)
        Me.lblUvular.TabIndex = 16
        Me.lblUvular.Text = "Uvular"
        Me.lblUvular.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPharyngeal
        '
        Me.lblPharyngeal.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPharyngeal, 2)
        Me.lblPharyngeal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPharyngeal.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblPharyngeal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblPharyngeal.Location = New System.Drawing.Point(552, 1)
        Me.lblPharyngeal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPharyngeal.Name = "lblPharyngeal"
        Me.lblPharyngeal.Size = New System.Drawing.Size(62, 32)
        Me.lblPharyngeal.TabIndex = 17
        Me.lblPharyngeal.Text = "Pharyngeal"
        Me.lblPharyngeal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGlottal
        '
        Me.lblGlottal.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblGlottal, 2)
        Me.lblGlottal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGlottal.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblGlottal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblGlottal.Location = New System.Drawing.Point(615, 1)
        Me.lblGlottal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblGlottal.Name = "lblGlottal"
        Me.lblGlottal.Size = New System.Drawing.Size(50, 32)
        Me.lblGlottal.TabIndex = 18
        Me.lblGlottal.Text = "Glottal"
        Me.lblGlottal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUnvoicedBilabialPlosive
        '
        Me.btnUnvoicedBilabialPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedBilabialPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedBilabialPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedBilabialPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedBilabialPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedBilabialPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedBilabialPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedBilabialPlosive.Location = New System.Drawing.Point(84, 34)
        Me.btnUnvoicedBilabialPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedBilabialPlosive.Name = "btnUnvoicedBilabialPlosive"
        Me.btnUnvoicedBilabialPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedBilabialPlosive.TabIndex = 19
        Me.btnUnvoicedBilabialPlosive.Text = "p"
        Me.btnUnvoicedBilabialPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedBilabialPlosive
        '
        Me.btnVoicedBilabialPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedBilabialPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicedBilabialPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedBilabialPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedBilabialPlosive.Location = New System.Drawing.Point(108, 34)
        Me.btnVoicedBilabialPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedBilabialPlosive.Name = "btnVoicedBilabialPlosive"
        Me.btnVoicedBilabialPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedBilabialPlosive.TabIndex = 20
        Me.btnVoicedBilabialPlosive.Text = "b"
        Me.btnVoicedBilabialPlosive.UseVisualStyleBackColor = True
        '
        'btnUnvoicedAlveolarPlosive
        '
        Me.btnUnvoicedAlveolarPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedAlveolarPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedAlveolarPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedAlveolarPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedAlveolarPlosive.Location = New System.Drawing.Point(242, 34)
        Me.btnUnvoicedAlveolarPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedAlveolarPlosive.Name = "btnUnvoicedAlveolarPlosive"
        Me.btnUnvoicedAlveolarPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedAlveolarPlosive.TabIndex = 21
        Me.btnUnvoicedAlveolarPlosive.Text = "t"
        Me.btnUnvoicedAlveolarPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarPlosive
        '
        Me.btnVoicedAlveolarPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarPlosive.Location = New System.Drawing.Point(266, 34)
        Me.btnVoicedAlveolarPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarPlosive.Name = "btnVoicedAlveolarPlosive"
        Me.btnVoicedAlveolarPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarPlosive.TabIndex = 22
        Me.btnVoicedAlveolarPlosive.Text = "d"
        Me.btnVoicedAlveolarPlosive.UseVisualStyleBackColor = True
        '
        'btnUnvoicedRetroflexPlosive
        '
        Me.btnUnvoicedRetroflexPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedRetroflexPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedRetroflexPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedRetroflexPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedRetroflexPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedRetroflexPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedRetroflexPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedRetroflexPlosive.Location = New System.Drawing.Point(356, 34)
        Me.btnUnvoicedRetroflexPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedRetroflexPlosive.Name = "btnUnvoicedRetroflexPlosive"
        Me.btnUnvoicedRetroflexPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedRetroflexPlosive.TabIndex = 23
        Me.btnUnvoicedRetroflexPlosive.Text = "ʈ"
        Me.btnUnvoicedRetroflexPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedRetroflexPlosive
        '
        Me.btnVoicedRetroflexPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedRetroflexPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicedRetroflexPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedRetroflexPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedRetroflexPlosive.Location = New System.Drawing.Point(380, 34)
        Me.btnVoicedRetroflexPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedRetroflexPlosive.Name = "btnVoicedRetroflexPlosive"
        Me.btnVoicedRetroflexPlosive.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedRetroflexPlosive.TabIndex = 24
        Me.btnVoicedRetroflexPlosive.Text = "ɖ"
        Me.btnVoicedRetroflexPlosive.UseVisualStyleBackColor = True
        '
        'btnUnvoicedPalatalPlosive
        '
        Me.btnUnvoicedPalatalPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedPalatalPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedPalatalPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPalatalPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPalatalPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPalatalPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedPalatalPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedPalatalPlosive.Location = New System.Drawing.Point(408, 34)
        Me.btnUnvoicedPalatalPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedPalatalPlosive.Name = "btnUnvoicedPalatalPlosive"
        Me.btnUnvoicedPalatalPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedPalatalPlosive.TabIndex = 25
        Me.btnUnvoicedPalatalPlosive.Text = "c"
        Me.btnUnvoicedPalatalPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedPalatalPlosive
        '
        Me.btnVoicedPalatalPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPalatalPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicedPalatalPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPalatalPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPalatalPlosive.Location = New System.Drawing.Point(432, 34)
        Me.btnVoicedPalatalPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPalatalPlosive.Name = "btnVoicedPalatalPlosive"
        Me.btnVoicedPalatalPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedPalatalPlosive.TabIndex = 26
        Me.btnVoicedPalatalPlosive.Text = "ɟ"
        Me.btnVoicedPalatalPlosive.UseVisualStyleBackColor = True
        '
        'btnUnvoicedVelarPlosive
        '
        Me.btnUnvoicedVelarPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedVelarPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedVelarPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedVelarPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedVelarPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedVelarPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedVelarPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedVelarPlosive.Location = New System.Drawing.Point(456, 34)
        Me.btnUnvoicedVelarPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedVelarPlosive.Name = "btnUnvoicedVelarPlosive"
        Me.btnUnvoicedVelarPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedVelarPlosive.TabIndex = 27
        Me.btnUnvoicedVelarPlosive.Text = "k"
        Me.btnUnvoicedVelarPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedVelarPlosive
        '
        Me.btnVoicedVelarPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedVelarPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicedVelarPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedVelarPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedVelarPlosive.Location = New System.Drawing.Point(480, 34)
        Me.btnVoicedVelarPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedVelarPlosive.Name = "btnVoicedVelarPlosive"
        Me.btnVoicedVelarPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedVelarPlosive.TabIndex = 28
        Me.btnVoicedVelarPlosive.Text = "g"
        Me.btnVoicedVelarPlosive.UseVisualStyleBackColor = True
        '
        'btnUnvoicedUvularPlosive
        '
        Me.btnUnvoicedUvularPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedUvularPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedUvularPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedUvularPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedUvularPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedUvularPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedUvularPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedUvularPlosive.Location = New System.Drawing.Point(504, 34)
        Me.btnUnvoicedUvularPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedUvularPlosive.Name = "btnUnvoicedUvularPlosive"
        Me.btnUnvoicedUvularPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedUvularPlosive.TabIndex = 29
        Me.btnUnvoicedUvularPlosive.Text = "q"
        Me.btnUnvoicedUvularPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedUvularPlosive
        '
        Me.btnVoicedUvularPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedUvularPlosive.FlatAppearance.BorderSize = 0
        Me.btnVoicedUvularPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedUvularPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedUvularPlosive.Location = New System.Drawing.Point(528, 34)
        Me.btnVoicedUvularPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedUvularPlosive.Name = "btnVoicedUvularPlosive"
        Me.btnVoicedUvularPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedUvularPlosive.TabIndex = 30
        Me.btnVoicedUvularPlosive.Text = "ɢ"
        Me.btnVoicedUvularPlosive.UseVisualStyleBackColor = True
        '
        'btnUnvoicedGlottalPlosive
        '
        Me.btnUnvoicedGlottalPlosive.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedGlottalPlosive.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedGlottalPlosive.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedGlottalPlosive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedGlottalPlosive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedGlottalPlosive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedGlottalPlosive.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedGlottalPlosive.Location = New System.Drawing.Point(615, 34)
        Me.btnUnvoicedGlottalPlosive.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedGlottalPlosive.Name = "btnUnvoicedGlottalPlosive"
        Me.btnUnvoicedGlottalPlosive.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedGlottalPlosive.TabIndex = 31
        Me.btnUnvoicedGlottalPlosive.Text = "ʔ"
        Me.btnUnvoicedGlottalPlosive.UseVisualStyleBackColor = True
        '
        'btnVoicedBilabialNasal
        '
        Me.btnVoicedBilabialNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedBilabialNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedBilabialNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedBilabialNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedBilabialNasal.Location = New System.Drawing.Point(108, 67)
        Me.btnVoicedBilabialNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedBilabialNasal.Name = "btnVoicedBilabialNasal"
        Me.btnVoicedBilabialNasal.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedBilabialNasal.TabIndex = 32
        Me.btnVoicedBilabialNasal.Text = "m"
        Me.btnVoicedBilabialNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedLabiodentalNasal
        '
        Me.btnVoicedLabiodentalNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedLabiodentalNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedLabiodentalNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedLabiodentalNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedLabiodentalNasal.Location = New System.Drawing.Point(156, 67)
        Me.btnVoicedLabiodentalNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedLabiodentalNasal.Name = "btnVoicedLabiodentalNasal"
        Me.btnVoicedLabiodentalNasal.Size = New System.Drawing.Size(37, 32)
        Me.btnVoicedLabiodentalNasal.TabIndex = 33
        Me.btnVoicedLabiodentalNasal.Text = "ɱ"
        Me.btnVoicedLabiodentalNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarNasal
        '
        Me.btnVoicedAlveolarNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarNasal.Location = New System.Drawing.Point(266, 67)
        Me.btnVoicedAlveolarNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarNasal.Name = "btnVoicedAlveolarNasal"
        Me.btnVoicedAlveolarNasal.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarNasal.TabIndex = 34
        Me.btnVoicedAlveolarNasal.Text = "n"
        Me.btnVoicedAlveolarNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedRetroflexNasal
        '
        Me.btnVoicedRetroflexNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedRetroflexNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedRetroflexNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedRetroflexNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedRetroflexNasal.Location = New System.Drawing.Point(380, 67)
        Me.btnVoicedRetroflexNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedRetroflexNasal.Name = "btnVoicedRetroflexNasal"
        Me.btnVoicedRetroflexNasal.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedRetroflexNasal.TabIndex = 35
        Me.btnVoicedRetroflexNasal.Text = "ɳ"
        Me.btnVoicedRetroflexNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedPalatalNasal
        '
        Me.btnVoicedPalatalNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPalatalNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedPalatalNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPalatalNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPalatalNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPalatalNasal.Location = New System.Drawing.Point(432, 67)
        Me.btnVoicedPalatalNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPalatalNasal.Name = "btnVoicedPalatalNasal"
        Me.btnVoicedPalatalNasal.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedPalatalNasal.TabIndex = 36
        Me.btnVoicedPalatalNasal.Text = "ɲ"
        Me.btnVoicedPalatalNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedVelarNasal
        '
        Me.btnVoicedVelarNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedVelarNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedVelarNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedVelarNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedVelarNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedVelarNasal.Location = New System.Drawing.Point(480, 67)
        Me.btnVoicedVelarNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedVelarNasal.Name = "btnVoicedVelarNasal"
        Me.btnVoicedVelarNasal.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedVelarNasal.TabIndex = 37
        Me.btnVoicedVelarNasal.Text = "ŋ"
        Me.btnVoicedVelarNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedUvularNasal
        '
        Me.btnVoicedUvularNasal.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedUvularNasal.FlatAppearance.BorderSize = 0
        Me.btnVoicedUvularNasal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularNasal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularNasal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularNasal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedUvularNasal.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedUvularNasal.Location = New System.Drawing.Point(528, 67)
        Me.btnVoicedUvularNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedUvularNasal.Name = "btnVoicedUvularNasal"
        Me.btnVoicedUvularNasal.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedUvularNasal.TabIndex = 38
        Me.btnVoicedUvularNasal.Text = "ɴ"
        Me.btnVoicedUvularNasal.UseVisualStyleBackColor = True
        '
        'btnVoicedBilabialTrill
        '
        Me.btnVoicedBilabialTrill.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedBilabialTrill.FlatAppearance.BorderSize = 0
        Me.btnVoicedBilabialTrill.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialTrill.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialTrill.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialTrill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedBilabialTrill.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedBilabialTrill.Location = New System.Drawing.Point(108, 100)
        Me.btnVoicedBilabialTrill.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedBilabialTrill.Name = "btnVoicedBilabialTrill"
        Me.btnVoicedBilabialTrill.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedBilabialTrill.TabIndex = 39
        Me.btnVoicedBilabialTrill.Text = "ʙ"
        Me.btnVoicedBilabialTrill.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarTrill
        '
        Me.btnVoicedAlveolarTrill.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarTrill.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarTrill.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarTrill.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarTrill.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarTrill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarTrill.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarTrill.Location = New System.Drawing.Point(266, 100)
        Me.btnVoicedAlveolarTrill.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarTrill.Name = "btnVoicedAlveolarTrill"
        Me.btnVoicedAlveolarTrill.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarTrill.TabIndex = 40
        Me.btnVoicedAlveolarTrill.Text = "r"
        Me.btnVoicedAlveolarTrill.UseVisualStyleBackColor = True
        '
        'btnVoicedUvularTrill
        '
        Me.btnVoicedUvularTrill.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedUvularTrill.FlatAppearance.BorderSize = 0
        Me.btnVoicedUvularTrill.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularTrill.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularTrill.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedUvularTrill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedUvularTrill.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedUvularTrill.Location = New System.Drawing.Point(528, 100)
        Me.btnVoicedUvularTrill.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedUvularTrill.Name = "btnVoicedUvularTrill"
        Me.btnVoicedUvularTrill.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedUvularTrill.TabIndex = 41
        Me.btnVoicedUvularTrill.Text = "ʀ"
        Me.btnVoicedUvularTrill.UseVisualStyleBackColor = True
        '
        'btnVoicedLabiodentalFlap
        '
        Me.btnVoicedLabiodentalFlap.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedLabiodentalFlap.FlatAppearance.BorderSize = 0
        Me.btnVoicedLabiodentalFlap.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalFlap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalFlap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalFlap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedLabiodentalFlap.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedLabiodentalFlap.Location = New System.Drawing.Point(156, 133)
        Me.btnVoicedLabiodentalFlap.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedLabiodentalFlap.Name = "btnVoicedLabiodentalFlap"
        Me.btnVoicedLabiodentalFlap.Size = New System.Drawing.Size(37, 32)
        Me.btnVoicedLabiodentalFlap.TabIndex = 42
        Me.btnVoicedLabiodentalFlap.Text = "ѵ"
        Me.btnVoicedLabiodentalFlap.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarTap
        '
        Me.btnVoicedAlveolarTap.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarTap.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarTap.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarTap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarTap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarTap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarTap.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarTap.Location = New System.Drawing.Point(266, 133)
        Me.btnVoicedAlveolarTap.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarTap.Name = "btnVoicedAlveolarTap"
        Me.btnVoicedAlveolarTap.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarTap.TabIndex = 43
        Me.btnVoicedAlveolarTap.Text = "ɾ"
        Me.btnVoicedAlveolarTap.UseVisualStyleBackColor = True
        '
        'btnVoicedRetroflexFlap
        '
        Me.btnVoicedRetroflexFlap.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedRetroflexFlap.FlatAppearance.BorderSize = 0
        Me.btnVoicedRetroflexFlap.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexFlap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexFlap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexFlap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedRetroflexFlap.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedRetroflexFlap.Location = New System.Drawing.Point(380, 133)
        Me.btnVoicedRetroflexFlap.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedRetroflexFlap.Name = "btnVoicedRetroflexFlap"
        Me.btnVoicedRetroflexFlap.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedRetroflexFlap.TabIndex = 44
        Me.btnVoicedRetroflexFlap.Text = "ɽ"
        Me.btnVoicedRetroflexFlap.UseVisualStyleBackColor = True
        '
        'btnUnvoicedBilabialFricative
        '
        Me.btnUnvoicedBilabialFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedBilabialFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedBilabialFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedBilabialFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedBilabialFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedBilabialFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedBilabialFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedBilabialFricative.Location = New System.Drawing.Point(84, 166)
        Me.btnUnvoicedBilabialFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedBilabialFricative.Name = "btnUnvoicedBilabialFricative"
        Me.btnUnvoicedBilabialFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedBilabialFricative.TabIndex = 45
        Me.btnUnvoicedBilabialFricative.Text = "ɸ"
        Me.btnUnvoicedBilabialFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedBilabialFricative
        '
        Me.btnVoicedBilabialFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedBilabialFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedBilabialFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedBilabialFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedBilabialFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedBilabialFricative.Location = New System.Drawing.Point(108, 166)
        Me.btnVoicedBilabialFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedBilabialFricative.Name = "btnVoicedBilabialFricative"
        Me.btnVoicedBilabialFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedBilabialFricative.TabIndex = 46
        Me.btnVoicedBilabialFricative.Text = "β"
        Me.btnVoicedBilabialFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedLabiodentalFricative
        '
        Me.btnUnvoicedLabiodentalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedLabiodentalFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedLabiodentalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedLabiodentalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedLabiodentalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedLabiodentalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedLabiodentalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedLabiodentalFricative.Location = New System.Drawing.Point(132, 166)
        Me.btnUnvoicedLabiodentalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedLabiodentalFricative.Name = "btnUnvoicedLabiodentalFricative"
        Me.btnUnvoicedLabiodentalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedLabiodentalFricative.TabIndex = 47
        Me.btnUnvoicedLabiodentalFricative.Text = "f"
        Me.btnUnvoicedLabiodentalFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedLabiodentalFricative
        '
        Me.btnVoicedLabiodentalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedLabiodentalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedLabiodentalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedLabiodentalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedLabiodentalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedLabiodentalFricative.Location = New System.Drawing.Point(156, 166)
        Me.btnVoicedLabiodentalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedLabiodentalFricative.Name = "btnVoicedLabiodentalFricative"
        Me.btnVoicedLabiodentalFricative.Size = New System.Drawing.Size(37, 32)
        Me.btnVoicedLabiodentalFricative.TabIndex = 48
        Me.btnVoicedLabiodentalFricative.Text = "v"
        Me.btnVoicedLabiodentalFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedDentalFricative
        '
        Me.btnUnvoicedDentalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedDentalFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedDentalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedDentalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedDentalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedDentalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedDentalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedDentalFricative.Location = New System.Drawing.Point(194, 166)
        Me.btnUnvoicedDentalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedDentalFricative.Name = "btnUnvoicedDentalFricative"
        Me.btnUnvoicedDentalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedDentalFricative.TabIndex = 49
        Me.btnUnvoicedDentalFricative.Text = "θ"
        Me.btnUnvoicedDentalFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedDentalFricative
        '
        Me.btnVoicedDentalFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedDentalFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedDentalFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedDentalFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedDentalFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedDentalFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedDentalFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedDentalFricative.Location = New System.Drawing.Point(218, 166)
        Me.btnVoicedDentalFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedDentalFricative.Name = "btnVoicedDentalFricative"
        Me.btnVoicedDentalFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedDentalFricative.TabIndex = 50
        Me.btnVoicedDentalFricative.Text = "ð"
        Me.btnVoicedDentalFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedAlveolarFricative
        '
        Me.btnUnvoicedAlveolarFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedAlveolarFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedAlveolarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedAlveolarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedAlveolarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedAlveolarFricative.Location = New System.Drawing.Point(242, 166)
        Me.btnUnvoicedAlveolarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedAlveolarFricative.Name = "btnUnvoicedAlveolarFricative"
        Me.btnUnvoicedAlveolarFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedAlveolarFricative.TabIndex = 51
        Me.btnUnvoicedAlveolarFricative.Text = "s"
        Me.btnUnvoicedAlveolarFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedAlveolarFricative
        '
        Me.btnVoicedAlveolarFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedAlveolarFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedAlveolarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedAlveolarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedAlveolarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedAlveolarFricative.Location = New System.Drawing.Point(266, 166)
        Me.btnVoicedAlveolarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedAlveolarFricative.Name = "btnVoicedAlveolarFricative"
        Me.btnVoicedAlveolarFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnVoicedAlveolarFricative.TabIndex = 52
        Me.btnVoicedAlveolarFricative.Text = "z"
        Me.btnVoicedAlveolarFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedPostalveolarFricative
        '
        Me.btnUnvoicedPostalveolarFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedPostalveolarFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedPostalveolarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPostalveolarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPostalveolarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedPostalveolarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedPostalveolarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedPostalveolarFricative.Location = New System.Drawing.Point(290, 166)
        Me.btnUnvoicedPostalveolarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedPostalveolarFricative.Name = "btnUnvoicedPostalveolarFricative"
        Me.btnUnvoicedPostalveolarFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedPostalveolarFricative.TabIndex = 53
        Me.btnUnvoicedPostalveolarFricative.Text = "ʃ"
        Me.btnUnvoicedPostalveolarFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedPostalveolarFricative
        '
        Me.btnVoicedPostalveolarFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedPostalveolarFricative.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVoicedPostalveolarFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedPostalveolarFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPostalveolarFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPostalveolarFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedPostalveolarFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedPostalveolarFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedPostalveolarFricative.Location = New System.Drawing.Point(314, 166)
        Me.btnVoicedPostalveolarFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedPostalveolarFricative.Name = "btnVoicedPostalveolarFricative"
        Me.btnVoicedPostalveolarFricative.Size = New System.Drawing.Size(41, 32)
        Me.btnVoicedPostalveolarFricative.TabIndex = 54
        Me.btnVoicedPostalveolarFricative.Text = "ʒ"
        Me.btnVoicedPostalveolarFricative.UseVisualStyleBackColor = True
        '
        'btnUnvoicedRetroflexFricative
        '
        Me.btnUnvoicedRetroflexFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUnvoicedRetroflexFricative.FlatAppearance.BorderSize = 0
        Me.btnUnvoicedRetroflexFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedRetroflexFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedRetroflexFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnvoicedRetroflexFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnvoicedRetroflexFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnUnvoicedRetroflexFricative.Location = New System.Drawing.Point(356, 166)
        Me.btnUnvoicedRetroflexFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUnvoicedRetroflexFricative.Name = "btnUnvoicedRetroflexFricative"
        Me.btnUnvoicedRetroflexFricative.Size = New System.Drawing.Size(23, 32)
        Me.btnUnvoicedRetroflexFricative.TabIndex = 55
        Me.btnUnvoicedRetroflexFricative.Text = "ʂ"
        Me.btnUnvoicedRetroflexFricative.UseVisualStyleBackColor = True
        '
        'btnVoicedRetroflexFricative
        '
        Me.btnVoicedRetroflexFricative.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVoicedRetroflexFricative.FlatAppearance.BorderSize = 0
        Me.btnVoicedRetroflexFricative.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexFricative.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexFricative.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVoicedRetroflexFricative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoicedRetroflexFricative.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnVoicedRetroflexFricative.Location = New System.Drawing.Point(380, 166)
        Me.btnVoicedRetroflexFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoicedRetroflexFricative.Name = "btnVoicedRetroflexFricative"
        Me.btnVoicedRetroflexFricative.Size = New System.Drawing.Size(27, 32)
        Me.btnVoicedRetroflexFricative.TabIndex = 56
        Me.btnVoicedRetroflexFricative.Text = "ʐ"
        Me.btnVoicedRetroflexFricative.UseVisualStyleBackColor = True
    End Sub

End Class
