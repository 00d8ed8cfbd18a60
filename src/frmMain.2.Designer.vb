Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
    
        ' 
        ' TabPage2
        ' 
        TabPage2.Text = "HF Band Settings"
        ' 
        ' lblHF
        ' 
        lblHF.AutoSize = True
        lblHF.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblHF.Location = New Point(285, 5)
        lblHF.Name = "lblHF"
        lblHF.Size = New Size(83, 22)
        lblHF.TabIndex = 219
        lblHF.Text = "HF Band"
        ' 
        ' btnClearHfForm
        ' 
        btnClearHfForm.ForeColor = Color.Blue
        btnClearHfForm.Location = New Point(412, 409)
        btnClearHfForm.Name = "btnClearHfForm"
        btnClearHfForm.Size = New Size(75, 27)
        btnClearHfForm.TabIndex = 218
        btnClearHfForm.Text = "Clear All"
        btnClearHfForm.UseVisualStyleBackColor = True
        ' 
        ' staStripHf
        ' 
        staStripHf.Items.AddRange(New ToolStripItem() {stslblHf})
        staStripHf.Location = New Point(3, 478)
        staStripHf.Name = "staStripHf"
        staStripHf.Size = New Size(634, 27)
        staStripHf.TabIndex = 217
        staStripHf.Text = "StatusStrip1"
        ' 
        ' stslblHf
        ' 
        stslblHf.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        stslblHf.ForeColor = Color.Blue
        stslblHf.Name = "stslblHf"
        stslblHf.Size = New Size(248, 22)
        stslblHf.Text = "HF Band Auto Mode Settings"
        ' 
        ' btnWriteHf
        ' 
        btnWriteHf.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        btnWriteHf.Location = New Point(352, 441)
        btnWriteHf.Name = "btnWriteHf"
        btnWriteHf.Size = New Size(191, 30)
        btnWriteHf.TabIndex = 117
        btnWriteHf.Text = "Write HF Band Settings"
        btnWriteHf.UseVisualStyleBackColor = True
        ' 
        ' Label60
        ' 
        Label60.AutoSize = True
        Label60.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label60.Location = New Point(532, 387)
        Label60.Name = "Label60"
        Label60.Size = New Size(10, 15)
        Label60.TabIndex = 213
        Label60.Text = "."
        ' 
        ' Label61
        ' 
        Label61.AutoSize = True
        Label61.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label61.Location = New Point(489, 387)
        Label61.Name = "Label61"
        Label61.Size = New Size(10, 15)
        Label61.TabIndex = 212
        Label61.Text = "."
        ' 
        ' cboHf29
        ' 
        cboHf29.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf29.BackColor = Color.Black
        cboHf29.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf29.ForeColor = Color.Lime
        cboHf29.FormattingEnabled = True
        cboHf29.Location = New Point(377, 382)
        cboHf29.Name = "cboHf29"
        cboHf29.Size = New Size(63, 23)
        cboHf29.TabIndex = 113
        ' 
        ' txtHfHz29
        ' 
        txtHfHz29.BackColor = Color.Black
        txtHfHz29.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz29.ForeColor = Color.Yellow
        txtHfHz29.Location = New Point(543, 382)
        txtHfHz29.Name = "txtHfHz29"
        txtHfHz29.Size = New Size(36, 22)
        txtHfHz29.TabIndex = 116
        ' 
        ' txtHfKhz29
        ' 
        txtHfKhz29.BackColor = Color.Black
        txtHfKhz29.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz29.ForeColor = Color.Yellow
        txtHfKhz29.Location = New Point(499, 383)
        txtHfKhz29.Name = "txtHfKhz29"
        txtHfKhz29.Size = New Size(33, 22)
        txtHfKhz29.TabIndex = 115
        txtHfKhz29.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz29
        ' 
        txtHfMhz29.BackColor = Color.Black
        txtHfMhz29.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz29.ForeColor = Color.Yellow
        txtHfMhz29.Location = New Point(454, 383)
        txtHfMhz29.Name = "txtHfMhz29"
        txtHfMhz29.Size = New Size(33, 22)
        txtHfMhz29.TabIndex = 114
        txtHfMhz29.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label62
        ' 
        Label62.AutoSize = True
        Label62.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label62.Location = New Point(532, 365)
        Label62.Name = "Label62"
        Label62.Size = New Size(10, 15)
        Label62.TabIndex = 207
        Label62.Text = "."
        ' 
        ' Label63
        ' 
        Label63.AutoSize = True
        Label63.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label63.Location = New Point(489, 365)
        Label63.Name = "Label63"
        Label63.Size = New Size(10, 15)
        Label63.TabIndex = 206
        Label63.Text = "."
        ' 
        ' cboHf28
        ' 
        cboHf28.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf28.BackColor = Color.Black
        cboHf28.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf28.ForeColor = Color.Lime
        cboHf28.FormattingEnabled = True
        cboHf28.Location = New Point(377, 360)
        cboHf28.Name = "cboHf28"
        cboHf28.Size = New Size(63, 23)
        cboHf28.TabIndex = 109
        ' 
        ' txtHfHz28
        ' 
        txtHfHz28.BackColor = Color.Black
        txtHfHz28.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz28.ForeColor = Color.Yellow
        txtHfHz28.Location = New Point(543, 360)
        txtHfHz28.Name = "txtHfHz28"
        txtHfHz28.Size = New Size(36, 22)
        txtHfHz28.TabIndex = 112
        ' 
        ' txtHfKhz28
        ' 
        txtHfKhz28.BackColor = Color.Black
        txtHfKhz28.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz28.ForeColor = Color.Yellow
        txtHfKhz28.Location = New Point(499, 361)
        txtHfKhz28.Name = "txtHfKhz28"
        txtHfKhz28.Size = New Size(33, 22)
        txtHfKhz28.TabIndex = 111
        txtHfKhz28.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz28
        ' 
        txtHfMhz28.BackColor = Color.Black
        txtHfMhz28.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz28.ForeColor = Color.Yellow
        txtHfMhz28.Location = New Point(454, 361)
        txtHfMhz28.Name = "txtHfMhz28"
        txtHfMhz28.Size = New Size(33, 22)
        txtHfMhz28.TabIndex = 110
        txtHfMhz28.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label64
        ' 
        Label64.AutoSize = True
        Label64.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label64.Location = New Point(532, 343)
        Label64.Name = "Label64"
        Label64.Size = New Size(10, 15)
        Label64.TabIndex = 201
        Label64.Text = "."
        ' 
        ' Label65
        ' 
        Label65.AutoSize = True
        Label65.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label65.Location = New Point(489, 343)
        Label65.Name = "Label65"
        Label65.Size = New Size(10, 15)
        Label65.TabIndex = 200
        Label65.Text = "."
        ' 
        ' cboHf27
        ' 
        cboHf27.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf27.BackColor = Color.Black
        cboHf27.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf27.ForeColor = Color.Lime
        cboHf27.FormattingEnabled = True
        cboHf27.Location = New Point(377, 338)
        cboHf27.Name = "cboHf27"
        cboHf27.Size = New Size(63, 23)
        cboHf27.TabIndex = 105
        ' 
        ' txtHfHz27
        ' 
        txtHfHz27.BackColor = Color.Black
        txtHfHz27.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz27.ForeColor = Color.Yellow
        txtHfHz27.Location = New Point(543, 339)
        txtHfHz27.Name = "txtHfHz27"
        txtHfHz27.Size = New Size(36, 22)
        txtHfHz27.TabIndex = 108
        ' 
        ' txtHfKhz27
        ' 
        txtHfKhz27.BackColor = Color.Black
        txtHfKhz27.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz27.ForeColor = Color.Yellow
        txtHfKhz27.Location = New Point(499, 339)
        txtHfKhz27.Name = "txtHfKhz27"
        txtHfKhz27.Size = New Size(33, 22)
        txtHfKhz27.TabIndex = 107
        txtHfKhz27.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz27
        ' 
        txtHfMhz27.BackColor = Color.Black
        txtHfMhz27.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz27.ForeColor = Color.Yellow
        txtHfMhz27.Location = New Point(454, 339)
        txtHfMhz27.Name = "txtHfMhz27"
        txtHfMhz27.Size = New Size(33, 22)
        txtHfMhz27.TabIndex = 106
        txtHfMhz27.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label66
        ' 
        Label66.AutoSize = True
        Label66.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label66.Location = New Point(532, 321)
        Label66.Name = "Label66"
        Label66.Size = New Size(10, 15)
        Label66.TabIndex = 195
        Label66.Text = "."
        ' 
        ' Label67
        ' 
        Label67.AutoSize = True
        Label67.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label67.Location = New Point(489, 321)
        Label67.Name = "Label67"
        Label67.Size = New Size(10, 15)
        Label67.TabIndex = 194
        Label67.Text = "."
        ' 
        ' cboHf26
        ' 
        cboHf26.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf26.BackColor = Color.Black
        cboHf26.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf26.ForeColor = Color.Lime
        cboHf26.FormattingEnabled = True
        cboHf26.Location = New Point(377, 316)
        cboHf26.Name = "cboHf26"
        cboHf26.Size = New Size(63, 23)
        cboHf26.TabIndex = 101
        ' 
        ' txtHfHz26
        ' 
        txtHfHz26.BackColor = Color.Black
        txtHfHz26.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz26.ForeColor = Color.Yellow
        txtHfHz26.Location = New Point(543, 317)
        txtHfHz26.Name = "txtHfHz26"
        txtHfHz26.Size = New Size(36, 22)
        txtHfHz26.TabIndex = 104
        ' 
        ' txtHfKhz26
        ' 
        txtHfKhz26.BackColor = Color.Black
        txtHfKhz26.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz26.ForeColor = Color.Yellow
        txtHfKhz26.Location = New Point(499, 317)
        txtHfKhz26.Name = "txtHfKhz26"
        txtHfKhz26.Size = New Size(33, 22)
        txtHfKhz26.TabIndex = 103
        txtHfKhz26.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz26
        ' 
        txtHfMhz26.BackColor = Color.Black
        txtHfMhz26.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz26.ForeColor = Color.Yellow
        txtHfMhz26.Location = New Point(454, 317)
        txtHfMhz26.Name = "txtHfMhz26"
        txtHfMhz26.Size = New Size(33, 22)
        txtHfMhz26.TabIndex = 102
        txtHfMhz26.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label68
        ' 
        Label68.AutoSize = True
        Label68.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label68.Location = New Point(532, 299)
        Label68.Name = "Label68"
        Label68.Size = New Size(10, 15)
        Label68.TabIndex = 189
        Label68.Text = "."
        ' 
        ' Label69
        ' 
        Label69.AutoSize = True
        Label69.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label69.Location = New Point(489, 299)
        Label69.Name = "Label69"
        Label69.Size = New Size(10, 15)
        Label69.TabIndex = 188
        Label69.Text = "."
        ' 
        ' cboHf25
        ' 
        cboHf25.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf25.BackColor = Color.Black
        cboHf25.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf25.ForeColor = Color.Lime
        cboHf25.FormattingEnabled = True
        cboHf25.Location = New Point(377, 294)
        cboHf25.Name = "cboHf25"
        cboHf25.Size = New Size(63, 23)
        cboHf25.TabIndex = 97
        ' 
        ' txtHfHz25
        ' 
        txtHfHz25.BackColor = Color.Black
        txtHfHz25.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz25.ForeColor = Color.Yellow
        txtHfHz25.Location = New Point(543, 295)
        txtHfHz25.Name = "txtHfHz25"
        txtHfHz25.Size = New Size(36, 22)
        txtHfHz25.TabIndex = 100
        ' 
        ' txtHfKhz25
        ' 
        txtHfKhz25.BackColor = Color.Black
        txtHfKhz25.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz25.ForeColor = Color.Yellow
        txtHfKhz25.Location = New Point(499, 295)
        txtHfKhz25.Name = "txtHfKhz25"
        txtHfKhz25.Size = New Size(33, 22)
        txtHfKhz25.TabIndex = 99
        txtHfKhz25.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz25
        ' 
        txtHfMhz25.BackColor = Color.Black
        txtHfMhz25.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz25.ForeColor = Color.Yellow
        txtHfMhz25.Location = New Point(454, 295)
        txtHfMhz25.Name = "txtHfMhz25"
        txtHfMhz25.Size = New Size(33, 22)
        txtHfMhz25.TabIndex = 98
        txtHfMhz25.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label70
        ' 
        Label70.AutoSize = True
        Label70.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label70.Location = New Point(532, 277)
        Label70.Name = "Label70"
        Label70.Size = New Size(10, 15)
        Label70.TabIndex = 183
        Label70.Text = "."
        ' 
        ' Label71
        ' 
        Label71.AutoSize = True
        Label71.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label71.Location = New Point(489, 277)
        Label71.Name = "Label71"
        Label71.Size = New Size(10, 15)
        Label71.TabIndex = 182
        Label71.Text = "."
        ' 
        ' cboHf24
        ' 
        cboHf24.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf24.BackColor = Color.Black
        cboHf24.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf24.ForeColor = Color.Lime
        cboHf24.FormattingEnabled = True
        cboHf24.Location = New Point(377, 272)
        cboHf24.Name = "cboHf24"
        cboHf24.Size = New Size(63, 23)
        cboHf24.TabIndex = 93
        ' 
        ' txtHfHz24
        ' 
        txtHfHz24.BackColor = Color.Black
        txtHfHz24.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz24.ForeColor = Color.Yellow
        txtHfHz24.Location = New Point(543, 273)
        txtHfHz24.Name = "txtHfHz24"
        txtHfHz24.Size = New Size(36, 22)
        txtHfHz24.TabIndex = 96
        ' 
        ' txtHfKhz24
        ' 
        txtHfKhz24.BackColor = Color.Black
        txtHfKhz24.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz24.ForeColor = Color.Yellow
        txtHfKhz24.Location = New Point(499, 273)
        txtHfKhz24.Name = "txtHfKhz24"
        txtHfKhz24.Size = New Size(33, 22)
        txtHfKhz24.TabIndex = 95
        txtHfKhz24.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz24
        ' 
        txtHfMhz24.BackColor = Color.Black
        txtHfMhz24.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz24.ForeColor = Color.Yellow
        txtHfMhz24.Location = New Point(454, 273)
        txtHfMhz24.Name = "txtHfMhz24"
        txtHfMhz24.Size = New Size(33, 22)
        txtHfMhz24.TabIndex = 94
        txtHfMhz24.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label72
        ' 
        Label72.AutoSize = True
        Label72.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label72.Location = New Point(532, 255)
        Label72.Name = "Label72"
        Label72.Size = New Size(10, 15)
        Label72.TabIndex = 177
        Label72.Text = "."
        ' 
        ' Label73
        ' 
        Label73.AutoSize = True
        Label73.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label73.Location = New Point(489, 255)
        Label73.Name = "Label73"
        Label73.Size = New Size(10, 15)
        Label73.TabIndex = 176
        Label73.Text = "."
        ' 
        ' cboHf23
        ' 
        cboHf23.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf23.BackColor = Color.Black
        cboHf23.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf23.ForeColor = Color.Lime
        cboHf23.FormattingEnabled = True
        cboHf23.Location = New Point(377, 250)
        cboHf23.Name = "cboHf23"
        cboHf23.Size = New Size(63, 23)
        cboHf23.TabIndex = 89
        ' 
        ' txtHfHz23
        ' 
        txtHfHz23.BackColor = Color.Black
        txtHfHz23.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz23.ForeColor = Color.Yellow
        txtHfHz23.Location = New Point(543, 251)
        txtHfHz23.Name = "txtHfHz23"
        txtHfHz23.Size = New Size(36, 22)
        txtHfHz23.TabIndex = 92
        ' 
        ' txtHfKhz23
        ' 
        txtHfKhz23.BackColor = Color.Black
        txtHfKhz23.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz23.ForeColor = Color.Yellow
        txtHfKhz23.Location = New Point(499, 251)
        txtHfKhz23.Name = "txtHfKhz23"
        txtHfKhz23.Size = New Size(33, 22)
        txtHfKhz23.TabIndex = 91
        txtHfKhz23.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz23
        ' 
        txtHfMhz23.BackColor = Color.Black
        txtHfMhz23.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz23.ForeColor = Color.Yellow
        txtHfMhz23.Location = New Point(454, 251)
        txtHfMhz23.Name = "txtHfMhz23"
        txtHfMhz23.Size = New Size(33, 22)
        txtHfMhz23.TabIndex = 90
        txtHfMhz23.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label74
        ' 
        Label74.AutoSize = True
        Label74.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label74.Location = New Point(532, 233)
        Label74.Name = "Label74"
        Label74.Size = New Size(10, 15)
        Label74.TabIndex = 171
        Label74.Text = "."
        ' 
        ' Label75
        ' 
        Label75.AutoSize = True
        Label75.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label75.Location = New Point(489, 233)
        Label75.Name = "Label75"
        Label75.Size = New Size(10, 15)
        Label75.TabIndex = 170
        Label75.Text = "."
        ' 
        ' cboHf22
        ' 
        cboHf22.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf22.BackColor = Color.Black
        cboHf22.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf22.ForeColor = Color.Lime
        cboHf22.FormattingEnabled = True
        cboHf22.Location = New Point(377, 228)
        cboHf22.Name = "cboHf22"
        cboHf22.Size = New Size(63, 23)
        cboHf22.TabIndex = 85
        ' 
        ' txtHfHz22
        ' 
        txtHfHz22.BackColor = Color.Black
        txtHfHz22.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz22.ForeColor = Color.Yellow
        txtHfHz22.Location = New Point(543, 229)
        txtHfHz22.Name = "txtHfHz22"
        txtHfHz22.Size = New Size(36, 22)
        txtHfHz22.TabIndex = 88
        ' 
        ' txtHfKhz22
        ' 
        txtHfKhz22.BackColor = Color.Black
        txtHfKhz22.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz22.ForeColor = Color.Yellow
        txtHfKhz22.Location = New Point(499, 229)
        txtHfKhz22.Name = "txtHfKhz22"
        txtHfKhz22.Size = New Size(33, 22)
        txtHfKhz22.TabIndex = 87
        txtHfKhz22.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz22
        ' 
        txtHfMhz22.BackColor = Color.Black
        txtHfMhz22.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz22.ForeColor = Color.Yellow
        txtHfMhz22.Location = New Point(454, 229)
        txtHfMhz22.Name = "txtHfMhz22"
        txtHfMhz22.Size = New Size(33, 22)
        txtHfMhz22.TabIndex = 86
        txtHfMhz22.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label76
        ' 
        Label76.AutoSize = True
        Label76.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label76.Location = New Point(532, 211)
        Label76.Name = "Label76"
        Label76.Size = New Size(10, 15)
        Label76.TabIndex = 165
        Label76.Text = "."
        ' 
        ' Label77
        ' 
        Label77.AutoSize = True
        Label77.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label77.Location = New Point(489, 211)
        Label77.Name = "Label77"
        Label77.Size = New Size(10, 15)
        Label77.TabIndex = 164
        Label77.Text = "."
        ' 
        ' cboHf21
        ' 
        cboHf21.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf21.BackColor = Color.Black
        cboHf21.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf21.ForeColor = Color.Lime
        cboHf21.FormattingEnabled = True
        cboHf21.Location = New Point(377, 206)
        cboHf21.Name = "cboHf21"
        cboHf21.Size = New Size(63, 23)
        cboHf21.TabIndex = 81
        ' 
        ' txtHfHz21
        ' 
        txtHfHz21.BackColor = Color.Black
        txtHfHz21.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz21.ForeColor = Color.Yellow
        txtHfHz21.Location = New Point(543, 207)
        txtHfHz21.Name = "txtHfHz21"
        txtHfHz21.Size = New Size(36, 22)
        txtHfHz21.TabIndex = 84
        ' 
        ' txtHfKhz21
        ' 
        txtHfKhz21.BackColor = Color.Black
        txtHfKhz21.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz21.ForeColor = Color.Yellow
        txtHfKhz21.Location = New Point(499, 207)
        txtHfKhz21.Name = "txtHfKhz21"
        txtHfKhz21.Size = New Size(33, 22)
        txtHfKhz21.TabIndex = 83
        txtHfKhz21.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz21
        ' 
        txtHfMhz21.BackColor = Color.Black
        txtHfMhz21.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz21.ForeColor = Color.Yellow
        txtHfMhz21.Location = New Point(454, 207)
        txtHfMhz21.Name = "txtHfMhz21"
        txtHfMhz21.Size = New Size(33, 22)
        txtHfMhz21.TabIndex = 82
        txtHfMhz21.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label78
        ' 
        Label78.AutoSize = True
        Label78.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label78.Location = New Point(532, 189)
        Label78.Name = "Label78"
        Label78.Size = New Size(10, 15)
        Label78.TabIndex = 159
        Label78.Text = "."
        ' 
        ' Label79
        ' 
        Label79.AutoSize = True
        Label79.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label79.Location = New Point(489, 189)
        Label79.Name = "Label79"
        Label79.Size = New Size(10, 15)
        Label79.TabIndex = 158
        Label79.Text = "."
        ' 
        ' cboHf20
        ' 
        cboHf20.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf20.BackColor = Color.Black
        cboHf20.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf20.ForeColor = Color.Lime
        cboHf20.FormattingEnabled = True
        cboHf20.Location = New Point(377, 184)
        cboHf20.Name = "cboHf20"
        cboHf20.Size = New Size(63, 23)
        cboHf20.TabIndex = 77
        ' 
        ' txtHfHz20
        ' 
        txtHfHz20.BackColor = Color.Black
        txtHfHz20.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz20.ForeColor = Color.Yellow
        txtHfHz20.Location = New Point(543, 185)
        txtHfHz20.Name = "txtHfHz20"
        txtHfHz20.Size = New Size(36, 22)
        txtHfHz20.TabIndex = 80
        ' 
        ' txtHfKhz20
        ' 
        txtHfKhz20.BackColor = Color.Black
        txtHfKhz20.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz20.ForeColor = Color.Yellow
        txtHfKhz20.Location = New Point(499, 185)
        txtHfKhz20.Name = "txtHfKhz20"
        txtHfKhz20.Size = New Size(33, 22)
        txtHfKhz20.TabIndex = 79
        txtHfKhz20.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz20
        ' 
        txtHfMhz20.BackColor = Color.Black
        txtHfMhz20.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz20.ForeColor = Color.Yellow
        txtHfMhz20.Location = New Point(454, 185)
        txtHfMhz20.Name = "txtHfMhz20"
        txtHfMhz20.Size = New Size(33, 22)
        txtHfMhz20.TabIndex = 78
        txtHfMhz20.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label80
        ' 
        Label80.AutoSize = True
        Label80.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label80.Location = New Point(532, 167)
        Label80.Name = "Label80"
        Label80.Size = New Size(10, 15)
        Label80.TabIndex = 153
        Label80.Text = "."
        ' 
        ' Label81
        ' 
        Label81.AutoSize = True
        Label81.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label81.Location = New Point(489, 167)
        Label81.Name = "Label81"
        Label81.Size = New Size(10, 15)
        Label81.TabIndex = 152
        Label81.Text = "."
        ' 
        ' cboHf19
        ' 
        cboHf19.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf19.BackColor = Color.Black
        cboHf19.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf19.ForeColor = Color.Lime
        cboHf19.FormattingEnabled = True
        cboHf19.Location = New Point(377, 162)
        cboHf19.Name = "cboHf19"
        cboHf19.Size = New Size(63, 23)
        cboHf19.TabIndex = 73
        ' 
        ' txtHfHz19
        ' 
        txtHfHz19.BackColor = Color.Black
        txtHfHz19.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz19.ForeColor = Color.Yellow
        txtHfHz19.Location = New Point(543, 163)
        txtHfHz19.Name = "txtHfHz19"
        txtHfHz19.Size = New Size(36, 22)
        txtHfHz19.TabIndex = 76
        ' 
        ' txtHfKhz19
        ' 
        txtHfKhz19.BackColor = Color.Black
        txtHfKhz19.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz19.ForeColor = Color.Yellow
        txtHfKhz19.Location = New Point(499, 163)
        txtHfKhz19.Name = "txtHfKhz19"
        txtHfKhz19.Size = New Size(33, 22)
        txtHfKhz19.TabIndex = 75
        txtHfKhz19.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz19
        ' 
        txtHfMhz19.BackColor = Color.Black
        txtHfMhz19.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz19.ForeColor = Color.Yellow
        txtHfMhz19.Location = New Point(454, 163)
        txtHfMhz19.Name = "txtHfMhz19"
        txtHfMhz19.Size = New Size(33, 22)
        txtHfMhz19.TabIndex = 74
        txtHfMhz19.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label82
        ' 
        Label82.AutoSize = True
        Label82.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label82.Location = New Point(532, 145)
        Label82.Name = "Label82"
        Label82.Size = New Size(10, 15)
        Label82.TabIndex = 147
        Label82.Text = "."
        ' 
        ' Label83
        ' 
        Label83.AutoSize = True
        Label83.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label83.Location = New Point(489, 145)
        Label83.Name = "Label83"
        Label83.Size = New Size(10, 15)
        Label83.TabIndex = 146
        Label83.Text = "."
        ' 
        ' cboHf18
        ' 
        cboHf18.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf18.BackColor = Color.Black
        cboHf18.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf18.ForeColor = Color.Lime
        cboHf18.FormattingEnabled = True
        cboHf18.Location = New Point(377, 140)
        cboHf18.Name = "cboHf18"
        cboHf18.Size = New Size(63, 23)
        cboHf18.TabIndex = 69
        ' 
        ' txtHfHz18
        ' 
        txtHfHz18.BackColor = Color.Black
        txtHfHz18.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz18.ForeColor = Color.Yellow
        txtHfHz18.Location = New Point(543, 141)
        txtHfHz18.Name = "txtHfHz18"
        txtHfHz18.Size = New Size(36, 22)
        txtHfHz18.TabIndex = 72
        ' 
        ' txtHfKhz18
        ' 
        txtHfKhz18.BackColor = Color.Black
        txtHfKhz18.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz18.ForeColor = Color.Yellow
        txtHfKhz18.Location = New Point(499, 141)
        txtHfKhz18.Name = "txtHfKhz18"
        txtHfKhz18.Size = New Size(33, 22)
        txtHfKhz18.TabIndex = 71
        txtHfKhz18.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz18
        ' 
        txtHfMhz18.BackColor = Color.Black
        txtHfMhz18.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz18.ForeColor = Color.Yellow
        txtHfMhz18.Location = New Point(454, 141)
        txtHfMhz18.Name = "txtHfMhz18"
        txtHfMhz18.Size = New Size(33, 22)
        txtHfMhz18.TabIndex = 70
        txtHfMhz18.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label84
        ' 
        Label84.AutoSize = True
        Label84.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label84.Location = New Point(532, 123)
        Label84.Name = "Label84"
        Label84.Size = New Size(10, 15)
        Label84.TabIndex = 141
        Label84.Text = "."
        ' 
        ' Label85
        ' 
        Label85.AutoSize = True
        Label85.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label85.Location = New Point(489, 123)
        Label85.Name = "Label85"
        Label85.Size = New Size(10, 15)
        Label85.TabIndex = 140
        Label85.Text = "."
        ' 
        ' cboHf17
        ' 
        cboHf17.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf17.BackColor = Color.Black
        cboHf17.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf17.ForeColor = Color.Lime
        cboHf17.FormattingEnabled = True
        cboHf17.Location = New Point(377, 118)
        cboHf17.Name = "cboHf17"
        cboHf17.Size = New Size(63, 23)
        cboHf17.TabIndex = 65
        ' 
        ' txtHfHz17
        ' 
        txtHfHz17.BackColor = Color.Black
        txtHfHz17.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz17.ForeColor = Color.Yellow
        txtHfHz17.Location = New Point(543, 119)
        txtHfHz17.Name = "txtHfHz17"
        txtHfHz17.Size = New Size(36, 22)
        txtHfHz17.TabIndex = 68
        ' 
        ' txtHfKhz17
        ' 
        txtHfKhz17.BackColor = Color.Black
        txtHfKhz17.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz17.ForeColor = Color.Yellow
        txtHfKhz17.Location = New Point(499, 119)
        txtHfKhz17.Name = "txtHfKhz17"
        txtHfKhz17.Size = New Size(33, 22)
        txtHfKhz17.TabIndex = 67
        txtHfKhz17.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz17
        ' 
        txtHfMhz17.BackColor = Color.Black
        txtHfMhz17.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz17.ForeColor = Color.Yellow
        txtHfMhz17.Location = New Point(454, 119)
        txtHfMhz17.Name = "txtHfMhz17"
        txtHfMhz17.Size = New Size(33, 22)
        txtHfMhz17.TabIndex = 66
        txtHfMhz17.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label86
        ' 
        Label86.AutoSize = True
        Label86.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label86.Location = New Point(532, 101)
        Label86.Name = "Label86"
        Label86.Size = New Size(10, 15)
        Label86.TabIndex = 135
        Label86.Text = "."
        ' 
        ' Label87
        ' 
        Label87.AutoSize = True
        Label87.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label87.Location = New Point(489, 101)
        Label87.Name = "Label87"
        Label87.Size = New Size(10, 15)
        Label87.TabIndex = 134
        Label87.Text = "."
        ' 
        ' cboHf16
        ' 
        cboHf16.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf16.BackColor = Color.Black
        cboHf16.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf16.ForeColor = Color.Lime
        cboHf16.FormattingEnabled = True
        cboHf16.Location = New Point(377, 96)
        cboHf16.Name = "cboHf16"
        cboHf16.Size = New Size(63, 23)
        cboHf16.TabIndex = 61
        ' 
        ' txtHfHz16
        ' 
        txtHfHz16.BackColor = Color.Black
        txtHfHz16.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz16.ForeColor = Color.Yellow
        txtHfHz16.Location = New Point(543, 97)
        txtHfHz16.Name = "txtHfHz16"
        txtHfHz16.Size = New Size(36, 22)
        txtHfHz16.TabIndex = 64
        ' 
        ' txtHfKhz16
        ' 
        txtHfKhz16.BackColor = Color.Black
        txtHfKhz16.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz16.ForeColor = Color.Yellow
        txtHfKhz16.Location = New Point(499, 97)
        txtHfKhz16.Name = "txtHfKhz16"
        txtHfKhz16.Size = New Size(33, 22)
        txtHfKhz16.TabIndex = 63
        txtHfKhz16.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz16
        ' 
        txtHfMhz16.BackColor = Color.Black
        txtHfMhz16.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz16.ForeColor = Color.Yellow
        txtHfMhz16.Location = New Point(454, 97)
        txtHfMhz16.Name = "txtHfMhz16"
        txtHfMhz16.Size = New Size(33, 22)
        txtHfMhz16.TabIndex = 62
        txtHfMhz16.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label58
        ' 
        Label58.AutoSize = True
        Label58.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label58.Location = New Point(256, 408)
        Label58.Name = "Label58"
        Label58.Size = New Size(10, 15)
        Label58.TabIndex = 129
        Label58.Text = "."
        ' 
        ' Label59
        ' 
        Label59.AutoSize = True
        Label59.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label59.Location = New Point(213, 408)
        Label59.Name = "Label59"
        Label59.Size = New Size(10, 15)
        Label59.TabIndex = 128
        Label59.Text = "."
        ' 
        ' cboHf15
        ' 
        cboHf15.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf15.BackColor = Color.Black
        cboHf15.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf15.ForeColor = Color.Lime
        cboHf15.FormattingEnabled = True
        cboHf15.Location = New Point(101, 403)
        cboHf15.Name = "cboHf15"
        cboHf15.Size = New Size(63, 23)
        cboHf15.TabIndex = 57
        ' 
        ' txtHfHz15
        ' 
        txtHfHz15.BackColor = Color.Black
        txtHfHz15.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz15.ForeColor = Color.Yellow
        txtHfHz15.Location = New Point(267, 404)
        txtHfHz15.Name = "txtHfHz15"
        txtHfHz15.Size = New Size(36, 22)
        txtHfHz15.TabIndex = 60
        ' 
        ' txtHfKhz15
        ' 
        txtHfKhz15.BackColor = Color.Black
        txtHfKhz15.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz15.ForeColor = Color.Yellow
        txtHfKhz15.Location = New Point(223, 404)
        txtHfKhz15.Name = "txtHfKhz15"
        txtHfKhz15.Size = New Size(33, 22)
        txtHfKhz15.TabIndex = 59
        txtHfKhz15.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz15
        ' 
        txtHfMhz15.BackColor = Color.Black
        txtHfMhz15.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz15.ForeColor = Color.Yellow
        txtHfMhz15.Location = New Point(178, 404)
        txtHfMhz15.Name = "txtHfMhz15"
        txtHfMhz15.Size = New Size(33, 22)
        txtHfMhz15.TabIndex = 58
        txtHfMhz15.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label56
        ' 
        Label56.AutoSize = True
        Label56.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label56.Location = New Point(256, 386)
        Label56.Name = "Label56"
        Label56.Size = New Size(10, 15)
        Label56.TabIndex = 123
        Label56.Text = "."
        ' 
        ' Label57
        ' 
        Label57.AutoSize = True
        Label57.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label57.Location = New Point(213, 386)
        Label57.Name = "Label57"
        Label57.Size = New Size(10, 15)
        Label57.TabIndex = 122
        Label57.Text = "."
        ' 
        ' cboHf14
        ' 
        cboHf14.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf14.BackColor = Color.Black
        cboHf14.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf14.ForeColor = Color.Lime
        cboHf14.FormattingEnabled = True
        cboHf14.Location = New Point(101, 381)
        cboHf14.Name = "cboHf14"
        cboHf14.Size = New Size(63, 23)
        cboHf14.TabIndex = 53
        ' 
        ' txtHfHz14
        ' 
        txtHfHz14.BackColor = Color.Black
        txtHfHz14.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz14.ForeColor = Color.Yellow
        txtHfHz14.Location = New Point(267, 382)
        txtHfHz14.Name = "txtHfHz14"
        txtHfHz14.Size = New Size(36, 22)
        txtHfHz14.TabIndex = 56
        ' 
        ' txtHfKhz14
        ' 
        txtHfKhz14.BackColor = Color.Black
        txtHfKhz14.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz14.ForeColor = Color.Yellow
        txtHfKhz14.Location = New Point(223, 382)
        txtHfKhz14.Name = "txtHfKhz14"
        txtHfKhz14.Size = New Size(33, 22)
        txtHfKhz14.TabIndex = 55
        txtHfKhz14.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz14
        ' 
        txtHfMhz14.BackColor = Color.Black
        txtHfMhz14.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz14.ForeColor = Color.Yellow
        txtHfMhz14.Location = New Point(178, 382)
        txtHfMhz14.Name = "txtHfMhz14"
        txtHfMhz14.Size = New Size(33, 22)
        txtHfMhz14.TabIndex = 54
        txtHfMhz14.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label54
        ' 
        Label54.AutoSize = True
        Label54.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label54.Location = New Point(256, 364)
        Label54.Name = "Label54"
        Label54.Size = New Size(10, 15)
        Label54.TabIndex = 117
        Label54.Text = "."
        ' 
        ' Label55
        ' 
        Label55.AutoSize = True
        Label55.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label55.Location = New Point(213, 364)
        Label55.Name = "Label55"
        Label55.Size = New Size(10, 15)
        Label55.TabIndex = 116
        Label55.Text = "."
        ' 
        ' cboHf13
        ' 
        cboHf13.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf13.BackColor = Color.Black
        cboHf13.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf13.ForeColor = Color.Lime
        cboHf13.FormattingEnabled = True
        cboHf13.Location = New Point(101, 359)
        cboHf13.Name = "cboHf13"
        cboHf13.Size = New Size(63, 23)
        cboHf13.TabIndex = 49
        ' 
        ' txtHfHz13
        ' 
        txtHfHz13.BackColor = Color.Black
        txtHfHz13.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz13.ForeColor = Color.Yellow
        txtHfHz13.Location = New Point(267, 360)
        txtHfHz13.Name = "txtHfHz13"
        txtHfHz13.Size = New Size(36, 22)
        txtHfHz13.TabIndex = 52
        ' 
        ' txtHfKhz13
        ' 
        txtHfKhz13.BackColor = Color.Black
        txtHfKhz13.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz13.ForeColor = Color.Yellow
        txtHfKhz13.Location = New Point(223, 360)
        txtHfKhz13.Name = "txtHfKhz13"
        txtHfKhz13.Size = New Size(33, 22)
        txtHfKhz13.TabIndex = 51
        txtHfKhz13.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz13
        ' 
        txtHfMhz13.BackColor = Color.Black
        txtHfMhz13.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz13.ForeColor = Color.Yellow
        txtHfMhz13.Location = New Point(178, 360)
        txtHfMhz13.Name = "txtHfMhz13"
        txtHfMhz13.Size = New Size(33, 22)
        txtHfMhz13.TabIndex = 50
        txtHfMhz13.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label52
        ' 
        Label52.AutoSize = True
        Label52.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label52.Location = New Point(256, 342)
        Label52.Name = "Label52"
        Label52.Size = New Size(10, 15)
        Label52.TabIndex = 111
        Label52.Text = "."
        ' 
        ' Label53
        ' 
        Label53.AutoSize = True
        Label53.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label53.Location = New Point(213, 342)
        Label53.Name = "Label53"
        Label53.Size = New Size(10, 15)
        Label53.TabIndex = 110
        Label53.Text = "."
        ' 
        ' cboHf12
        ' 
        cboHf12.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf12.BackColor = Color.Black
        cboHf12.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf12.ForeColor = Color.Lime
        cboHf12.FormattingEnabled = True
        cboHf12.Location = New Point(101, 337)
        cboHf12.Name = "cboHf12"
        cboHf12.Size = New Size(63, 23)
        cboHf12.TabIndex = 45
        ' 
        ' txtHfHz12
        ' 
        txtHfHz12.BackColor = Color.Black
        txtHfHz12.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz12.ForeColor = Color.Yellow
        txtHfHz12.Location = New Point(267, 338)
        txtHfHz12.Name = "txtHfHz12"
        txtHfHz12.Size = New Size(36, 22)
        txtHfHz12.TabIndex = 48
        ' 
        ' txtHfKhz12
        ' 
        txtHfKhz12.BackColor = Color.Black
        txtHfKhz12.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz12.ForeColor = Color.Yellow
        txtHfKhz12.Location = New Point(223, 338)
        txtHfKhz12.Name = "txtHfKhz12"
        txtHfKhz12.Size = New Size(33, 22)
        txtHfKhz12.TabIndex = 47
        txtHfKhz12.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz12
        ' 
        txtHfMhz12.BackColor = Color.Black
        txtHfMhz12.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfMhz12.ForeColor = Color.Yellow
        txtHfMhz12.Location = New Point(178, 338)
        txtHfMhz12.Name = "txtHfMhz12"
        txtHfMhz12.Size = New Size(33, 22)
        txtHfMhz12.TabIndex = 46
        txtHfMhz12.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label50
        ' 
        Label50.AutoSize = True
        Label50.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label50.Location = New Point(256, 320)
        Label50.Name = "Label50"
        Label50.Size = New Size(10, 15)
        Label50.TabIndex = 105
        Label50.Text = "."
        ' 
        ' Label51
        ' 
        Label51.AutoSize = True
        Label51.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label51.Location = New Point(213, 320)
        Label51.Name = "Label51"
        Label51.Size = New Size(10, 15)
        Label51.TabIndex = 104
        Label51.Text = "."
        ' 
        ' cboHf11
        ' 
        cboHf11.AutoCompleteSource = AutoCompleteSource.ListItems
        cboHf11.BackColor = Color.Black
        cboHf11.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboHf11.ForeColor = Color.Lime
        cboHf11.FormattingEnabled = True
        cboHf11.Location = New Point(101, 315)
        cboHf11.Name = "cboHf11"
        cboHf11.Size = New Size(63, 23)
        cboHf11.TabIndex = 41
        ' 
        ' txtHfHz11
        ' 
        txtHfHz11.BackColor = Color.Black
        txtHfHz11.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfHz11.ForeColor = Color.Yellow
        txtHfHz11.Location = New Point(267, 316)
        txtHfHz11.Name = "txtHfHz11"
        txtHfHz11.Size = New Size(36, 22)
        txtHfHz11.TabIndex = 44
        ' 
        ' txtHfKhz11
        ' 
        txtHfKhz11.BackColor = Color.Black
        txtHfKhz11.Font = New Font("Times New Roman", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtHfKhz11.ForeColor = Color.Yellow
        txtHfKhz11.Location = New Point(223, 316)
        txtHfKhz11.Name = "txtHfKhz11"
        txtHfKhz11.Size = New Size(33, 22)
        txtHfKhz11.TabIndex = 43
        txtHfKhz11.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtHfMhz11
        ' 
        txtHfMhz11.BackColor = Color.Black
        
    End Sub

End Class
