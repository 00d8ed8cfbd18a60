Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(339, 131)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(10, 15)
        Me.Label137.TabIndex = 212
        Me.Label137.Text = "."
        '
        'cboUhf01
        '
        Me.cboUhf01.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf01.BackColor = System.Drawing.Color.Black
        Me.cboUhf01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf01.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf01.FormattingEnabled = True
        Me.cboUhf01.Location = New System.Drawing.Point(227, 126)
        Me.cboUhf01.Name = "cboUhf01"
        Me.cboUhf01.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf01.TabIndex = 162
        '
        'lblUhfMode
        '
        Me.lblUhfMode.AutoSize = True
        Me.lblUhfMode.Location = New System.Drawing.Point(233, 107)
        Me.lblUhfMode.Name = "lblUhfMode"
        Me.lblUhfMode.Size = New System.Drawing.Size(47, 17)
        Me.lblUhfMode.TabIndex = 211
        Me.lblUhfMode.Text = "Mode"
        '
        'txtUhfHz01
        '
        Me.txtUhfHz01.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz01.Location = New System.Drawing.Point(393, 127)
        Me.txtUhfHz01.Name = "txtUhfHz01"
        Me.txtUhfHz01.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz01.TabIndex = 169
        '
        'txtUhfKhz01
        '
        Me.txtUhfKhz01.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz01.Location = New System.Drawing.Point(349, 127)
        Me.txtUhfKhz01.Name = "txtUhfKhz01"
        Me.txtUhfKhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz01.TabIndex = 166
        Me.txtUhfKhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz01
        '
        Me.txtUhfMhz01.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz01.Location = New System.Drawing.Point(304, 127)
        Me.txtUhfMhz01.Name = "txtUhfMhz01"
        Me.txtUhfMhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz01.TabIndex = 164
        Me.txtUhfMhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUhfHz
        '
        Me.lblUhfHz.AutoSize = True
        Me.lblUhfHz.Location = New System.Drawing.Point(398, 107)
        Me.lblUhfHz.Name = "lblUhfHz"
        Me.lblUhfHz.Size = New System.Drawing.Size(26, 17)
        Me.lblUhfHz.TabIndex = 206
        Me.lblUhfHz.Text = "Hz"
        '
        'lblUhfKhz
        '
        Me.lblUhfKhz.AutoSize = True
        Me.lblUhfKhz.Location = New System.Drawing.Point(347, 107)
        Me.lblUhfKhz.Name = "lblUhfKhz"
        Me.lblUhfKhz.Size = New System.Drawing.Size(38, 17)
        Me.lblUhfKhz.TabIndex = 204
        Me.lblUhfKhz.Text = "KHz"
        '
        'lblUhfMhz
        '
        Me.lblUhfMhz.AutoSize = True
        Me.lblUhfMhz.Location = New System.Drawing.Point(301, 107)
        Me.lblUhfMhz.Name = "lblUhfMhz"
        Me.lblUhfMhz.Size = New System.Drawing.Size(41, 17)
        Me.lblUhfMhz.TabIndex = 202
        Me.lblUhfMhz.Text = "MHz"
        '
        'lblUhfPt
        '
        Me.lblUhfPt.AutoSize = True
        Me.lblUhfPt.Location = New System.Drawing.Point(181, 107)
        Me.lblUhfPt.Name = "lblUhfPt"
        Me.lblUhfPt.Size = New System.Drawing.Size(42, 17)
        Me.lblUhfPt.TabIndex = 201
        Me.lblUhfPt.Text = "Point"
        '
        'lblUhf09
        '
        Me.lblUhf09.AutoSize = True
        Me.lblUhf09.Location = New System.Drawing.Point(189, 307)
        Me.lblUhf09.Name = "lblUhf09"
        Me.lblUhf09.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf09.TabIndex = 179
        Me.lblUhf09.Text = "09:"
        '
        'lblUhf08
        '
        Me.lblUhf08.AutoSize = True
        Me.lblUhf08.Location = New System.Drawing.Point(189, 285)
        Me.lblUhf08.Name = "lblUhf08"
        Me.lblUhf08.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf08.TabIndex = 177
        Me.lblUhf08.Text = "08:"
        '
        'lblUhf07
        '
        Me.lblUhf07.AutoSize = True
        Me.lblUhf07.Location = New System.Drawing.Point(189, 263)
        Me.lblUhf07.Name = "lblUhf07"
        Me.lblUhf07.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf07.TabIndex = 175
        Me.lblUhf07.Text = "07:"
        '
        'lblUhf06
        '
        Me.lblUhf06.AutoSize = True
        Me.lblUhf06.Location = New System.Drawing.Point(189, 241)
        Me.lblUhf06.Name = "lblUhf06"
        Me.lblUhf06.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf06.TabIndex = 172
        Me.lblUhf06.Text = "06:"
        '
        'lblUhf05
        '
        Me.lblUhf05.AutoSize = True
        Me.lblUhf05.Location = New System.Drawing.Point(189, 219)
        Me.lblUhf05.Name = "lblUhf05"
        Me.lblUhf05.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf05.TabIndex = 170
        Me.lblUhf05.Text = "05:"
        '
        'lblUhf04
        '
        Me.lblUhf04.AutoSize = True
        Me.lblUhf04.Location = New System.Drawing.Point(189, 197)
        Me.lblUhf04.Name = "lblUhf04"
        Me.lblUhf04.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf04.TabIndex = 168
        Me.lblUhf04.Text = "04:"
        '
        'lblUhf03
        '
        Me.lblUhf03.AutoSize = True
        Me.lblUhf03.Location = New System.Drawing.Point(189, 175)
        Me.lblUhf03.Name = "lblUhf03"
        Me.lblUhf03.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf03.TabIndex = 167
        Me.lblUhf03.Text = "03:"
        '
        'lblUhf02
        '
        Me.lblUhf02.AutoSize = True
        Me.lblUhf02.Location = New System.Drawing.Point(189, 153)
        Me.lblUhf02.Name = "lblUhf02"
        Me.lblUhf02.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf02.TabIndex = 165
        Me.lblUhf02.Text = "02:"
        '
        'lblUhf01
        '
        Me.lblUhf01.AutoSize = True
        Me.lblUhf01.Location = New System.Drawing.Point(189, 131)
        Me.lblUhf01.Name = "lblUhf01"
        Me.lblUhf01.Size = New System.Drawing.Size(29, 17)
        Me.lblUhf01.TabIndex = 163
        Me.lblUhf01.Text = "01:"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.btnClearGhzForm)
        Me.TabPage5.Controls.Add(Me.staStripGhz)
        Me.TabPage5.Controls.Add(Me.lblGhzHelp)
        Me.TabPage5.Controls.Add(Me.btnWriteGhz)
        Me.TabPage5.Controls.Add(Me.btnReadGhz)
        Me.TabPage5.Controls.Add(Me.lblGhzGhz)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Label185)
        Me.TabPage5.Controls.Add(Me.Label186)
        Me.TabPage5.Controls.Add(Me.Label187)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Controls.Add(Me.Label189)
        Me.TabPage5.Controls.Add(Me.Label190)
        Me.TabPage5.Controls.Add(Me.Label191)
        Me.TabPage5.Controls.Add(Me.Label192)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz09)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz08)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz07)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz06)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz05)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz04)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz03)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz02)
        Me.TabPage5.Controls.Add(Me.txtGhzGhz01)
        Me.TabPage5.Controls.Add(Me.Label152)
        Me.TabPage5.Controls.Add(Me.Label153)
        Me.TabPage5.Controls.Add(Me.cboGhz09)
        Me.TabPage5.Controls.Add(Me.txtGhzHz09)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz09)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz09)
        Me.TabPage5.Controls.Add(Me.Label154)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.cboGhz08)
        Me.TabPage5.Controls.Add(Me.txtGhzHz08)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz08)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz08)
        Me.TabPage5.Controls.Add(Me.Label156)
        Me.TabPage5.Controls.Add(Me.Label157)
        Me.TabPage5.Controls.Add(Me.cboGhz07)
        Me.TabPage5.Controls.Add(Me.txtGhzHz07)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz07)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz07)
        Me.TabPage5.Controls.Add(Me.Label158)
        Me.TabPage5.Controls.Add(Me.Label159)
        Me.TabPage5.Controls.Add(Me.cboGhz06)
        Me.TabPage5.Controls.Add(Me.txtGhzHz06)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz06)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz06)
        Me.TabPage5.Controls.Add(Me.Label160)
        Me.TabPage5.Controls.Add(Me.Label161)
        Me.TabPage5.Controls.Add(Me.cboGhz05)
        Me.TabPage5.Controls.Add(Me.txtGhzHz05)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz05)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz05)
        Me.TabPage5.Controls.Add(Me.Label162)
        Me.TabPage5.Controls.Add(Me.Label163)
        Me.TabPage5.Controls.Add(Me.cboGhz04)
        Me.TabPage5.Controls.Add(Me.txtGhzHz04)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz04)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz04)
        Me.TabPage5.Controls.Add(Me.Label164)
        Me.TabPage5.Controls.Add(Me.Label165)
        Me.TabPage5.Controls.Add(Me.cboGhz03)
        Me.TabPage5.Controls.Add(Me.txtGhzHz03)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz03)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz03)
        Me.TabPage5.Controls.Add(Me.Label166)
        Me.TabPage5.Controls.Add(Me.Label167)
        Me.TabPage5.Controls.Add(Me.cboGhz02)
        Me.TabPage5.Controls.Add(Me.txtGhzHz02)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz02)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz02)
        Me.TabPage5.Controls.Add(Me.Label168)
        Me.TabPage5.Controls.Add(Me.Label169)
        Me.TabPage5.Controls.Add(Me.cboGhz01)
        Me.TabPage5.Controls.Add(Me.lblGhzMode)
        Me.TabPage5.Controls.Add(Me.txtGhzHz01)
        Me.TabPage5.Controls.Add(Me.txtGhzKhz01)
        Me.TabPage5.Controls.Add(Me.txtGhzMhz01)
        Me.TabPage5.Controls.Add(Me.lblGhzHz)
        Me.TabPage5.Controls.Add(Me.lblGhzKhz)
        Me.TabPage5.Controls.Add(Me.lblGhzMhz)
        Me.TabPage5.Controls.Add(Me.lblGhzPt)
        Me.TabPage5.Controls.Add(Me.lblGhz09)
        Me.TabPage5.Controls.Add(Me.lblGhz08)
        Me.TabPage5.Controls.Add(Me.lblGhz07)
        Me.TabPage5.Controls.Add(Me.lblGhz06)
        Me.TabPage5.Controls.Add(Me.lblGhz05)
        Me.TabPage5.Controls.Add(Me.lblGhz04)
        Me.TabPage5.Controls.Add(Me.lblGhz03)
        Me.TabPage5.Controls.Add(Me.lblGhz02)
        Me.TabPage5.Controls.Add(Me.lblGhz01)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(644, 512)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "1.2 GHz Band"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(258, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.TabIndex = 323
        Me.Label2.Text = "1.2 GHz Band"
        '
        'btnClearGhzForm
        '
        Me.btnClearGhzForm.ForeColor = System.Drawing.Color.Blue
        Me.btnClearGhzForm.Location = New System.Drawing.Point(285, 394)
        Me.btnClearGhzForm.Name = "btnClearGhzForm"
        Me.btnClearGhzForm.Size = New System.Drawing.Size(75, 27)
        Me.btnClearGhzForm.TabIndex = 322
        Me.btnClearGhzForm.Text = "Clear All"
        Me.btnClearGhzForm.UseVisualStyleBackColor = True
        '
        'staStripGhz
        '
        Me.staStripGhz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.staStripGhz.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stalblGhz})
        Me.staStripGhz.Location = New System.Drawing.Point(0, 481)
        Me.staStripGhz.Name = "staStripGhz"
        Me.staStripGhz.Size = New System.Drawing.Size(640, 27)
        Me.staStripGhz.TabIndex = 321
        Me.staStripGhz.Text = "StatusStrip1"
        '
        'stalblGhz
        '
        Me.stalblGhz.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stalblGhz.ForeColor = System.Drawing.Color.Blue
        Me.stalblGhz.Name = "stalblGhz"
        Me.stalblGhz.Size = New System.Drawing.Size(290, 22)
        Me.stalblGhz.Text = "1.2 GHz Band Auto Mode Settings"
        '
        'lblGhzHelp
        '
        Me.lblGhzHelp.AutoSize = True
        Me.lblGhzHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGhzHelp.ForeColor = System.Drawing.Color.Blue
        Me.lblGhzHelp.Location = New System.Drawing.Point(6, 43)
        Me.lblGhzHelp.Name = "lblGhzHelp"
        Me.lblGhzHelp.Size = New System.Drawing.Size(618, 80)
        Me.lblGhzHelp.TabIndex = 319
        Me.lblGhzHelp.Text = resources.GetString("lblGhzHelp.Text")
        '
        'btnWriteGhz
        '
        Me.btnWriteGhz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnWriteGhz.Location = New System.Drawing.Point(227, 434)
        Me.btnWriteGhz.Name = "btnWriteGhz"
        Me.btnWriteGhz.Size = New System.Drawing.Size(191, 30)
        Me.btnWriteGhz.TabIndex = 279
        Me.btnWriteGhz.Text = "Write 1.2 GHz Band Settings"
        Me.btnWriteGhz.UseVisualStyleBackColor = True
        '
        'btnReadGhz
        '
        Me.btnReadGhz.ForeColor = System.Drawing.Color.Green
        Me.btnReadGhz.Location = New System.Drawing.Point(227, 350)
        Me.btnReadGhz.Name = "btnReadGhz"
        Me.btnReadGhz.Size = New System.Drawing.Size(191, 30)
        Me.btnReadGhz.TabIndex = 280
        Me.btnReadGhz.Text = "Read 1.2 GHz Band Settings"
        Me.btnReadGhz.UseVisualStyleBackColor = True
        '
        'lblGhzGhz
        '
        Me.lblGhzGhz.AutoSize = True
        Me.lblGhzGhz.Location = New System.Drawing.Point(284, 123)
        Me.lblGhzGhz.Name = "lblGhzGhz"
        Me.lblGhzGhz.Size = New System.Drawing.Size(37, 17)
        Me.lblGhzGhz.TabIndex = 316
        Me.lblGhzGhz.Text = "GHz"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(365, 323)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(10, 15)
        Me.Label184.TabIndex = 315
        Me.Label184.Text = "."
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(365, 301)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(10, 15)
        Me.Label185.TabIndex = 314
        Me.Label185.Text = "."
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(365, 279)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(10, 15)
        Me.Label186.TabIndex = 313
        Me.Label186.Text = "."
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(365, 257)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(10, 15)
        Me.Label187.TabIndex = 312
        Me.Label187.Text = "."
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(365, 235)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(10, 15)
        Me.Label188.TabIndex = 311
        Me.Label188.Text = "."
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(365, 213)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(10, 15)
        Me.Label189.TabIndex = 310
        Me.Label189.Text = "."
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(365, 191)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(10, 15)
        Me.Label190.TabIndex = 309
        Me.Label190.Text = "."
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(365, 169)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(10, 15)
        Me.Label191.TabIndex = 308
        Me.Label191.Text = "."
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(365, 147)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(10, 15)
        Me.Label192.TabIndex = 307
        Me.Label192.Text = "."
        '
        'txtGhzGhz09
        '
        Me.txtGhzGhz09.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz09.Location = New System.Drawing.Point(285, 319)
        Me.txtGhzGhz09.Name = "txtGhzGhz09"
        Me.txtGhzGhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz09.TabIndex = 306
        Me.txtGhzGhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz08
        '
        Me.txtGhzGhz08.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz08.Location = New System.Drawing.Point(285, 297)
        Me.txtGhzGhz08.Name = "txtGhzGhz08"
        Me.txtGhzGhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz08.TabIndex = 305
        Me.txtGhzGhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz07
        '
        Me.txtGhzGhz07.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz07.Location = New System.Drawing.Point(285, 275)
        Me.txtGhzGhz07.Name = "txtGhzGhz07"
        Me.txtGhzGhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz07.TabIndex = 304
        Me.txtGhzGhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz06
        '
        Me.txtGhzGhz06.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz06.Location = New System.Drawing.Point(285, 253)
        Me.txtGhzGhz06.Name = "txtGhzGhz06"
        Me.txtGhzGhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz06.TabIndex = 303
        Me.txtGhzGhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz05
        '
        Me.txtGhzGhz05.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz05.Location = New System.Drawing.Point(285, 231)
        Me.txtGhzGhz05.Name = "txtGhzGhz05"
        Me.txtGhzGhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz05.TabIndex = 302
        Me.txtGhzGhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz04
        '
        Me.txtGhzGhz04.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz04.Location = New System.Drawing.Point(285, 209)
        Me.txtGhzGhz04.Name = "txtGhzGhz04"
        Me.txtGhzGhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz04.TabIndex = 301
        Me.txtGhzGhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz03
        '
        Me.txtGhzGhz03.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz03.Location = New System.Drawing.Point(285, 187)
        Me.txtGhzGhz03.Name = "txtGhzGhz03"
        Me.txtGhzGhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz03.TabIndex = 300
        Me.txtGhzGhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz02
        '
        Me.txtGhzGhz02.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz02.Location = New System.Drawing.Point(285, 165)
        Me.txtGhzGhz02.Name = "txtGhzGhz02"
        Me.txtGhzGhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz02.TabIndex = 299
        Me.txtGhzGhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGhzGhz01
        '
        Me.txtGhzGhz01.BackColor = System.Drawing.Color.Black
        Me.txtGhzGhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzGhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzGhz01.Location = New System.Drawing.Point(285, 143)
        Me.txtGhzGhz01.Name = "txtGhzGhz01"
        Me.txtGhzGhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzGhz01.TabIndex = 298
        Me.txtGhzGhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(409, 323)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(10, 15)
        Me.Label152.TabIndex = 297
        Me.Label152.Text = "."
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(318, 323)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(10, 15)
        Me.Label153.TabIndex = 296
        Me.Label153.Text = "."
        '
        'cboGhz09
        '
        Me.cboGhz09.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz09.BackColor = System.Drawing.Color.Black
        Me.cboGhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz09.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz09.FormattingEnabled = True
        Me.cboGhz09.Location = New System.Drawing.Point(214, 318)
        Me.cboGhz09.Name = "cboGhz09"
        Me.cboGhz09.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz09.TabIndex = 275
        '
        'txtGhzHz09
        '
        Me.txtGhzHz09.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz09.Location = New System.Drawing.Point(420, 319)
        Me.txtGhzHz09.Name = "txtGhzHz09"
        Me.txtGhzHz09.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz09.TabIndex = 278
        '
        'txtGhzKhz09
        '
        Me.txtGhzKhz09.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz09.Location = New System.Drawing.Point(376, 319)
        Me.txtGhzKhz09.Name = "txtGhzKhz09"
        Me.txtGhzKhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz09.TabIndex = 277
        Me.txtGhzKhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGhzMhz09
        '
        Me.txtGhzMhz09.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz09.Location = New System.Drawing.Point(331, 319)
        Me.txtGhzMhz09.Name = "txtGhzMhz09"
        Me.txtGhzMhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz09.TabIndex = 276
        Me.txtGhzMhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(409, 301)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(10, 15)
        Me.Label154.TabIndex = 295
        Me.Label154.Text = "."
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(318, 301)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(10, 15)
        Me.Label155.TabIndex = 294
        Me.Label155.Text = "."
        '
        'cboGhz08
        '
        Me.cboGhz08.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz08.BackColor = System.Drawing.Color.Black
        Me.cboGhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz08.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz08.FormattingEnabled = True
        Me.cboGhz08.Location = New System.Drawing.Point(214, 296)
        Me.cboGhz08.Name = "cboGhz08"
        Me.cboGhz08.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz08.TabIndex = 267
        '
        'txtGhzHz08
        '
        Me.txtGhzHz08.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz08.Location = New System.Drawing.Point(420, 297)
        Me.txtGhzHz08.Name = "txtGhzHz08"
        Me.txtGhzHz08.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz08.TabIndex = 273
        '
        'txtGhzKhz08
        '
        Me.txtGhzKhz08.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz08.Location = New System.Drawing.Point(376, 297)
        Me.txtGhzKhz08.Name = "txtGhzKhz08"
        Me.txtGhzKhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz08.TabIndex = 271
        Me.txtGhzKhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGhzMhz08
        '
        Me.txtGhzMhz08.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz08.Location = New System.Drawing.Point(331, 297)
        Me.txtGhzMhz08.Name = "txtGhzMhz08"
        Me.txtGhzMhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz08.TabIndex = 268
        Me.txtGhzMhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(409, 279)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(10, 15)
        Me.Label156.TabIndex = 293
        Me.Label156.Text = "."
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(318, 279)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(10, 15)
        Me.Label157.TabIndex = 292
        Me.Label157.Text = "."
        '
        'cboGhz07
        '
        Me.cboGhz07.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz07.BackColor = System.Drawing.Color.Black
        Me.cboGhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz07.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz07.FormattingEnabled = True
        Me.cboGhz07.Location = New System.Drawing.Point(214, 274)
        Me.cboGhz07.Name = "cboGhz07"
        Me.cboGhz07.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz07.TabIndex = 263
        '
        'txtGhzHz07
        '
        Me.txtGhzHz07.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz07.Location = New System.Drawing.Point(420, 275)
        Me.txtGhzHz07.Name = "txtGhzHz07"
        Me.txtGhzHz07.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz07.TabIndex = 266
        '
        'txtGhzKhz07
        '
        Me.txtGhzKhz07.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz07.Location = New System.Drawing.Point(376, 275)
        Me.txtGhzKhz07.Name = "txtGhzKhz07"
        Me.txtGhzKhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz07.TabIndex = 265
        Me.txtGhzKhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGhzMhz07
        '
        Me.txtGhzMhz07.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz07.Location = New System.Drawing.Point(331, 275)
        Me.txtGhzMhz07.Name = "txtGhzMhz07"
        Me.txtGhzMhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz07.TabIndex = 264
        Me.txtGhzMhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(409, 257)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(10, 15)
        Me.Label158.TabIndex = 291
        Me.Label158.Text = "."
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(318, 257)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(10, 15)
        Me.Label159.TabIndex = 290
        Me.Label159.Text = "."
        '
        'cboGhz06
        '
        Me.cboGhz06.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz06.BackColor = System.Drawing.Color.Black
        Me.cboGhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz06.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz06.FormattingEnabled = True
        Me.cboGhz06.Location = New System.Drawing.Point(214, 252)
        Me.cboGhz06.Name = "cboGhz06"
        Me.cboGhz06.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz06.TabIndex = 259
        '
        'txtGhzHz06
        '
        Me.txtGhzHz06.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz06.Location = New System.Drawing.Point(420, 253)
        Me.txtGhzHz06.Name = "txtGhzHz06"
        Me.txtGhzHz06.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz06.TabIndex = 262
        '
        'txtGhzKhz06
        '
        Me.txtGhzKhz06.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz06.Location = New System.Drawing.Point(376, 253)
        Me.txtGhzKhz06.Name = "txtGhzKhz06"
        Me.txtGhzKhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz06.TabIndex = 261
        Me.txtGhzKhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGhzMhz06
        '
        Me.txtGhzMhz06.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz06.Location = New System.Drawing.Point(331, 253)
        Me.txtGhzMhz06.Name = "txtGhzMhz06"
        Me.txtGhzMhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz06.TabIndex = 260
        Me.txtGhzMhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(409, 235)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(10, 15)
        Me.Label160.TabIndex = 289
        Me.Label160.Text = "."
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(318, 235)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(10, 15)
        Me.Label161.TabIndex = 288
        Me.Label161.Text = "."
        '
        'cboGhz05
        '
        Me.cboGhz05.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz05.BackColor = System.Drawing.Color.Black
        Me.cboGhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz05.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz05.FormattingEnabled = True
        Me.cboGhz05.Location = New System.Drawing.Point(214, 230)
        Me.cboGhz05.Name = "cboGhz05"
        Me.cboGhz05.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz05.TabIndex = 255
        '
        'txtGhzHz05
        '
        Me.txtGhzHz05.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz05.Location = New System.Drawing.Point(420, 231)
        Me.txtGhzHz05.Name = "txtGhzHz05"
        Me.txtGhzHz05.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz05.TabIndex = 258
        '
        'txtGhzKhz05
        '
        Me.txtGhzKhz05.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz05.Location = New System.Drawing.Point(376, 231)
        Me.txtGhzKhz05.Name = "txtGhzKhz05"
        Me.txtGhzKhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz05.TabIndex = 257
        Me.txtGhzKhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGhzMhz05
        '
        Me.txtGhzMhz05.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz05.Location = New System.Drawing.Point(331, 231)
        Me.txtGhzMhz05.Name = "txtGhzMhz05"
        Me.txtGhzMhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz05.TabIndex = 256
        Me.txtGhzMhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(409, 213)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(10, 15)
        Me.Label162.TabIndex = 287
        Me.Label162.Text = "."
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(318, 213)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(10, 15)
        Me.Label163.TabIndex = 286
        Me.Label163.Text = "."
        '
        'cboGhz04
        '
        Me.cboGhz04.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGhz04.BackColor = System.Drawing.Color.Black
        Me.cboGhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGhz04.ForeColor = System.Drawing.Color.Lime
        Me.cboGhz04.FormattingEnabled = True
        Me.cboGhz04.Location = New System.Drawing.Point(214, 208)
        Me.cboGhz04.Name = "cboGhz04"
        Me.cboGhz04.Size = New System.Drawing.Size(63, 23)
        Me.cboGhz04.TabIndex = 251
        '
        'txtGhzHz04
        '
        Me.txtGhzHz04.BackColor = System.Drawing.Color.Black
        Me.txtGhzHz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzHz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzHz04.Location = New System.Drawing.Point(420, 209)
        Me.txtGhzHz04.Name = "txtGhzHz04"
        Me.txtGhzHz04.Size = New System.Drawing.Size(36, 22)
        Me.txtGhzHz04.TabIndex = 254
        '
        'txtGhzKhz04
        '
        Me.txtGhzKhz04.BackColor = System.Drawing.Color.Black
        Me.txtGhzKhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzKhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzKhz04.Location = New System.Drawing.Point(376, 209)
        Me.txtGhzKhz04.Name = "txtGhzKhz04"
        Me.txtGhzKhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzKhz04.TabIndex = 253
        Me.txtGhzKhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGhzMhz04
        '
        Me.txtGhzMhz04.BackColor = System.Drawing.Color.Black
        Me.txtGhzMhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGhzMhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtGhzMhz04.Location = New System.Drawing.Point(331, 209)
        Me.txtGhzMhz04.Name = "txtGhzMhz04"
        Me.txtGhzMhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtGhzMhz04.TabIndex = 252
        Me.txtGhzMhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label164
        '
        Me.Label164.AutoSize = True
    End Sub

End Class
