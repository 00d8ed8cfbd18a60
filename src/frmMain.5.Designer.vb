Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label164.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(409, 191)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(10, 15)
        Me.Label164.TabIndex = 285
        Me.Label164.Text = "."
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(318, 191)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(10, 15)
        Me.Label165.TabIndex = 284
        Me.Label165.Text = "."
        Me.cboGhz03.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz03.BackColor = System.Drawing.Color.Black
        Me.cboGhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz03.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz03.FormattingEnabled = True
        Me.cboGhz03.Location = New System.Drawing.Point(214, 186)
        Me.cboGhz03.Name = "cboGhz03"
        Me.cboGhz03.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz03.TabIndex = 246
        Me.txtGhzHz03.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz03.Location = New System.Drawing.Point(420, 187)
        Me.txtGhzHz03.Name = "txtGhzHz03"
        Me.txtGhzHz03.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz03.TabIndex = 250
        Me.txtGhzKhz03.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz03.Location = New System.Drawing.Point(376, 187)
        Me.txtGhzKhz03.Name = "txtGhzKhz03"
        Me.txtGhzKhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz03.TabIndex = 249
        Me.txtGhzKhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGhzMhz03.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz03.Location = New System.Drawing.Point(331, 187)
        Me.txtGhzMhz03.Name = "txtGhzMhz03"
        Me.txtGhzMhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz03.TabIndex = 248
        Me.txtGhzMhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(409, 169)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(10, 15)
        Me.Label166.TabIndex = 283
        Me.Label166.Text = "."
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(318, 169)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(10, 15)
        Me.Label167.TabIndex = 282
        Me.Label167.Text = "."
        Me.cboGhz02.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz02.BackColor = System.Drawing.Color.Black
        Me.cboGhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz02.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz02.FormattingEnabled = True
        Me.cboGhz02.Location = New System.Drawing.Point(214, 164)
        Me.cboGhz02.Name = "cboGhz02"
        Me.cboGhz02.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz02.TabIndex = 239
        Me.txtGhzHz02.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz02.Location = New System.Drawing.Point(420, 165)
        Me.txtGhzHz02.Name = "txtGhzHz02"
        Me.txtGhzHz02.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz02.TabIndex = 244
        Me.txtGhzKhz02.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz02.Location = New System.Drawing.Point(376, 165)
        Me.txtGhzKhz02.Name = "txtGhzKhz02"
        Me.txtGhzKhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz02.TabIndex = 242
        Me.txtGhzKhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGhzMhz02.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz02.Location = New System.Drawing.Point(331, 165)
        Me.txtGhzMhz02.Name = "txtGhzMhz02"
        Me.txtGhzMhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz02.TabIndex = 241
        Me.txtGhzMhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(409, 147)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(10, 15)
        Me.Label168.TabIndex = 281
        Me.Label168.Text = "."
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(318, 147)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(10, 15)
        Me.Label169.TabIndex = 280
        Me.Label169.Text = "."
        Me.cboGhz01.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz01.BackColor = System.Drawing.Color.Black
        Me.cboGhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz01.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz01.FormattingEnabled = True
        Me.cboGhz01.Location = New System.Drawing.Point(214, 142)
        Me.cboGhz01.Name = "cboGhz01"
        Me.cboGhz01.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz01.TabIndex = 230
        Me.lblGhzMode.AutoSize = True
        Me.lblGhzMode.Location = New System.Drawing.Point(221, 123)
        Me.lblGhzMode.Name = "lblGhzMode"
        Me.lblGhzMode.Size = New System.Drawing.Size(47, 17)
        Me.lblGhzMode.TabIndex = 279
        Me.lblGhzMode.Text = "Mode"
        Me.txtGhzHz01.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz01.Location = New System.Drawing.Point(420, 143)
        Me.txtGhzHz01.Name = "txtGhzHz01"
        Me.txtGhzHz01.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz01.TabIndex = 237
        Me.txtGhzKhz01.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz01.Location = New System.Drawing.Point(376, 143)
        Me.txtGhzKhz01.Name = "txtGhzKhz01"
        Me.txtGhzKhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz01.TabIndex = 234
        Me.txtGhzKhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGhzMhz01.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz01.Location = New System.Drawing.Point(331, 143)
        Me.txtGhzMhz01.Name = "txtGhzMhz01"
        Me.txtGhzMhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz01.TabIndex = 232
        Me.txtGhzMhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblGhzHz.AutoSize = True
        Me.lblGhzHz.Location = New System.Drawing.Point(425, 123)
        Me.lblGhzHz.Name = "lblGhzHz"
        Me.lblGhzHz.Size = New System.Drawing.Size(26, 17)
        Me.lblGhzHz.TabIndex = 274
        Me.lblGhzHz.Text = "Hz"
        Me.lblGhzKhz.AutoSize = True
        Me.lblGhzKhz.Location = New System.Drawing.Point(375, 123)
        Me.lblGhzKhz.Name = "lblGhzKhz"
        Me.lblGhzKhz.Size = New System.Drawing.Size(38, 17)
        Me.lblGhzKhz.TabIndex = 272
        Me.lblGhzKhz.Text = "KHz"
        Me.lblGhzMhz.AutoSize = True
        Me.lblGhzMhz.Location = New System.Drawing.Point(328, 123)
        Me.lblGhzMhz.Name = "lblGhzMhz"
        Me.lblGhzMhz.Size = New System.Drawing.Size(41, 17)
        Me.lblGhzMhz.TabIndex = 270
        Me.lblGhzMhz.Text = "MHz"
        Me.lblGhzPt.AutoSize = True
        Me.lblGhzPt.Location = New System.Drawing.Point(169, 123)
        Me.lblGhzPt.Name = "lblGhzPt"
        Me.lblGhzPt.Size = New System.Drawing.Size(42, 17)
        Me.lblGhzPt.TabIndex = 269
        Me.lblGhzPt.Text = "Point"
        Me.lblGhz09.AutoSize = True
        Me.lblGhz09.Location = New System.Drawing.Point(177, 323)
        Me.lblGhz09.Name = "lblGhz09"
        Me.lblGhz09.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz09.TabIndex = 247
        Me.lblGhz09.Text = "09:"
        Me.lblGhz08.AutoSize = True
        Me.lblGhz08.Location = New System.Drawing.Point(177, 301)
        Me.lblGhz08.Name = "lblGhz08"
        Me.lblGhz08.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz08.TabIndex = 245
        Me.lblGhz08.Text = "08:"
        Me.lblGhz07.AutoSize = True
        Me.lblGhz07.Location = New System.Drawing.Point(177, 279)
        Me.lblGhz07.Name = "lblGhz07"
        Me.lblGhz07.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz07.TabIndex = 243
        Me.lblGhz07.Text = "07:"
        Me.lblGhz06.AutoSize = True
        Me.lblGhz06.Location = New System.Drawing.Point(177, 257)
        Me.lblGhz06.Name = "lblGhz06"
        Me.lblGhz06.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz06.TabIndex = 240
        Me.lblGhz06.Text = "06:"
        Me.lblGhz05.AutoSize = True
        Me.lblGhz05.Location = New System.Drawing.Point(177, 235)
        Me.lblGhz05.Name = "lblGhz05"
        Me.lblGhz05.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz05.TabIndex = 238
        Me.lblGhz05.Text = "05:"
        Me.lblGhz04.AutoSize = True
        Me.lblGhz04.Location = New System.Drawing.Point(177, 213)
        Me.lblGhz04.Name = "lblGhz04"
        Me.lblGhz04.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz04.TabIndex = 236
        Me.lblGhz04.Text = "04:"
        Me.lblGhz03.AutoSize = True
        Me.lblGhz03.Location = New System.Drawing.Point(177, 191)
        Me.lblGhz03.Name = "lblGhz03"
        Me.lblGhz03.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz03.TabIndex = 235
        Me.lblGhz03.Text = "03:"
        Me.lblGhz02.AutoSize = True
        Me.lblGhz02.Location = New System.Drawing.Point(177, 169)
        Me.lblGhz02.Name = "lblGhz02"
        Me.lblGhz02.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz02.TabIndex = 233
        Me.lblGhz02.Text = "02:"
        Me.lblGhz01.AutoSize = True
        Me.lblGhz01.Location = New System.Drawing.Point(177, 147)
        Me.lblGhz01.Name = "lblGhz01"
        Me.lblGhz01.Size = New System.Drawing.Size(29, 17)
        Me.lblGhz01.TabIndex = 231
        Me.lblGhz01.Text = "01:"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(652, 566)
        Me.Controls.Add(Me.tabControlAutoMode)
        Me.Controls.Add(Me.mnuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kenwood® TS-2000 Auto Mode Memory Manager"
        Me.grpAutoMode.ResumeLayout(False)
        Me.grpAutoMode.PerformLayout()
        Me.mnuStrip1.ResumeLayout(False)
        Me.mnuStrip1.PerformLayout()
        Me.tabControlAutoMode.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.staStripStatus.ResumeLayout(False)
        Me.staStripStatus.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.staStripHf.ResumeLayout(False)
        Me.staStripHf.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.staStripVhf.ResumeLayout(False)
        Me.staStripVhf.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.staStripUhf.ResumeLayout(False)
        Me.staStripUhf.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.staStripGhz.ResumeLayout(False)
        Me.staStripGhz.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
