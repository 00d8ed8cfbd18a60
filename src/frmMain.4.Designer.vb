Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Label92.TabIndex = 157
        Me.Label92.Text = "."
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(339, 263)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(10, 15)
        Me.Label93.TabIndex = 156
        Me.Label93.Text = "."
        '
        'cboVhf07
        '
        Me.cboVhf07.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf07.BackColor = System.Drawing.Color.Black
        Me.cboVhf07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf07.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf07.FormattingEnabled = True
        Me.cboVhf07.Location = New System.Drawing.Point(227, 258)
        Me.cboVhf07.Name = "cboVhf07"
        Me.cboVhf07.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf07.TabIndex = 127
        '
        'txtVhfHz07
        '
        Me.txtVhfHz07.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz07.Location = New System.Drawing.Point(393, 259)
        Me.txtVhfHz07.Name = "txtVhfHz07"
        Me.txtVhfHz07.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz07.TabIndex = 130
        '
        'txtVhfKhz07
        '
        Me.txtVhfKhz07.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz07.Location = New System.Drawing.Point(349, 259)
        Me.txtVhfKhz07.Name = "txtVhfKhz07"
        Me.txtVhfKhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz07.TabIndex = 129
        Me.txtVhfKhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz07
        '
        Me.txtVhfMhz07.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz07.Location = New System.Drawing.Point(304, 259)
        Me.txtVhfMhz07.Name = "txtVhfMhz07"
        Me.txtVhfMhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz07.TabIndex = 128
        Me.txtVhfMhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(382, 241)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(10, 15)
        Me.Label94.TabIndex = 155
        Me.Label94.Text = "."
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(339, 241)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(10, 15)
        Me.Label95.TabIndex = 154
        Me.Label95.Text = "."
        '
        'cboVhf06
        '
        Me.cboVhf06.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf06.BackColor = System.Drawing.Color.Black
        Me.cboVhf06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf06.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf06.FormattingEnabled = True
        Me.cboVhf06.Location = New System.Drawing.Point(227, 236)
        Me.cboVhf06.Name = "cboVhf06"
        Me.cboVhf06.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf06.TabIndex = 123
        '
        'txtVhfHz06
        '
        Me.txtVhfHz06.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz06.Location = New System.Drawing.Point(393, 237)
        Me.txtVhfHz06.Name = "txtVhfHz06"
        Me.txtVhfHz06.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz06.TabIndex = 126
        '
        'txtVhfKhz06
        '
        Me.txtVhfKhz06.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz06.Location = New System.Drawing.Point(349, 237)
        Me.txtVhfKhz06.Name = "txtVhfKhz06"
        Me.txtVhfKhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz06.TabIndex = 125
        Me.txtVhfKhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz06
        '
        Me.txtVhfMhz06.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz06.Location = New System.Drawing.Point(304, 237)
        Me.txtVhfMhz06.Name = "txtVhfMhz06"
        Me.txtVhfMhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz06.TabIndex = 124
        Me.txtVhfMhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(382, 219)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(10, 15)
        Me.Label96.TabIndex = 153
        Me.Label96.Text = "."
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(339, 219)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(10, 15)
        Me.Label97.TabIndex = 152
        Me.Label97.Text = "."
        '
        'cboVhf05
        '
        Me.cboVhf05.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf05.BackColor = System.Drawing.Color.Black
        Me.cboVhf05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf05.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf05.FormattingEnabled = True
        Me.cboVhf05.Location = New System.Drawing.Point(227, 214)
        Me.cboVhf05.Name = "cboVhf05"
        Me.cboVhf05.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf05.TabIndex = 119
        '
        'txtVhfHz05
        '
        Me.txtVhfHz05.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz05.Location = New System.Drawing.Point(393, 215)
        Me.txtVhfHz05.Name = "txtVhfHz05"
        Me.txtVhfHz05.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz05.TabIndex = 122
        '
        'txtVhfKhz05
        '
        Me.txtVhfKhz05.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz05.Location = New System.Drawing.Point(349, 215)
        Me.txtVhfKhz05.Name = "txtVhfKhz05"
        Me.txtVhfKhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz05.TabIndex = 121
        Me.txtVhfKhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz05
        '
        Me.txtVhfMhz05.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz05.Location = New System.Drawing.Point(304, 215)
        Me.txtVhfMhz05.Name = "txtVhfMhz05"
        Me.txtVhfMhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz05.TabIndex = 120
        Me.txtVhfMhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(382, 197)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(10, 15)
        Me.Label98.TabIndex = 151
        Me.Label98.Text = "."
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(339, 197)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(10, 15)
        Me.Label99.TabIndex = 150
        Me.Label99.Text = "."
        '
        'cboVhf04
        '
        Me.cboVhf04.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf04.BackColor = System.Drawing.Color.Black
        Me.cboVhf04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf04.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf04.FormattingEnabled = True
        Me.cboVhf04.Location = New System.Drawing.Point(227, 192)
        Me.cboVhf04.Name = "cboVhf04"
        Me.cboVhf04.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf04.TabIndex = 115
        '
        'txtVhfHz04
        '
        Me.txtVhfHz04.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz04.Location = New System.Drawing.Point(393, 193)
        Me.txtVhfHz04.Name = "txtVhfHz04"
        Me.txtVhfHz04.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz04.TabIndex = 118
        '
        'txtVhfKhz04
        '
        Me.txtVhfKhz04.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz04.Location = New System.Drawing.Point(349, 193)
        Me.txtVhfKhz04.Name = "txtVhfKhz04"
        Me.txtVhfKhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz04.TabIndex = 117
        Me.txtVhfKhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz04
        '
        Me.txtVhfMhz04.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz04.Location = New System.Drawing.Point(304, 193)
        Me.txtVhfMhz04.Name = "txtVhfMhz04"
        Me.txtVhfMhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz04.TabIndex = 116
        Me.txtVhfMhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(382, 175)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(10, 15)
        Me.Label100.TabIndex = 149
        Me.Label100.Text = "."
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(339, 175)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(10, 15)
        Me.Label101.TabIndex = 148
        Me.Label101.Text = "."
        '
        'cboVhf03
        '
        Me.cboVhf03.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf03.BackColor = System.Drawing.Color.Black
        Me.cboVhf03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf03.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf03.FormattingEnabled = True
        Me.cboVhf03.Location = New System.Drawing.Point(227, 170)
        Me.cboVhf03.Name = "cboVhf03"
        Me.cboVhf03.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf03.TabIndex = 110
        '
        'txtVhfHz03
        '
        Me.txtVhfHz03.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz03.Location = New System.Drawing.Point(393, 171)
        Me.txtVhfHz03.Name = "txtVhfHz03"
        Me.txtVhfHz03.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz03.TabIndex = 114
        '
        'txtVhfKhz03
        '
        Me.txtVhfKhz03.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz03.Location = New System.Drawing.Point(349, 171)
        Me.txtVhfKhz03.Name = "txtVhfKhz03"
        Me.txtVhfKhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz03.TabIndex = 113
        Me.txtVhfKhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz03
        '
        Me.txtVhfMhz03.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz03.Location = New System.Drawing.Point(304, 171)
        Me.txtVhfMhz03.Name = "txtVhfMhz03"
        Me.txtVhfMhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz03.TabIndex = 112
        Me.txtVhfMhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(382, 153)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(10, 15)
        Me.Label102.TabIndex = 147
        Me.Label102.Text = "."
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(339, 153)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(10, 15)
        Me.Label103.TabIndex = 146
        Me.Label103.Text = "."
        '
        'cboVhf02
        '
        Me.cboVhf02.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf02.BackColor = System.Drawing.Color.Black
        Me.cboVhf02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf02.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf02.FormattingEnabled = True
        Me.cboVhf02.Location = New System.Drawing.Point(227, 148)
        Me.cboVhf02.Name = "cboVhf02"
        Me.cboVhf02.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf02.TabIndex = 103
        '
        'txtVhfHz02
        '
        Me.txtVhfHz02.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz02.Location = New System.Drawing.Point(393, 149)
        Me.txtVhfHz02.Name = "txtVhfHz02"
        Me.txtVhfHz02.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz02.TabIndex = 108
        '
        'txtVhfKhz02
        '
        Me.txtVhfKhz02.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz02.Location = New System.Drawing.Point(349, 149)
        Me.txtVhfKhz02.Name = "txtVhfKhz02"
        Me.txtVhfKhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz02.TabIndex = 106
        Me.txtVhfKhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz02
        '
        Me.txtVhfMhz02.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz02.Location = New System.Drawing.Point(304, 149)
        Me.txtVhfMhz02.Name = "txtVhfMhz02"
        Me.txtVhfMhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz02.TabIndex = 105
        Me.txtVhfMhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(382, 131)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(10, 15)
        Me.Label104.TabIndex = 145
        Me.Label104.Text = "."
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(339, 131)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(10, 15)
        Me.Label105.TabIndex = 144
        Me.Label105.Text = "."
        '
        'cboVhf01
        '
        Me.cboVhf01.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf01.BackColor = System.Drawing.Color.Black
        Me.cboVhf01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf01.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf01.FormattingEnabled = True
        Me.cboVhf01.Location = New System.Drawing.Point(227, 126)
        Me.cboVhf01.Name = "cboVhf01"
        Me.cboVhf01.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf01.TabIndex = 94
        '
        'lblVhfMode
        '
        Me.lblVhfMode.AutoSize = True
        Me.lblVhfMode.Location = New System.Drawing.Point(233, 107)
        Me.lblVhfMode.Name = "lblVhfMode"
        Me.lblVhfMode.Size = New System.Drawing.Size(47, 17)
        Me.lblVhfMode.TabIndex = 143
        Me.lblVhfMode.Text = "Mode"
        '
        'txtVhfHz01
        '
        Me.txtVhfHz01.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz01.Location = New System.Drawing.Point(393, 127)
        Me.txtVhfHz01.Name = "txtVhfHz01"
        Me.txtVhfHz01.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz01.TabIndex = 101
        '
        'txtVhfKhz01
        '
        Me.txtVhfKhz01.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz01.Location = New System.Drawing.Point(349, 127)
        Me.txtVhfKhz01.Name = "txtVhfKhz01"
        Me.txtVhfKhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz01.TabIndex = 98
        Me.txtVhfKhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz01
        '
        Me.txtVhfMhz01.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz01.Location = New System.Drawing.Point(304, 127)
        Me.txtVhfMhz01.Name = "txtVhfMhz01"
        Me.txtVhfMhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz01.TabIndex = 96
        Me.txtVhfMhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVhfHz
        '
        Me.lblVhfHz.AutoSize = True
        Me.lblVhfHz.Location = New System.Drawing.Point(398, 107)
        Me.lblVhfHz.Name = "lblVhfHz"
        Me.lblVhfHz.Size = New System.Drawing.Size(26, 17)
        Me.lblVhfHz.TabIndex = 138
        Me.lblVhfHz.Text = "Hz"
        '
        'lblVhfKhz
        '
        Me.lblVhfKhz.AutoSize = True
        Me.lblVhfKhz.Location = New System.Drawing.Point(347, 107)
        Me.lblVhfKhz.Name = "lblVhfKhz"
        Me.lblVhfKhz.Size = New System.Drawing.Size(38, 17)
        Me.lblVhfKhz.TabIndex = 136
        Me.lblVhfKhz.Text = "KHz"
        '
        'lblVhfMhz
        '
        Me.lblVhfMhz.AutoSize = True
        Me.lblVhfMhz.Location = New System.Drawing.Point(301, 107)
        Me.lblVhfMhz.Name = "lblVhfMhz"
        Me.lblVhfMhz.Size = New System.Drawing.Size(41, 17)
        Me.lblVhfMhz.TabIndex = 134
        Me.lblVhfMhz.Text = "MHz"
        '
        'lblVhfPt
        '
        Me.lblVhfPt.AutoSize = True
        Me.lblVhfPt.Location = New System.Drawing.Point(181, 107)
        Me.lblVhfPt.Name = "lblVhfPt"
        Me.lblVhfPt.Size = New System.Drawing.Size(42, 17)
        Me.lblVhfPt.TabIndex = 133
        Me.lblVhfPt.Text = "Point"
        '
        'lblVhf09
        '
        Me.lblVhf09.AutoSize = True
        Me.lblVhf09.Location = New System.Drawing.Point(189, 307)
        Me.lblVhf09.Name = "lblVhf09"
        Me.lblVhf09.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf09.TabIndex = 111
        Me.lblVhf09.Text = "09:"
        '
        'lblVhf08
        '
        Me.lblVhf08.AutoSize = True
        Me.lblVhf08.Location = New System.Drawing.Point(189, 285)
        Me.lblVhf08.Name = "lblVhf08"
        Me.lblVhf08.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf08.TabIndex = 109
        Me.lblVhf08.Text = "08:"
        '
        'lblVhf07
        '
        Me.lblVhf07.AutoSize = True
        Me.lblVhf07.Location = New System.Drawing.Point(189, 263)
        Me.lblVhf07.Name = "lblVhf07"
        Me.lblVhf07.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf07.TabIndex = 107
        Me.lblVhf07.Text = "07:"
        '
        'lblVhf06
        '
        Me.lblVhf06.AutoSize = True
        Me.lblVhf06.Location = New System.Drawing.Point(189, 241)
        Me.lblVhf06.Name = "lblVhf06"
        Me.lblVhf06.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf06.TabIndex = 104
        Me.lblVhf06.Text = "06:"
        '
        'lblVhf05
        '
        Me.lblVhf05.AutoSize = True
        Me.lblVhf05.Location = New System.Drawing.Point(189, 219)
        Me.lblVhf05.Name = "lblVhf05"
        Me.lblVhf05.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf05.TabIndex = 102
        Me.lblVhf05.Text = "05:"
        '
        'lblVhf04
        '
        Me.lblVhf04.AutoSize = True
        Me.lblVhf04.Location = New System.Drawing.Point(189, 197)
        Me.lblVhf04.Name = "lblVhf04"
        Me.lblVhf04.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf04.TabIndex = 100
        Me.lblVhf04.Text = "04:"
        '
        'lblVhf03
        '
        Me.lblVhf03.AutoSize = True
        Me.lblVhf03.Location = New System.Drawing.Point(189, 175)
        Me.lblVhf03.Name = "lblVhf03"
        Me.lblVhf03.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf03.TabIndex = 99
        Me.lblVhf03.Text = "03:"
        '
        'lblVhf02
        '
        Me.lblVhf02.AutoSize = True
        Me.lblVhf02.Location = New System.Drawing.Point(189, 153)
        Me.lblVhf02.Name = "lblVhf02"
        Me.lblVhf02.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf02.TabIndex = 97
        Me.lblVhf02.Text = "02:"
        '
        'lblVhf01
        '
        Me.lblVhf01.AutoSize = True
        Me.lblVhf01.Location = New System.Drawing.Point(189, 131)
        Me.lblVhf01.Name = "lblVhf01"
        Me.lblVhf01.Size = New System.Drawing.Size(29, 17)
        Me.lblVhf01.TabIndex = 95
        Me.lblVhf01.Text = "01:"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.btnClearUhfForm)
        Me.TabPage4.Controls.Add(Me.staStripUhf)
        Me.TabPage4.Controls.Add(Me.Label194)
        Me.TabPage4.Controls.Add(Me.btnWriteUhf)
        Me.TabPage4.Controls.Add(Me.btnReadUhf)
        Me.TabPage4.Controls.Add(Me.Label120)
        Me.TabPage4.Controls.Add(Me.Label121)
        Me.TabPage4.Controls.Add(Me.cboUhf09)
        Me.TabPage4.Controls.Add(Me.txtUhfHz09)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz09)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz09)
        Me.TabPage4.Controls.Add(Me.Label122)
        Me.TabPage4.Controls.Add(Me.Label123)
        Me.TabPage4.Controls.Add(Me.cboUhf08)
        Me.TabPage4.Controls.Add(Me.txtUhfHz08)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz08)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz08)
        Me.TabPage4.Controls.Add(Me.Label124)
        Me.TabPage4.Controls.Add(Me.Label125)
        Me.TabPage4.Controls.Add(Me.cboUhf07)
        Me.TabPage4.Controls.Add(Me.txtUhfHz07)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz07)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz07)
        Me.TabPage4.Controls.Add(Me.Label126)
        Me.TabPage4.Controls.Add(Me.Label127)
        Me.TabPage4.Controls.Add(Me.cboUhf06)
        Me.TabPage4.Controls.Add(Me.txtUhfHz06)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz06)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz06)
        Me.TabPage4.Controls.Add(Me.Label128)
        Me.TabPage4.Controls.Add(Me.Label129)
        Me.TabPage4.Controls.Add(Me.cboUhf05)
        Me.TabPage4.Controls.Add(Me.txtUhfHz05)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz05)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz05)
        Me.TabPage4.Controls.Add(Me.Label130)
        Me.TabPage4.Controls.Add(Me.Label131)
        Me.TabPage4.Controls.Add(Me.cboUhf04)
        Me.TabPage4.Controls.Add(Me.txtUhfHz04)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz04)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz04)
        Me.TabPage4.Controls.Add(Me.Label132)
        Me.TabPage4.Controls.Add(Me.Label133)
        Me.TabPage4.Controls.Add(Me.cboUhf03)
        Me.TabPage4.Controls.Add(Me.txtUhfHz03)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz03)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz03)
        Me.TabPage4.Controls.Add(Me.Label134)
        Me.TabPage4.Controls.Add(Me.Label135)
        Me.TabPage4.Controls.Add(Me.cboUhf02)
        Me.TabPage4.Controls.Add(Me.txtUhfHz02)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz02)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz02)
        Me.TabPage4.Controls.Add(Me.Label136)
        Me.TabPage4.Controls.Add(Me.Label137)
        Me.TabPage4.Controls.Add(Me.cboUhf01)
        Me.TabPage4.Controls.Add(Me.lblUhfMode)
        Me.TabPage4.Controls.Add(Me.txtUhfHz01)
        Me.TabPage4.Controls.Add(Me.txtUhfKhz01)
        Me.TabPage4.Controls.Add(Me.txtUhfMhz01)
        Me.TabPage4.Controls.Add(Me.lblUhfHz)
        Me.TabPage4.Controls.Add(Me.lblUhfKhz)
        Me.TabPage4.Controls.Add(Me.lblUhfMhz)
        Me.TabPage4.Controls.Add(Me.lblUhfPt)
        Me.TabPage4.Controls.Add(Me.lblUhf09)
        Me.TabPage4.Controls.Add(Me.lblUhf08)
        Me.TabPage4.Controls.Add(Me.lblUhf07)
        Me.TabPage4.Controls.Add(Me.lblUhf06)
        Me.TabPage4.Controls.Add(Me.lblUhf05)
        Me.TabPage4.Controls.Add(Me.lblUhf04)
        Me.TabPage4.Controls.Add(Me.lblUhf03)
        Me.TabPage4.Controls.Add(Me.lblUhf02)
        Me.TabPage4.Controls.Add(Me.lblUhf01)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(644, 512)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "UHF Band Settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 22)
        Me.Label1.TabIndex = 236
        Me.Label1.Text = "UHF Band"
        '
        'btnClearUhfForm
        '
        Me.btnClearUhfForm.ForeColor = System.Drawing.Color.Blue
        Me.btnClearUhfForm.Location = New System.Drawing.Point(285, 394)
        Me.btnClearUhfForm.Name = "btnClearUhfForm"
        Me.btnClearUhfForm.Size = New System.Drawing.Size(75, 27)
        Me.btnClearUhfForm.TabIndex = 235
        Me.btnClearUhfForm.Text = "Clear All"
        Me.btnClearUhfForm.UseVisualStyleBackColor = True
        '
        'staStripUhf
        '
        Me.staStripUhf.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stalblUhf})
        Me.staStripUhf.Location = New System.Drawing.Point(0, 481)
        Me.staStripUhf.Name = "staStripUhf"
        Me.staStripUhf.Size = New System.Drawing.Size(640, 27)
        Me.staStripUhf.TabIndex = 234
        Me.staStripUhf.Text = "StatusStrip1"
        '
        'stalblUhf
        '
        Me.stalblUhf.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stalblUhf.ForeColor = System.Drawing.Color.Blue
        Me.stalblUhf.Name = "stalblUhf"
        Me.stalblUhf.Size = New System.Drawing.Size(261, 22)
        Me.stalblUhf.Text = "UHF Band Auto Mode Settings"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(73, 50)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(495, 32)
        Me.Label194.TabIndex = 232
        Me.Label194.Text = "You may program up to 9 points within the UHF Band to change modes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter the highes" &
    "t frequency at which the mode will change."
        '
        'btnWriteUhf
        '
        Me.btnWriteUhf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnWriteUhf.Location = New System.Drawing.Point(227, 434)
        Me.btnWriteUhf.Name = "btnWriteUhf"
        Me.btnWriteUhf.Size = New System.Drawing.Size(191, 30)
        Me.btnWriteUhf.TabIndex = 211
        Me.btnWriteUhf.Text = "Write UHF Band Settings"
        Me.btnWriteUhf.UseVisualStyleBackColor = True
        '
        'btnReadUhf
        '
        Me.btnReadUhf.ForeColor = System.Drawing.Color.Green
        Me.btnReadUhf.Location = New System.Drawing.Point(227, 350)
        Me.btnReadUhf.Name = "btnReadUhf"
        Me.btnReadUhf.Size = New System.Drawing.Size(191, 30)
        Me.btnReadUhf.TabIndex = 212
        Me.btnReadUhf.Text = "Read UHF Band Settings"
        Me.btnReadUhf.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(382, 307)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(10, 15)
        Me.Label120.TabIndex = 229
        Me.Label120.Text = "."
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(339, 307)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(10, 15)
        Me.Label121.TabIndex = 228
        Me.Label121.Text = "."
        '
        'cboUhf09
        '
        Me.cboUhf09.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf09.BackColor = System.Drawing.Color.Black
        Me.cboUhf09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf09.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf09.FormattingEnabled = True
        Me.cboUhf09.Location = New System.Drawing.Point(227, 302)
        Me.cboUhf09.Name = "cboUhf09"
        Me.cboUhf09.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf09.TabIndex = 207
        '
        'txtUhfHz09
        '
        Me.txtUhfHz09.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz09.Location = New System.Drawing.Point(393, 303)
        Me.txtUhfHz09.Name = "txtUhfHz09"
        Me.txtUhfHz09.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz09.TabIndex = 210
        '
        'txtUhfKhz09
        '
        Me.txtUhfKhz09.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz09.Location = New System.Drawing.Point(349, 303)
        Me.txtUhfKhz09.Name = "txtUhfKhz09"
        Me.txtUhfKhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz09.TabIndex = 209
        Me.txtUhfKhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz09
        '
        Me.txtUhfMhz09.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz09.Location = New System.Drawing.Point(304, 303)
        Me.txtUhfMhz09.Name = "txtUhfMhz09"
        Me.txtUhfMhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz09.TabIndex = 208
        Me.txtUhfMhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(382, 285)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(10, 15)
        Me.Label122.TabIndex = 227
        Me.Label122.Text = "."
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(339, 285)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(10, 15)
        Me.Label123.TabIndex = 226
        Me.Label123.Text = "."
        '
        'cboUhf08
        '
        Me.cboUhf08.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf08.BackColor = System.Drawing.Color.Black
        Me.cboUhf08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf08.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf08.FormattingEnabled = True
        Me.cboUhf08.Location = New System.Drawing.Point(227, 280)
        Me.cboUhf08.Name = "cboUhf08"
        Me.cboUhf08.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf08.TabIndex = 199
        '
        'txtUhfHz08
        '
        Me.txtUhfHz08.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz08.Location = New System.Drawing.Point(393, 281)
        Me.txtUhfHz08.Name = "txtUhfHz08"
        Me.txtUhfHz08.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz08.TabIndex = 205
        '
        'txtUhfKhz08
        '
        Me.txtUhfKhz08.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz08.Location = New System.Drawing.Point(349, 281)
        Me.txtUhfKhz08.Name = "txtUhfKhz08"
        Me.txtUhfKhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz08.TabIndex = 203
        Me.txtUhfKhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz08
        '
        Me.txtUhfMhz08.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz08.Location = New System.Drawing.Point(304, 281)
        Me.txtUhfMhz08.Name = "txtUhfMhz08"
        Me.txtUhfMhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz08.TabIndex = 200
        Me.txtUhfMhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(382, 263)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(10, 15)
        Me.Label124.TabIndex = 225
        Me.Label124.Text = "."
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(339, 263)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(10, 15)
        Me.Label125.TabIndex = 224
        Me.Label125.Text = "."
        '
        'cboUhf07
        '
        Me.cboUhf07.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf07.BackColor = System.Drawing.Color.Black
        Me.cboUhf07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf07.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf07.FormattingEnabled = True
        Me.cboUhf07.Location = New System.Drawing.Point(227, 258)
        Me.cboUhf07.Name = "cboUhf07"
        Me.cboUhf07.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf07.TabIndex = 195
        '
        'txtUhfHz07
        '
        Me.txtUhfHz07.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz07.Location = New System.Drawing.Point(393, 259)
        Me.txtUhfHz07.Name = "txtUhfHz07"
        Me.txtUhfHz07.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz07.TabIndex = 198
        '
        'txtUhfKhz07
        '
        Me.txtUhfKhz07.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz07.Location = New System.Drawing.Point(349, 259)
        Me.txtUhfKhz07.Name = "txtUhfKhz07"
        Me.txtUhfKhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz07.TabIndex = 197
        Me.txtUhfKhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz07
        '
        Me.txtUhfMhz07.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz07.Location = New System.Drawing.Point(304, 259)
        Me.txtUhfMhz07.Name = "txtUhfMhz07"
        Me.txtUhfMhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz07.TabIndex = 196
        Me.txtUhfMhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(382, 241)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(10, 15)
        Me.Label126.TabIndex = 223
        Me.Label126.Text = "."
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(339, 241)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(10, 15)
        Me.Label127.TabIndex = 222
        Me.Label127.Text = "."
        '
        'cboUhf06
        '
        Me.cboUhf06.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf06.BackColor = System.Drawing.Color.Black
        Me.cboUhf06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf06.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf06.FormattingEnabled = True
        Me.cboUhf06.Location = New System.Drawing.Point(227, 236)
        Me.cboUhf06.Name = "cboUhf06"
        Me.cboUhf06.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf06.TabIndex = 191
        '
        'txtUhfHz06
        '
        Me.txtUhfHz06.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz06.Location = New System.Drawing.Point(393, 237)
        Me.txtUhfHz06.Name = "txtUhfHz06"
        Me.txtUhfHz06.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz06.TabIndex = 194
        '
        'txtUhfKhz06
        '
        Me.txtUhfKhz06.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz06.Location = New System.Drawing.Point(349, 237)
        Me.txtUhfKhz06.Name = "txtUhfKhz06"
        Me.txtUhfKhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz06.TabIndex = 193
        Me.txtUhfKhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz06
        '
        Me.txtUhfMhz06.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz06.Location = New System.Drawing.Point(304, 237)
        Me.txtUhfMhz06.Name = "txtUhfMhz06"
        Me.txtUhfMhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz06.TabIndex = 192
        Me.txtUhfMhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(382, 219)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(10, 15)
        Me.Label128.TabIndex = 221
        Me.Label128.Text = "."
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(339, 219)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(10, 15)
        Me.Label129.TabIndex = 220
        Me.Label129.Text = "."
        '
        'cboUhf05
        '
        Me.cboUhf05.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf05.BackColor = System.Drawing.Color.Black
        Me.cboUhf05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf05.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf05.FormattingEnabled = True
        Me.cboUhf05.Location = New System.Drawing.Point(227, 214)
        Me.cboUhf05.Name = "cboUhf05"
        Me.cboUhf05.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf05.TabIndex = 187
        '
        'txtUhfHz05
        '
        Me.txtUhfHz05.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz05.Location = New System.Drawing.Point(393, 215)
        Me.txtUhfHz05.Name = "txtUhfHz05"
        Me.txtUhfHz05.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz05.TabIndex = 190
        '
        'txtUhfKhz05
        '
        Me.txtUhfKhz05.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz05.Location = New System.Drawing.Point(349, 215)
        Me.txtUhfKhz05.Name = "txtUhfKhz05"
        Me.txtUhfKhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz05.TabIndex = 189
        Me.txtUhfKhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz05
        '
        Me.txtUhfMhz05.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz05.Location = New System.Drawing.Point(304, 215)
        Me.txtUhfMhz05.Name = "txtUhfMhz05"
        Me.txtUhfMhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz05.TabIndex = 188
        Me.txtUhfMhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(382, 197)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(10, 15)
        Me.Label130.TabIndex = 219
        Me.Label130.Text = "."
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(339, 197)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(10, 15)
        Me.Label131.TabIndex = 218
        Me.Label131.Text = "."
        '
        'cboUhf04
        '
        Me.cboUhf04.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf04.BackColor = System.Drawing.Color.Black
        Me.cboUhf04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf04.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf04.FormattingEnabled = True
        Me.cboUhf04.Location = New System.Drawing.Point(227, 192)
        Me.cboUhf04.Name = "cboUhf04"
        Me.cboUhf04.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf04.TabIndex = 183
        '
        'txtUhfHz04
        '
        Me.txtUhfHz04.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz04.Location = New System.Drawing.Point(393, 193)
        Me.txtUhfHz04.Name = "txtUhfHz04"
        Me.txtUhfHz04.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz04.TabIndex = 186
        '
        'txtUhfKhz04
        '
        Me.txtUhfKhz04.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz04.Location = New System.Drawing.Point(349, 193)
        Me.txtUhfKhz04.Name = "txtUhfKhz04"
        Me.txtUhfKhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz04.TabIndex = 185
        Me.txtUhfKhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz04
        '
        Me.txtUhfMhz04.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz04.Location = New System.Drawing.Point(304, 193)
        Me.txtUhfMhz04.Name = "txtUhfMhz04"
        Me.txtUhfMhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz04.TabIndex = 184
        Me.txtUhfMhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(382, 175)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(10, 15)
        Me.Label132.TabIndex = 217
        Me.Label132.Text = "."
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(339, 175)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(10, 15)
        Me.Label133.TabIndex = 216
        Me.Label133.Text = "."
        '
        'cboUhf03
        '
        Me.cboUhf03.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf03.BackColor = System.Drawing.Color.Black
        Me.cboUhf03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf03.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf03.FormattingEnabled = True
        Me.cboUhf03.Location = New System.Drawing.Point(227, 170)
        Me.cboUhf03.Name = "cboUhf03"
        Me.cboUhf03.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf03.TabIndex = 178
        '
        'txtUhfHz03
        '
        Me.txtUhfHz03.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz03.Location = New System.Drawing.Point(393, 171)
        Me.txtUhfHz03.Name = "txtUhfHz03"
        Me.txtUhfHz03.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz03.TabIndex = 182
        '
        'txtUhfKhz03
        '
        Me.txtUhfKhz03.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz03.Location = New System.Drawing.Point(349, 171)
        Me.txtUhfKhz03.Name = "txtUhfKhz03"
        Me.txtUhfKhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz03.TabIndex = 181
        Me.txtUhfKhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz03
        '
        Me.txtUhfMhz03.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz03.Location = New System.Drawing.Point(304, 171)
        Me.txtUhfMhz03.Name = "txtUhfMhz03"
        Me.txtUhfMhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz03.TabIndex = 180
        Me.txtUhfMhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(382, 153)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(10, 15)
        Me.Label134.TabIndex = 215
        Me.Label134.Text = "."
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(339, 153)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(10, 15)
        Me.Label135.TabIndex = 214
        Me.Label135.Text = "."
        '
        'cboUhf02
        '
        Me.cboUhf02.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUhf02.BackColor = System.Drawing.Color.Black
        Me.cboUhf02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUhf02.ForeColor = System.Drawing.Color.Lime
        Me.cboUhf02.FormattingEnabled = True
        Me.cboUhf02.Location = New System.Drawing.Point(227, 148)
        Me.cboUhf02.Name = "cboUhf02"
        Me.cboUhf02.Size = New System.Drawing.Size(63, 23)
        Me.cboUhf02.TabIndex = 171
        '
        'txtUhfHz02
        '
        Me.txtUhfHz02.BackColor = System.Drawing.Color.Black
        Me.txtUhfHz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfHz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfHz02.Location = New System.Drawing.Point(393, 149)
        Me.txtUhfHz02.Name = "txtUhfHz02"
        Me.txtUhfHz02.Size = New System.Drawing.Size(36, 22)
        Me.txtUhfHz02.TabIndex = 176
        '
        'txtUhfKhz02
        '
        Me.txtUhfKhz02.BackColor = System.Drawing.Color.Black
        Me.txtUhfKhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfKhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfKhz02.Location = New System.Drawing.Point(349, 149)
        Me.txtUhfKhz02.Name = "txtUhfKhz02"
        Me.txtUhfKhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfKhz02.TabIndex = 174
        Me.txtUhfKhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUhfMhz02
        '
        Me.txtUhfMhz02.BackColor = System.Drawing.Color.Black
        Me.txtUhfMhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUhfMhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtUhfMhz02.Location = New System.Drawing.Point(304, 149)
        Me.txtUhfMhz02.Name = "txtUhfMhz02"
        Me.txtUhfMhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtUhfMhz02.TabIndex = 173
        Me.txtUhfMhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(382, 131)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(10, 15)
        Me.Label136.TabIndex = 213
        Me.Label136.Text = "."
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


End Class
