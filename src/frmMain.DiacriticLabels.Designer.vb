Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Label38.Size = New System.Drawing.Size(79, 32)
        Me.Label38.TabIndex = 91
        Me.Label38.Text = "Mid-centralized"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label39.Location = New System.Drawing.Point(37, 298)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 32)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "Syllabic"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label41.Location = New System.Drawing.Point(156, 1)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 32)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "Breathy voiced"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label42.Location = New System.Drawing.Point(156, 34)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 32)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "Creaky voiced"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label43.Location = New System.Drawing.Point(156, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 32)
        Me.Label43.TabIndex = 96
        Me.Label43.Text = "Linguolabial"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label44.Location = New System.Drawing.Point(156, 100)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(77, 32)
        Me.Label44.TabIndex = 97
        Me.Label44.Text = "Labalized"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label45.Location = New System.Drawing.Point(156, 133)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(77, 32)
        Me.Label45.TabIndex = 98
        Me.Label45.Text = "Palatalized"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label46.Location = New System.Drawing.Point(156, 166)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(77, 32)
        Me.Label46.TabIndex = 99
        Me.Label46.Text = "Velarized"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label47.Location = New System.Drawing.Point(156, 199)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 32)
        Me.Label47.TabIndex = 100
        Me.Label47.Text = "Pharyngealized"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.Label48, 3)
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label48.Location = New System.Drawing.Point(156, 232)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(288, 32)
        Me.Label48.TabIndex = 101
        Me.Label48.Text = "Velarized or pharyngealized"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label49.Location = New System.Drawing.Point(156, 265)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 32)
        Me.Label49.TabIndex = 102
        Me.Label49.Text = "Raised"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label50.Location = New System.Drawing.Point(156, 298)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 32)
        Me.Label50.TabIndex = 103
        Me.Label50.Text = "Lowered"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label52.Location = New System.Drawing.Point(273, 1)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(171, 32)
        Me.Label52.TabIndex = 105
        Me.Label52.Text = "Dental"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label53.Location = New System.Drawing.Point(273, 34)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(171, 32)
        Me.Label53.TabIndex = 106
        Me.Label53.Text = "Apical"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label54.Location = New System.Drawing.Point(273, 67)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(171, 32)
        Me.Label54.TabIndex = 107
        Me.Label54.Text = "Laminal"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label55.Location = New System.Drawing.Point(273, 100)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(171, 32)
        Me.Label55.TabIndex = 108
        Me.Label55.Text = "Nasalized"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label56.Location = New System.Drawing.Point(273, 133)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(171, 32)
        Me.Label56.TabIndex = 109
        Me.Label56.Text = "Nasal release"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label57.Location = New System.Drawing.Point(273, 166)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(171, 32)
        Me.Label57.TabIndex = 110
        Me.Label57.Text = "Lateral release"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label58.Location = New System.Drawing.Point(273, 199)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(171, 32)
        Me.Label58.TabIndex = 111
        Me.Label58.Text = "No audible release"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label60.Location = New System.Drawing.Point(273, 265)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(171, 32)
        Me.Label60.TabIndex = 113
        Me.Label60.Text = "Advanced tongue root"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.Label61.Location = New System.Drawing.Point(273, 298)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(171, 32)
        Me.Label61.TabIndex = 114
        Me.Label61.Text = "Retracted tongue root"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 736)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Charis SIL", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMain"
        Me.Text = "IPAtype"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.panVowels.ResumeLayout(False)
        Me.panVowels.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
