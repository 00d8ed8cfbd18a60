Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtHfMhz11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz11.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz11.Location = New System.Drawing.Point(178, 316)
        Me.txtHfMhz11.Name = "txtHfMhz11"
        Me.txtHfMhz11.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz11.TabIndex = 42
        Me.txtHfMhz11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(256, 298)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(10, 15)
        Me.Label48.TabIndex = 99
        Me.Label48.Text = "."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(213, 298)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(10, 15)
        Me.Label49.TabIndex = 98
        Me.Label49.Text = "."
        '
        'cboHf10
        '
        Me.cboHf10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf10.BackColor = System.Drawing.Color.Black
        Me.cboHf10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf10.ForeColor = System.Drawing.Color.Lime
        Me.cboHf10.FormattingEnabled = True
        Me.cboHf10.Location = New System.Drawing.Point(101, 293)
        Me.cboHf10.Name = "cboHf10"
        Me.cboHf10.Size = New System.Drawing.Size(63, 23)
        Me.cboHf10.TabIndex = 37
        '
        'txtHfHz10
        '
        Me.txtHfHz10.BackColor = System.Drawing.Color.Black
        Me.txtHfHz10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz10.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz10.Location = New System.Drawing.Point(267, 294)
        Me.txtHfHz10.Name = "txtHfHz10"
        Me.txtHfHz10.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz10.TabIndex = 40
        '
        'txtHfKhz10
        '
        Me.txtHfKhz10.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz10.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz10.Location = New System.Drawing.Point(223, 294)
        Me.txtHfKhz10.Name = "txtHfKhz10"
        Me.txtHfKhz10.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz10.TabIndex = 39
        Me.txtHfKhz10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz10
        '
        Me.txtHfMhz10.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz10.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz10.Location = New System.Drawing.Point(178, 294)
        Me.txtHfMhz10.Name = "txtHfMhz10"
        Me.txtHfMhz10.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz10.TabIndex = 38
        Me.txtHfMhz10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(256, 276)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(10, 15)
        Me.Label46.TabIndex = 93
        Me.Label46.Text = "."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(213, 276)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(10, 15)
        Me.Label47.TabIndex = 92
        Me.Label47.Text = "."
        '
        'cboHf09
        '
        Me.cboHf09.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf09.BackColor = System.Drawing.Color.Black
        Me.cboHf09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf09.ForeColor = System.Drawing.Color.Lime
        Me.cboHf09.FormattingEnabled = True
        Me.cboHf09.Location = New System.Drawing.Point(101, 271)
        Me.cboHf09.Name = "cboHf09"
        Me.cboHf09.Size = New System.Drawing.Size(63, 23)
        Me.cboHf09.TabIndex = 33
        '
        'txtHfHz09
        '
        Me.txtHfHz09.BackColor = System.Drawing.Color.Black
        Me.txtHfHz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz09.Location = New System.Drawing.Point(267, 272)
        Me.txtHfHz09.Name = "txtHfHz09"
        Me.txtHfHz09.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz09.TabIndex = 36
        '
        'txtHfKhz09
        '
        Me.txtHfKhz09.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz09.Location = New System.Drawing.Point(223, 272)
        Me.txtHfKhz09.Name = "txtHfKhz09"
        Me.txtHfKhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz09.TabIndex = 35
        Me.txtHfKhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz09
        '
        Me.txtHfMhz09.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz09.Location = New System.Drawing.Point(178, 272)
        Me.txtHfMhz09.Name = "txtHfMhz09"
        Me.txtHfMhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz09.TabIndex = 34
        Me.txtHfMhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(256, 254)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(10, 15)
        Me.Label44.TabIndex = 87
        Me.Label44.Text = "."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(213, 254)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 15)
        Me.Label45.TabIndex = 86
        Me.Label45.Text = "."
        '
        'cboHf08
        '
        Me.cboHf08.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf08.BackColor = System.Drawing.Color.Black
        Me.cboHf08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf08.ForeColor = System.Drawing.Color.Lime
        Me.cboHf08.FormattingEnabled = True
        Me.cboHf08.Location = New System.Drawing.Point(101, 249)
        Me.cboHf08.Name = "cboHf08"
        Me.cboHf08.Size = New System.Drawing.Size(63, 23)
        Me.cboHf08.TabIndex = 29
        '
        'txtHfHz08
        '
        Me.txtHfHz08.BackColor = System.Drawing.Color.Black
        Me.txtHfHz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz08.Location = New System.Drawing.Point(267, 250)
        Me.txtHfHz08.Name = "txtHfHz08"
        Me.txtHfHz08.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz08.TabIndex = 32
        '
        'txtHfKhz08
        '
        Me.txtHfKhz08.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz08.Location = New System.Drawing.Point(223, 250)
        Me.txtHfKhz08.Name = "txtHfKhz08"
        Me.txtHfKhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz08.TabIndex = 31
        Me.txtHfKhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz08
        '
        Me.txtHfMhz08.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz08.Location = New System.Drawing.Point(178, 250)
        Me.txtHfMhz08.Name = "txtHfMhz08"
        Me.txtHfMhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz08.TabIndex = 30
        Me.txtHfMhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(256, 232)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(10, 15)
        Me.Label42.TabIndex = 81
        Me.Label42.Text = "."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(213, 232)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 15)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "."
        '
        'cboHf07
        '
        Me.cboHf07.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf07.BackColor = System.Drawing.Color.Black
        Me.cboHf07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf07.ForeColor = System.Drawing.Color.Lime
        Me.cboHf07.FormattingEnabled = True
        Me.cboHf07.Location = New System.Drawing.Point(101, 227)
        Me.cboHf07.Name = "cboHf07"
        Me.cboHf07.Size = New System.Drawing.Size(63, 23)
        Me.cboHf07.TabIndex = 25
        '
        'txtHfHz07
        '
        Me.txtHfHz07.BackColor = System.Drawing.Color.Black
        Me.txtHfHz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz07.Location = New System.Drawing.Point(267, 228)
        Me.txtHfHz07.Name = "txtHfHz07"
        Me.txtHfHz07.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz07.TabIndex = 28
        '
        'txtHfKhz07
        '
        Me.txtHfKhz07.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz07.Location = New System.Drawing.Point(223, 228)
        Me.txtHfKhz07.Name = "txtHfKhz07"
        Me.txtHfKhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz07.TabIndex = 27
        Me.txtHfKhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz07
        '
        Me.txtHfMhz07.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz07.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz07.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz07.Location = New System.Drawing.Point(178, 228)
        Me.txtHfMhz07.Name = "txtHfMhz07"
        Me.txtHfMhz07.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz07.TabIndex = 26
        Me.txtHfMhz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(256, 210)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 15)
        Me.Label40.TabIndex = 75
        Me.Label40.Text = "."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(213, 210)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(10, 15)
        Me.Label41.TabIndex = 74
        Me.Label41.Text = "."
        '
        'cboHf06
        '
        Me.cboHf06.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf06.BackColor = System.Drawing.Color.Black
        Me.cboHf06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf06.ForeColor = System.Drawing.Color.Lime
        Me.cboHf06.FormattingEnabled = True
        Me.cboHf06.Location = New System.Drawing.Point(101, 205)
        Me.cboHf06.Name = "cboHf06"
        Me.cboHf06.Size = New System.Drawing.Size(63, 23)
        Me.cboHf06.TabIndex = 21
        '
        'txtHfHz06
        '
        Me.txtHfHz06.BackColor = System.Drawing.Color.Black
        Me.txtHfHz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz06.Location = New System.Drawing.Point(267, 206)
        Me.txtHfHz06.Name = "txtHfHz06"
        Me.txtHfHz06.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz06.TabIndex = 24
        '
        'txtHfKhz06
        '
        Me.txtHfKhz06.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz06.Location = New System.Drawing.Point(223, 206)
        Me.txtHfKhz06.Name = "txtHfKhz06"
        Me.txtHfKhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz06.TabIndex = 23
        Me.txtHfKhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz06
        '
        Me.txtHfMhz06.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz06.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz06.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz06.Location = New System.Drawing.Point(178, 206)
        Me.txtHfMhz06.Name = "txtHfMhz06"
        Me.txtHfMhz06.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz06.TabIndex = 22
        Me.txtHfMhz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(256, 188)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(10, 15)
        Me.Label38.TabIndex = 69
        Me.Label38.Text = "."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(213, 188)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 15)
        Me.Label39.TabIndex = 68
        Me.Label39.Text = "."
        '
        'cboHf05
        '
        Me.cboHf05.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf05.BackColor = System.Drawing.Color.Black
        Me.cboHf05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf05.ForeColor = System.Drawing.Color.Lime
        Me.cboHf05.FormattingEnabled = True
        Me.cboHf05.Location = New System.Drawing.Point(101, 183)
        Me.cboHf05.Name = "cboHf05"
        Me.cboHf05.Size = New System.Drawing.Size(63, 23)
        Me.cboHf05.TabIndex = 17
        '
        'txtHfHz05
        '
        Me.txtHfHz05.BackColor = System.Drawing.Color.Black
        Me.txtHfHz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz05.Location = New System.Drawing.Point(267, 184)
        Me.txtHfHz05.Name = "txtHfHz05"
        Me.txtHfHz05.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz05.TabIndex = 20
        '
        'txtHfKhz05
        '
        Me.txtHfKhz05.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz05.Location = New System.Drawing.Point(223, 184)
        Me.txtHfKhz05.Name = "txtHfKhz05"
        Me.txtHfKhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz05.TabIndex = 19
        Me.txtHfKhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz05
        '
        Me.txtHfMhz05.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz05.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz05.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz05.Location = New System.Drawing.Point(178, 184)
        Me.txtHfMhz05.Name = "txtHfMhz05"
        Me.txtHfMhz05.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz05.TabIndex = 18
        Me.txtHfMhz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(256, 166)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 15)
        Me.Label36.TabIndex = 63
        Me.Label36.Text = "."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(213, 166)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 15)
        Me.Label37.TabIndex = 62
        Me.Label37.Text = "."
        '
        'cboHf04
        '
        Me.cboHf04.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf04.BackColor = System.Drawing.Color.Black
        Me.cboHf04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf04.ForeColor = System.Drawing.Color.Lime
        Me.cboHf04.FormattingEnabled = True
        Me.cboHf04.Location = New System.Drawing.Point(101, 161)
        Me.cboHf04.Name = "cboHf04"
        Me.cboHf04.Size = New System.Drawing.Size(63, 23)
        Me.cboHf04.TabIndex = 13
        '
        'txtHfHz04
        '
        Me.txtHfHz04.BackColor = System.Drawing.Color.Black
        Me.txtHfHz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz04.Location = New System.Drawing.Point(267, 162)
        Me.txtHfHz04.Name = "txtHfHz04"
        Me.txtHfHz04.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz04.TabIndex = 16
        '
        'txtHfKhz04
        '
        Me.txtHfKhz04.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz04.Location = New System.Drawing.Point(223, 162)
        Me.txtHfKhz04.Name = "txtHfKhz04"
        Me.txtHfKhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz04.TabIndex = 15
        Me.txtHfKhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz04
        '
        Me.txtHfMhz04.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz04.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz04.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz04.Location = New System.Drawing.Point(178, 162)
        Me.txtHfMhz04.Name = "txtHfMhz04"
        Me.txtHfMhz04.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz04.TabIndex = 14
        Me.txtHfMhz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(256, 144)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 15)
        Me.Label34.TabIndex = 57
        Me.Label34.Text = "."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(213, 144)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 15)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "."
        '
        'cboHf03
        '
        Me.cboHf03.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf03.BackColor = System.Drawing.Color.Black
        Me.cboHf03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf03.ForeColor = System.Drawing.Color.Lime
        Me.cboHf03.FormattingEnabled = True
        Me.cboHf03.Location = New System.Drawing.Point(101, 139)
        Me.cboHf03.Name = "cboHf03"
        Me.cboHf03.Size = New System.Drawing.Size(63, 23)
        Me.cboHf03.TabIndex = 9
        '
        'txtHfHz03
        '
        Me.txtHfHz03.BackColor = System.Drawing.Color.Black
        Me.txtHfHz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz03.Location = New System.Drawing.Point(267, 140)
        Me.txtHfHz03.Name = "txtHfHz03"
        Me.txtHfHz03.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz03.TabIndex = 12
        '
        'txtHfKhz03
        '
        Me.txtHfKhz03.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz03.Location = New System.Drawing.Point(223, 140)
        Me.txtHfKhz03.Name = "txtHfKhz03"
        Me.txtHfKhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz03.TabIndex = 11
        Me.txtHfKhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz03
        '
        Me.txtHfMhz03.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz03.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz03.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz03.Location = New System.Drawing.Point(178, 140)
        Me.txtHfMhz03.Name = "txtHfMhz03"
        Me.txtHfMhz03.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz03.TabIndex = 10
        Me.txtHfMhz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(256, 122)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 15)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = "."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(213, 122)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 15)
        Me.Label33.TabIndex = 50
        Me.Label33.Text = "."
        '
        'cboHf02
        '
        Me.cboHf02.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf02.BackColor = System.Drawing.Color.Black
        Me.cboHf02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf02.ForeColor = System.Drawing.Color.Lime
        Me.cboHf02.FormattingEnabled = True
        Me.cboHf02.Location = New System.Drawing.Point(101, 117)
        Me.cboHf02.Name = "cboHf02"
        Me.cboHf02.Size = New System.Drawing.Size(63, 23)
        Me.cboHf02.TabIndex = 5
        '
        'txtHfHz02
        '
        Me.txtHfHz02.BackColor = System.Drawing.Color.Black
        Me.txtHfHz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz02.Location = New System.Drawing.Point(267, 118)
        Me.txtHfHz02.Name = "txtHfHz02"
        Me.txtHfHz02.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz02.TabIndex = 8
        '
        'txtHfKhz02
        '
        Me.txtHfKhz02.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz02.Location = New System.Drawing.Point(223, 118)
        Me.txtHfKhz02.Name = "txtHfKhz02"
        Me.txtHfKhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz02.TabIndex = 7
        Me.txtHfKhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz02
        '
        Me.txtHfMhz02.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz02.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz02.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz02.Location = New System.Drawing.Point(178, 118)
        Me.txtHfMhz02.Name = "txtHfMhz02"
        Me.txtHfMhz02.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz02.TabIndex = 6
        Me.txtHfMhz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(256, 100)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(10, 15)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(213, 100)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 15)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "."
        '
        'btnReadHf
        '
        Me.btnReadHf.ForeColor = System.Drawing.Color.Green
        Me.btnReadHf.Location = New System.Drawing.Point(107, 441)
        Me.btnReadHf.Name = "btnReadHf"
        Me.btnReadHf.Size = New System.Drawing.Size(191, 30)
        Me.btnReadHf.TabIndex = 118
        Me.btnReadHf.Text = "Read HF Band Settings"
        Me.btnReadHf.UseVisualStyleBackColor = True
        '
        'lblHfMode2
        '
        Me.lblHfMode2.AutoSize = True
        Me.lblHfMode2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHfMode2.Location = New System.Drawing.Point(386, 77)
        Me.lblHfMode2.Name = "lblHfMode2"
        Me.lblHfMode2.Size = New System.Drawing.Size(47, 17)
        Me.lblHfMode2.TabIndex = 43
        Me.lblHfMode2.Text = "Mode"
        '
        'lblHfHz2
        '
        Me.lblHfHz2.AutoSize = True
        Me.lblHfHz2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHfHz2.Location = New System.Drawing.Point(546, 77)
        Me.lblHfHz2.Name = "lblHfHz2"
        Me.lblHfHz2.Size = New System.Drawing.Size(26, 17)
        Me.lblHfHz2.TabIndex = 42
        Me.lblHfHz2.Text = "Hz"
        '
        'lblHfKhz2
        '
        Me.lblHfKhz2.AutoSize = True
        Me.lblHfKhz2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHfKhz2.Location = New System.Drawing.Point(498, 77)
        Me.lblHfKhz2.Name = "lblHfKhz2"
        Me.lblHfKhz2.Size = New System.Drawing.Size(38, 17)
        Me.lblHfKhz2.TabIndex = 41
        Me.lblHfKhz2.Text = "KHz"
        '
        'lblHfMhz2
        '
        Me.lblHfMhz2.AutoSize = True
        Me.lblHfMhz2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHfMhz2.Location = New System.Drawing.Point(453, 77)
        Me.lblHfMhz2.Name = "lblHfMhz2"
        Me.lblHfMhz2.Size = New System.Drawing.Size(41, 17)
        Me.lblHfMhz2.TabIndex = 40
        Me.lblHfMhz2.Text = "MHz"
        '
        'lblPt2
        '
        Me.lblPt2.AutoSize = True
        Me.lblPt2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPt2.Location = New System.Drawing.Point(331, 77)
        Me.lblPt2.Name = "lblPt2"
        Me.lblPt2.Size = New System.Drawing.Size(42, 17)
        Me.lblPt2.TabIndex = 39
        Me.lblPt2.Text = "Point"
        '
        'cboHf01
        '
        Me.cboHf01.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHf01.BackColor = System.Drawing.Color.Black
        Me.cboHf01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHf01.ForeColor = System.Drawing.Color.Lime
        Me.cboHf01.FormattingEnabled = True
        Me.cboHf01.Location = New System.Drawing.Point(101, 95)
        Me.cboHf01.Name = "cboHf01"
        Me.cboHf01.Size = New System.Drawing.Size(63, 23)
        Me.cboHf01.TabIndex = 1
        '
        'lblHfMode
        '
        Me.lblHfMode.AutoSize = True
        Me.lblHfMode.Location = New System.Drawing.Point(108, 76)
        Me.lblHfMode.Name = "lblHfMode"
        Me.lblHfMode.Size = New System.Drawing.Size(47, 17)
        Me.lblHfMode.TabIndex = 37
        Me.lblHfMode.Text = "Mode"
        '
        'txtHfHz01
        '
        Me.txtHfHz01.BackColor = System.Drawing.Color.Black
        Me.txtHfHz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfHz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfHz01.Location = New System.Drawing.Point(267, 96)
        Me.txtHfHz01.Name = "txtHfHz01"
        Me.txtHfHz01.Size = New System.Drawing.Size(36, 22)
        Me.txtHfHz01.TabIndex = 4
        '
        'txtHfKhz01
        '
        Me.txtHfKhz01.BackColor = System.Drawing.Color.Black
        Me.txtHfKhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfKhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfKhz01.Location = New System.Drawing.Point(223, 96)
        Me.txtHfKhz01.Name = "txtHfKhz01"
        Me.txtHfKhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtHfKhz01.TabIndex = 3
        Me.txtHfKhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHfMhz01
        '
        Me.txtHfMhz01.BackColor = System.Drawing.Color.Black
        Me.txtHfMhz01.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHfMhz01.ForeColor = System.Drawing.Color.Yellow
        Me.txtHfMhz01.Location = New System.Drawing.Point(178, 96)
        Me.txtHfMhz01.Name = "txtHfMhz01"
        Me.txtHfMhz01.Size = New System.Drawing.Size(33, 22)
        Me.txtHfMhz01.TabIndex = 2
        Me.txtHfMhz01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHfHz
        '
        Me.lblHfHz.AutoSize = True
        Me.lblHfHz.Location = New System.Drawing.Point(272, 76)
        Me.lblHfHz.Name = "lblHfHz"
        Me.lblHfHz.Size = New System.Drawing.Size(26, 17)
        Me.lblHfHz.TabIndex = 33
        Me.lblHfHz.Text = "Hz"
        '
        'lblHfKhz
        '
        Me.lblHfKhz.AutoSize = True
        Me.lblHfKhz.Location = New System.Drawing.Point(222, 76)
        Me.lblHfKhz.Name = "lblHfKhz"
        Me.lblHfKhz.Size = New System.Drawing.Size(38, 17)
        Me.lblHfKhz.TabIndex = 32
        Me.lblHfKhz.Text = "KHz"
        '
        'lblHfMhz
        '
        Me.lblHfMhz.AutoSize = True
        Me.lblHfMhz.Location = New System.Drawing.Point(176, 76)
        Me.lblHfMhz.Name = "lblHfMhz"
        Me.lblHfMhz.Size = New System.Drawing.Size(41, 17)
        Me.lblHfMhz.TabIndex = 31
        Me.lblHfMhz.Text = "MHz"
        '
        'lblPt
        '
        Me.lblPt.AutoSize = True
        Me.lblPt.Location = New System.Drawing.Point(56, 76)
        Me.lblPt.Name = "lblPt"
        Me.lblPt.Size = New System.Drawing.Size(42, 17)
        Me.lblPt.TabIndex = 30
        Me.lblPt.Text = "Point"
        '
        'lblHf29
        '
        Me.lblHf29.AutoSize = True
        Me.lblHf29.Location = New System.Drawing.Point(339, 387)
        Me.lblHf29.Name = "lblHf29"
        Me.lblHf29.Size = New System.Drawing.Size(29, 17)
        Me.lblHf29.TabIndex = 29
        Me.lblHf29.Text = "29:"
        '
        'lblHf28
        '
        Me.lblHf28.AutoSize = True
        Me.lblHf28.Location = New System.Drawing.Point(339, 365)
        Me.lblHf28.Name = "lblHf28"
        Me.lblHf28.Size = New System.Drawing.Size(29, 17)
        Me.lblHf28.TabIndex = 28
        Me.lblHf28.Text = "28:"
        '
        'lblHf27
        '
        Me.lblHf27.AutoSize = True
        Me.lblHf27.Location = New System.Drawing.Point(339, 343)
        Me.lblHf27.Name = "lblHf27"
        Me.lblHf27.Size = New System.Drawing.Size(29, 17)
        Me.lblHf27.TabIndex = 27
        Me.lblHf27.Text = "27:"
        '
        'lblHf26
        '
        Me.lblHf26.AutoSize = True
        Me.lblHf26.Location = New System.Drawing.Point(339, 321)
        Me.lblHf26.Name = "lblHf26"
        Me.lblHf26.Size = New System.Drawing.Size(29, 17)
        Me.lblHf26.TabIndex = 26
        Me.lblHf26.Text = "26:"
        '
        'lblHf25
        '
        Me.lblHf25.AutoSize = True
        Me.lblHf25.Location = New System.Drawing.Point(339, 299)
        Me.lblHf25.Name = "lblHf25"
        Me.lblHf25.Size = New System.Drawing.Size(29, 17)
        Me.lblHf25.TabIndex = 25
        Me.lblHf25.Text = "25:"
        '
        'lblHf24
        '
        Me.lblHf24.AutoSize = True
        Me.lblHf24.Location = New System.Drawing.Point(339, 277)
        Me.lblHf24.Name = "lblHf24"
        Me.lblHf24.Size = New System.Drawing.Size(29, 17)
        Me.lblHf24.TabIndex = 24
        Me.lblHf24.Text = "24:"
        '
        'lblHf23
        '
        Me.lblHf23.AutoSize = True
        Me.lblHf23.Location = New System.Drawing.Point(339, 255)
        Me.lblHf23.Name = "lblHf23"
        Me.lblHf23.Size = New System.Drawing.Size(29, 17)
        Me.lblHf23.TabIndex = 23
        Me.lblHf23.Text = "23:"
        '
        'lblHf22
        '
        Me.lblHf22.AutoSize = True
        Me.lblHf22.Location = New System.Drawing.Point(339, 233)
        Me.lblHf22.Name = "lblHf22"
        Me.lblHf22.Size = New System.Drawing.Size(29, 17)
        Me.lblHf22.TabIndex = 22
        Me.lblHf22.Text = "22:"
        '
        'lblHf21
        '
        Me.lblHf21.AutoSize = True
        Me.lblHf21.Location = New System.Drawing.Point(339, 211)
        Me.lblHf21.Name = "lblHf21"
        Me.lblHf21.Size = New System.Drawing.Size(29, 17)
        Me.lblHf21.TabIndex = 21
        Me.lblHf21.Text = "21:"
        '
        'lblHf20
        '
        Me.lblHf20.AutoSize = True
        Me.lblHf20.Location = New System.Drawing.Point(339, 189)
        Me.lblHf20.Name = "lblHf20"
        Me.lblHf20.Size = New System.Drawing.Size(29, 17)
        Me.lblHf20.TabIndex = 20
        Me.lblHf20.Text = "20:"
        '
        'lblHf19
        '
        Me.lblHf19.AutoSize = True
        Me.lblHf19.Location = New System.Drawing.Point(339, 167)
        Me.lblHf19.Name = "lblHf19"
        Me.lblHf19.Size = New System.Drawing.Size(29, 17)
        Me.lblHf19.TabIndex = 19
        Me.lblHf19.Text = "19:"
        '
        'lblHf18
        '
        Me.lblHf18.AutoSize = True
        Me.lblHf18.Location = New System.Drawing.Point(339, 145)
        Me.lblHf18.Name = "lblHf18"
        Me.lblHf18.Size = New System.Drawing.Size(29, 17)
        Me.lblHf18.TabIndex = 18
        Me.lblHf18.Text = "18:"
        '
        'lblHf17
        '
        Me.lblHf17.AutoSize = True
        Me.lblHf17.Location = New System.Drawing.Point(339, 123)
        Me.lblHf17.Name = "lblHf17"
        Me.lblHf17.Size = New System.Drawing.Size(29, 17)
        Me.lblHf17.TabIndex = 17
        Me.lblHf17.Text = "17:"
        '
        'lblHf16
        '
        Me.lblHf16.AutoSize = True
        Me.lblHf16.Location = New System.Drawing.Point(339, 101)
        Me.lblHf16.Name = "lblHf16"
        Me.lblHf16.Size = New System.Drawing.Size(29, 17)
        Me.lblHf16.TabIndex = 16
        Me.lblHf16.Text = "16:"
        '
        'lblHf15
        '
        Me.lblHf15.AutoSize = True
        Me.lblHf15.Location = New System.Drawing.Point(63, 408)
        Me.lblHf15.Name = "lblHf15"
        Me.lblHf15.Size = New System.Drawing.Size(29, 17)
        Me.lblHf15.TabIndex = 15
        Me.lblHf15.Text = "15:"
        '
        'lblHf14
        '
        Me.lblHf14.AutoSize = True
        Me.lblHf14.Location = New System.Drawing.Point(63, 386)
        Me.lblHf14.Name = "lblHf14"
        Me.lblHf14.Size = New System.Drawing.Size(29, 17)
        Me.lblHf14.TabIndex = 14
        Me.lblHf14.Text = "14:"
        '
        'lblHf13
        '
        Me.lblHf13.AutoSize = True
        Me.lblHf13.Location = New System.Drawing.Point(63, 364)
        Me.lblHf13.Name = "lblHf13"
        Me.lblHf13.Size = New System.Drawing.Size(29, 17)
        Me.lblHf13.TabIndex = 13
        Me.lblHf13.Text = "13:"
        '
        'lblHf12
        '
        Me.lblHf12.AutoSize = True
        Me.lblHf12.Location = New System.Drawing.Point(63, 342)
        Me.lblHf12.Name = "lblHf12"
        Me.lblHf12.Size = New System.Drawing.Size(29, 17)
        Me.lblHf12.TabIndex = 12
        Me.lblHf12.Text = "12:"
        '
        'lblHf11
        '
        Me.lblHf11.AutoSize = True
        Me.lblHf11.Location = New System.Drawing.Point(63, 320)
        Me.lblHf11.Name = "lblHf11"
        Me.lblHf11.Size = New System.Drawing.Size(28, 17)
        Me.lblHf11.TabIndex = 11
        Me.lblHf11.Text = "11:"
        '
        'lblHf10
        '
        Me.lblHf10.AutoSize = True
        Me.lblHf10.Location = New System.Drawing.Point(63, 298)
        Me.lblHf10.Name = "lblHf10"
        Me.lblHf10.Size = New System.Drawing.Size(29, 17)
        Me.lblHf10.TabIndex = 10
        Me.lblHf10.Text = "10:"
        '
        'lblHf09
        '
        Me.lblHf09.AutoSize = True
        Me.lblHf09.Location = New System.Drawing.Point(63, 276)
        Me.lblHf09.Name = "lblHf09"
        Me.lblHf09.Size = New System.Drawing.Size(29, 17)
        Me.lblHf09.TabIndex = 9
        Me.lblHf09.Text = "09:"
        '
        'lblHf08
        '
        Me.lblHf08.AutoSize = True
        Me.lblHf08.Location = New System.Drawing.Point(63, 254)
        Me.lblHf08.Name = "lblHf08"
        Me.lblHf08.Size = New System.Drawing.Size(29, 17)
        Me.lblHf08.TabIndex = 8
        Me.lblHf08.Text = "08:"
        '
        'lblHf07
        '
        Me.lblHf07.AutoSize = True
        Me.lblHf07.Location = New System.Drawing.Point(63, 232)
        Me.lblHf07.Name = "lblHf07"
        Me.lblHf07.Size = New System.Drawing.Size(29, 17)
        Me.lblHf07.TabIndex = 7
        Me.lblHf07.Text = "07:"
        '
        'lblHf06
        '
        Me.lblHf06.AutoSize = True
        Me.lblHf06.Location = New System.Drawing.Point(63, 210)
        Me.lblHf06.Name = "lblHf06"
        Me.lblHf06.Size = New System.Drawing.Size(29, 17)
        Me.lblHf06.TabIndex = 6
        Me.lblHf06.Text = "06:"
        '
        'lblHf05
        '
        Me.lblHf05.AutoSize = True
        Me.lblHf05.Location = New System.Drawing.Point(63, 188)
        Me.lblHf05.Name = "lblHf05"
        Me.lblHf05.Size = New System.Drawing.Size(29, 17)
        Me.lblHf05.TabIndex = 5
        Me.lblHf05.Text = "05:"
        '
        'lblHf04
        '
        Me.lblHf04.AutoSize = True
        Me.lblHf04.Location = New System.Drawing.Point(63, 166)
        Me.lblHf04.Name = "lblHf04"
        Me.lblHf04.Size = New System.Drawing.Size(29, 17)
        Me.lblHf04.TabIndex = 4
        Me.lblHf04.Text = "04:"
        '
        'lblHf03
        '
        Me.lblHf03.AutoSize = True
        Me.lblHf03.Location = New System.Drawing.Point(63, 144)
        Me.lblHf03.Name = "lblHf03"
        Me.lblHf03.Size = New System.Drawing.Size(29, 17)
        Me.lblHf03.TabIndex = 3
        Me.lblHf03.Text = "03:"
        '
        'lblHf02
        '
        Me.lblHf02.AutoSize = True
        Me.lblHf02.Location = New System.Drawing.Point(63, 122)
        Me.lblHf02.Name = "lblHf02"
        Me.lblHf02.Size = New System.Drawing.Size(29, 17)
        Me.lblHf02.TabIndex = 2
        Me.lblHf02.Text = "02:"
        '
        'lblHf01
        '
        Me.lblHf01.AutoSize = True
        Me.lblHf01.Location = New System.Drawing.Point(63, 100)
        Me.lblHf01.Name = "lblHf01"
        Me.lblHf01.Size = New System.Drawing.Size(29, 17)
        Me.lblHf01.TabIndex = 1
        Me.lblHf01.Text = "01:"
        '
        'lblHfHelp
        '
        Me.lblHfHelp.AutoSize = True
        Me.lblHfHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHfHelp.ForeColor = System.Drawing.Color.Blue
        Me.lblHfHelp.Location = New System.Drawing.Point(69, 34)
        Me.lblHfHelp.Name = "lblHfHelp"
        Me.lblHfHelp.Size = New System.Drawing.Size(503, 32)
        Me.lblHfHelp.TabIndex = 0
        Me.lblHfHelp.Text = "You may program up to 29 points within the HF Band to change modes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program the hig" &
    "hest frequency at which the mode will change. See Help."
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(634, 502)
        Me.ShapeContainer1.TabIndex = 214
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 318
        Me.LineShape1.X2 = 320
        Me.LineShape1.Y1 = 74
        Me.LineShape1.Y2 = 426
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.lblVhf)
        Me.TabPage3.Controls.Add(Me.btnClearVhfForm)
        Me.TabPage3.Controls.Add(Me.staStripVhf)
        Me.TabPage3.Controls.Add(Me.Label193)
        Me.TabPage3.Controls.Add(Me.btnWriteVhf)
        Me.TabPage3.Controls.Add(Me.btnReadVhf)
        Me.TabPage3.Controls.Add(Me.Label88)
        Me.TabPage3.Controls.Add(Me.Label89)
        Me.TabPage3.Controls.Add(Me.cboVhf09)
        Me.TabPage3.Controls.Add(Me.txtVhfHz09)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz09)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz09)
        Me.TabPage3.Controls.Add(Me.Label90)
        Me.TabPage3.Controls.Add(Me.Label91)
        Me.TabPage3.Controls.Add(Me.cboVhf08)
        Me.TabPage3.Controls.Add(Me.txtVhfHz08)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz08)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz08)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.Label93)
        Me.TabPage3.Controls.Add(Me.cboVhf07)
        Me.TabPage3.Controls.Add(Me.txtVhfHz07)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz07)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz07)
        Me.TabPage3.Controls.Add(Me.Label94)
        Me.TabPage3.Controls.Add(Me.Label95)
        Me.TabPage3.Controls.Add(Me.cboVhf06)
        Me.TabPage3.Controls.Add(Me.txtVhfHz06)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz06)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz06)
        Me.TabPage3.Controls.Add(Me.Label96)
        Me.TabPage3.Controls.Add(Me.Label97)
        Me.TabPage3.Controls.Add(Me.cboVhf05)
        Me.TabPage3.Controls.Add(Me.txtVhfHz05)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz05)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz05)
        Me.TabPage3.Controls.Add(Me.Label98)
        Me.TabPage3.Controls.Add(Me.Label99)
        Me.TabPage3.Controls.Add(Me.cboVhf04)
        Me.TabPage3.Controls.Add(Me.txtVhfHz04)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz04)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz04)
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Controls.Add(Me.Label101)
        Me.TabPage3.Controls.Add(Me.cboVhf03)
        Me.TabPage3.Controls.Add(Me.txtVhfHz03)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz03)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz03)
        Me.TabPage3.Controls.Add(Me.Label102)
        Me.TabPage3.Controls.Add(Me.Label103)
        Me.TabPage3.Controls.Add(Me.cboVhf02)
        Me.TabPage3.Controls.Add(Me.txtVhfHz02)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz02)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz02)
        Me.TabPage3.Controls.Add(Me.Label104)
        Me.TabPage3.Controls.Add(Me.Label105)
        Me.TabPage3.Controls.Add(Me.cboVhf01)
        Me.TabPage3.Controls.Add(Me.lblVhfMode)
        Me.TabPage3.Controls.Add(Me.txtVhfHz01)
        Me.TabPage3.Controls.Add(Me.txtVhfKhz01)
        Me.TabPage3.Controls.Add(Me.txtVhfMhz01)
        Me.TabPage3.Controls.Add(Me.lblVhfHz)
        Me.TabPage3.Controls.Add(Me.lblVhfKhz)
        Me.TabPage3.Controls.Add(Me.lblVhfMhz)
        Me.TabPage3.Controls.Add(Me.lblVhfPt)
        Me.TabPage3.Controls.Add(Me.lblVhf09)
        Me.TabPage3.Controls.Add(Me.lblVhf08)
        Me.TabPage3.Controls.Add(Me.lblVhf07)
        Me.TabPage3.Controls.Add(Me.lblVhf06)
        Me.TabPage3.Controls.Add(Me.lblVhf05)
        Me.TabPage3.Controls.Add(Me.lblVhf04)
        Me.TabPage3.Controls.Add(Me.lblVhf03)
        Me.TabPage3.Controls.Add(Me.lblVhf02)
        Me.TabPage3.Controls.Add(Me.lblVhf01)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(644, 512)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "VHF Band Settings"
        '
        'lblVhf
        '
        Me.lblVhf.AutoSize = True
        Me.lblVhf.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVhf.Location = New System.Drawing.Point(272, 13)
        Me.lblVhf.Name = "lblVhf"
        Me.lblVhf.Size = New System.Drawing.Size(96, 22)
        Me.lblVhf.TabIndex = 220
        Me.lblVhf.Text = "VHF Band"
        '
        'btnClearVhfForm
        '
        Me.btnClearVhfForm.ForeColor = System.Drawing.Color.Blue
        Me.btnClearVhfForm.Location = New System.Drawing.Point(285, 394)
        Me.btnClearVhfForm.Name = "btnClearVhfForm"
        Me.btnClearVhfForm.Size = New System.Drawing.Size(75, 27)
        Me.btnClearVhfForm.TabIndex = 219
        Me.btnClearVhfForm.Text = "Clear All"
        Me.btnClearVhfForm.UseVisualStyleBackColor = True
        '
        'staStripVhf
        '
        Me.staStripVhf.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staStripVhf.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stalblVhf})
        Me.staStripVhf.Location = New System.Drawing.Point(0, 481)
        Me.staStripVhf.Name = "staStripVhf"
        Me.staStripVhf.Size = New System.Drawing.Size(640, 27)
        Me.staStripVhf.TabIndex = 218
        Me.staStripVhf.Text = "StatusStrip2"
        '
        'stalblVhf
        '
        Me.stalblVhf.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stalblVhf.ForeColor = System.Drawing.Color.Blue
        Me.stalblVhf.Name = "stalblVhf"
        Me.stalblVhf.Size = New System.Drawing.Size(261, 22)
        Me.stalblVhf.Text = "VHF Band Auto Mode Settings"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(73, 50)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(494, 32)
        Me.Label193.TabIndex = 163
        Me.Label193.Text = "You may program up to 9 points within the VHF Band to change modes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ent" &
    "er the highest frequency at which the mode will change."
        '
        'btnWriteVhf
        '
        Me.btnWriteVhf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnWriteVhf.Location = New System.Drawing.Point(227, 434)
        Me.btnWriteVhf.Name = "btnWriteVhf"
        Me.btnWriteVhf.Size = New System.Drawing.Size(191, 30)
        Me.btnWriteVhf.TabIndex = 143
        Me.btnWriteVhf.Text = "Write VHF Band Settings"
        Me.btnWriteVhf.UseVisualStyleBackColor = True
        '
        'btnReadVhf
        '
        Me.btnReadVhf.ForeColor = System.Drawing.Color.Green
        Me.btnReadVhf.Location = New System.Drawing.Point(227, 350)
        Me.btnReadVhf.Name = "btnReadVhf"
        Me.btnReadVhf.Size = New System.Drawing.Size(191, 30)
        Me.btnReadVhf.TabIndex = 144
        Me.btnReadVhf.Text = "Read VHF Band Settings"
        Me.btnReadVhf.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(382, 307)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(10, 15)
        Me.Label88.TabIndex = 161
        Me.Label88.Text = "."
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(339, 307)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(10, 15)
        Me.Label89.TabIndex = 160
        Me.Label89.Text = "."
        '
        'cboVhf09
        '
        Me.cboVhf09.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf09.BackColor = System.Drawing.Color.Black
        Me.cboVhf09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf09.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf09.FormattingEnabled = True
        Me.cboVhf09.Location = New System.Drawing.Point(227, 302)
        Me.cboVhf09.Name = "cboVhf09"
        Me.cboVhf09.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf09.TabIndex = 139
        '
        'txtVhfHz09
        '
        Me.txtVhfHz09.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz09.Location = New System.Drawing.Point(393, 303)
        Me.txtVhfHz09.Name = "txtVhfHz09"
        Me.txtVhfHz09.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz09.TabIndex = 142
        '
        'txtVhfKhz09
        '
        Me.txtVhfKhz09.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz09.Location = New System.Drawing.Point(349, 303)
        Me.txtVhfKhz09.Name = "txtVhfKhz09"
        Me.txtVhfKhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz09.TabIndex = 141
        Me.txtVhfKhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz09
        '
        Me.txtVhfMhz09.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz09.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz09.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz09.Location = New System.Drawing.Point(304, 303)
        Me.txtVhfMhz09.Name = "txtVhfMhz09"
        Me.txtVhfMhz09.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz09.TabIndex = 140
        Me.txtVhfMhz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(382, 285)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(10, 15)
        Me.Label90.TabIndex = 159
        Me.Label90.Text = "."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(339, 285)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(10, 15)
        Me.Label91.TabIndex = 158
        Me.Label91.Text = "."
        '
        'cboVhf08
        '
        Me.cboVhf08.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVhf08.BackColor = System.Drawing.Color.Black
        Me.cboVhf08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVhf08.ForeColor = System.Drawing.Color.Lime
        Me.cboVhf08.FormattingEnabled = True
        Me.cboVhf08.Location = New System.Drawing.Point(227, 280)
        Me.cboVhf08.Name = "cboVhf08"
        Me.cboVhf08.Size = New System.Drawing.Size(63, 23)
        Me.cboVhf08.TabIndex = 131
        '
        'txtVhfHz08
        '
        Me.txtVhfHz08.BackColor = System.Drawing.Color.Black
        Me.txtVhfHz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfHz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfHz08.Location = New System.Drawing.Point(393, 281)
        Me.txtVhfHz08.Name = "txtVhfHz08"
        Me.txtVhfHz08.Size = New System.Drawing.Size(36, 22)
        Me.txtVhfHz08.TabIndex = 137
        '
        'txtVhfKhz08
        '
        Me.txtVhfKhz08.BackColor = System.Drawing.Color.Black
        Me.txtVhfKhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfKhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfKhz08.Location = New System.Drawing.Point(349, 281)
        Me.txtVhfKhz08.Name = "txtVhfKhz08"
        Me.txtVhfKhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfKhz08.TabIndex = 135
        Me.txtVhfKhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVhfMhz08
        '
        Me.txtVhfMhz08.BackColor = System.Drawing.Color.Black
        Me.txtVhfMhz08.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVhfMhz08.ForeColor = System.Drawing.Color.Yellow
        Me.txtVhfMhz08.Location = New System.Drawing.Point(304, 281)
        Me.txtVhfMhz08.Name = "txtVhfMhz08"
        Me.txtVhfMhz08.Size = New System.Drawing.Size(33, 22)
        Me.txtVhfMhz08.TabIndex = 132
        Me.txtVhfMhz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(382, 263)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(10, 15)
    End Sub

End Class
