Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cboComPort = New System.Windows.Forms.ComboBox()
        Me.cboBaud = New System.Windows.Forms.ComboBox()
        Me.grpAutoMode = New System.Windows.Forms.GroupBox()
        Me.rdoAmOff = New System.Windows.Forms.RadioButton()
        Me.rdoAmOn = New System.Windows.Forms.RadioButton()
        Me.sPort = New System.IO.Ports.SerialPort(Me.components)
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.mnuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileRestoreDefaults = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteReadAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteWriteAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReadWriteSelectTiming = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteTimingOneHundred = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteTimingOneFifty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteTimingTwoHundred = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteTimingTwoFifty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReadWriteTimingThreeHundred = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpOpenWebPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabControlAutoMode = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.staStripStatus = New System.Windows.Forms.StatusStrip()
        Me.staplblConnStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stalblConnState = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblInstructions = New System.Windows.Forms.Label()
        Me.lblBaudRateSelect = New System.Windows.Forms.Label()
        Me.lblComPortSelect = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblHF = New System.Windows.Forms.Label()
        Me.btnClearHfForm = New System.Windows.Forms.Button()
        Me.staStripHf = New System.Windows.Forms.StatusStrip()
        Me.stslblHf = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnWriteHf = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cboHf29 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz29 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz29 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz29 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.cboHf28 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz28 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz28 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz28 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.cboHf27 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz27 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz27 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz27 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.cboHf26 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz26 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz26 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz26 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.cboHf25 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz25 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz25 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz25 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.cboHf24 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz24 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz24 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz24 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.cboHf23 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz23 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz23 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz23 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.cboHf22 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz22 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz22 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz22 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.cboHf21 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz21 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz21 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz21 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.cboHf20 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz20 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz20 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz20 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.cboHf19 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz19 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz19 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz19 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.cboHf18 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz18 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz18 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz18 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.cboHf17 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz17 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz17 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz17 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.cboHf16 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz16 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz16 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz16 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.cboHf15 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz15 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz15 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz15 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.cboHf14 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz14 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz14 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz14 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.cboHf13 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz13 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz13 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz13 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cboHf12 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz12 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz12 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz12 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cboHf11 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz11 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz11 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz11 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cboHf10 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz10 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz10 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz10 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cboHf09 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz09 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz09 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz09 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cboHf08 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz08 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz08 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz08 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cboHf07 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz07 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz07 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz07 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cboHf06 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz06 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz06 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz06 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.cboHf05 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz05 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz05 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz05 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cboHf04 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz04 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz04 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz04 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cboHf03 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz03 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz03 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz03 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cboHf02 = New System.Windows.Forms.ComboBox()
        Me.txtHfHz02 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz02 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz02 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnReadHf = New System.Windows.Forms.Button()
        Me.lblHfMode2 = New System.Windows.Forms.Label()
        Me.lblHfHz2 = New System.Windows.Forms.Label()
        Me.lblHfKhz2 = New System.Windows.Forms.Label()
        Me.lblHfMhz2 = New System.Windows.Forms.Label()
        Me.lblPt2 = New System.Windows.Forms.Label()
        Me.cboHf01 = New System.Windows.Forms.ComboBox()
        Me.lblHfMode = New System.Windows.Forms.Label()
        Me.txtHfHz01 = New System.Windows.Forms.TextBox()
        Me.txtHfKhz01 = New System.Windows.Forms.TextBox()
        Me.txtHfMhz01 = New System.Windows.Forms.TextBox()
        Me.lblHfHz = New System.Windows.Forms.Label()
        Me.lblHfKhz = New System.Windows.Forms.Label()
        Me.lblHfMhz = New System.Windows.Forms.Label()
        Me.lblPt = New System.Windows.Forms.Label()
        Me.lblHf29 = New System.Windows.Forms.Label()
        Me.lblHf28 = New System.Windows.Forms.Label()
        Me.lblHf27 = New System.Windows.Forms.Label()
        Me.lblHf26 = New System.Windows.Forms.Label()
        Me.lblHf25 = New System.Windows.Forms.Label()
        Me.lblHf24 = New System.Windows.Forms.Label()
        Me.lblHf23 = New System.Windows.Forms.Label()
        Me.lblHf22 = New System.Windows.Forms.Label()
        Me.lblHf21 = New System.Windows.Forms.Label()
        Me.lblHf20 = New System.Windows.Forms.Label()
        Me.lblHf19 = New System.Windows.Forms.Label()
        Me.lblHf18 = New System.Windows.Forms.Label()
        Me.lblHf17 = New System.Windows.Forms.Label()
        Me.lblHf16 = New System.Windows.Forms.Label()
        Me.lblHf15 = New System.Windows.Forms.Label()
        Me.lblHf14 = New System.Windows.Forms.Label()
        Me.lblHf13 = New System.Windows.Forms.Label()
        Me.lblHf12 = New System.Windows.Forms.Label()
        Me.lblHf11 = New System.Windows.Forms.Label()
        Me.lblHf10 = New System.Windows.Forms.Label()
        Me.lblHf09 = New System.Windows.Forms.Label()
        Me.lblHf08 = New System.Windows.Forms.Label()
        Me.lblHf07 = New System.Windows.Forms.Label()
        Me.lblHf06 = New System.Windows.Forms.Label()
        Me.lblHf05 = New System.Windows.Forms.Label()
        Me.lblHf04 = New System.Windows.Forms.Label()
        Me.lblHf03 = New System.Windows.Forms.Label()
        Me.lblHf02 = New System.Windows.Forms.Label()
        Me.lblHf01 = New System.Windows.Forms.Label()
        Me.lblHfHelp = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lblVhf = New System.Windows.Forms.Label()
        Me.btnClearVhfForm = New System.Windows.Forms.Button()
        Me.staStripVhf = New System.Windows.Forms.StatusStrip()
        Me.stalblVhf = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.btnWriteVhf = New System.Windows.Forms.Button()
        Me.btnReadVhf = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.cboVhf09 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz09 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz09 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz09 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.cboVhf08 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz08 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz08 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz08 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.cboVhf07 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz07 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz07 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz07 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.cboVhf06 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz06 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz06 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz06 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.cboVhf05 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz05 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz05 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz05 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.cboVhf04 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz04 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz04 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz04 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.cboVhf03 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz03 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz03 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz03 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.cboVhf02 = New System.Windows.Forms.ComboBox()
        Me.txtVhfHz02 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz02 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz02 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.cboVhf01 = New System.Windows.Forms.ComboBox()
        Me.lblVhfMode = New System.Windows.Forms.Label()
        Me.txtVhfHz01 = New System.Windows.Forms.TextBox()
        Me.txtVhfKhz01 = New System.Windows.Forms.TextBox()
        Me.txtVhfMhz01 = New System.Windows.Forms.TextBox()
        Me.lblVhfHz = New System.Windows.Forms.Label()
        Me.lblVhfKhz = New System.Windows.Forms.Label()
        Me.lblVhfMhz = New System.Windows.Forms.Label()
        Me.lblVhfPt = New System.Windows.Forms.Label()
        Me.lblVhf09 = New System.Windows.Forms.Label()
        Me.lblVhf08 = New System.Windows.Forms.Label()
        Me.lblVhf07 = New System.Windows.Forms.Label()
        Me.lblVhf06 = New System.Windows.Forms.Label()
        Me.lblVhf05 = New System.Windows.Forms.Label()
        Me.lblVhf04 = New System.Windows.Forms.Label()
        Me.lblVhf03 = New System.Windows.Forms.Label()
        Me.lblVhf02 = New System.Windows.Forms.Label()
        Me.lblVhf01 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClearUhfForm = New System.Windows.Forms.Button()
        Me.staStripUhf = New System.Windows.Forms.StatusStrip()
        Me.stalblUhf = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.btnWriteUhf = New System.Windows.Forms.Button()
        Me.btnReadUhf = New System.Windows.Forms.Button()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.cboUhf09 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz09 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz09 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz09 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.cboUhf08 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz08 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz08 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz08 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.cboUhf07 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz07 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz07 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz07 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.cboUhf06 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz06 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz06 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz06 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.cboUhf05 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz05 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz05 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz05 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.cboUhf04 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz04 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz04 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz04 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.cboUhf03 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz03 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz03 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz03 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.cboUhf02 = New System.Windows.Forms.ComboBox()
        Me.txtUhfHz02 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz02 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz02 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.cboUhf01 = New System.Windows.Forms.ComboBox()
        Me.lblUhfMode = New System.Windows.Forms.Label()
        Me.txtUhfHz01 = New System.Windows.Forms.TextBox()
        Me.txtUhfKhz01 = New System.Windows.Forms.TextBox()
        Me.txtUhfMhz01 = New System.Windows.Forms.TextBox()
        Me.lblUhfHz = New System.Windows.Forms.Label()
        Me.lblUhfKhz = New System.Windows.Forms.Label()
        Me.lblUhfMhz = New System.Windows.Forms.Label()
        Me.lblUhfPt = New System.Windows.Forms.Label()
        Me.lblUhf09 = New System.Windows.Forms.Label()
        Me.lblUhf08 = New System.Windows.Forms.Label()
        Me.lblUhf07 = New System.Windows.Forms.Label()
        Me.lblUhf06 = New System.Windows.Forms.Label()
        Me.lblUhf05 = New System.Windows.Forms.Label()
        Me.lblUhf04 = New System.Windows.Forms.Label()
        Me.lblUhf03 = New System.Windows.Forms.Label()
        Me.lblUhf02 = New System.Windows.Forms.Label()
        Me.lblUhf01 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClearGhzForm = New System.Windows.Forms.Button()
        Me.staStripGhz = New System.Windows.Forms.StatusStrip()
        Me.stalblGhz = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblGhzHelp = New System.Windows.Forms.Label()
        Me.btnWriteGhz = New System.Windows.Forms.Button()
        Me.btnReadGhz = New System.Windows.Forms.Button()
        Me.lblGhzGhz = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.txtGhzGhz09 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz08 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz07 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz06 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz05 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz04 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz03 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz02 = New System.Windows.Forms.TextBox()
        Me.txtGhzGhz01 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.cboGhz09 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz09 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz09 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz09 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.cboGhz08 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz08 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz08 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz08 = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.cboGhz07 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz07 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz07 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz07 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.cboGhz06 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz06 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz06 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz06 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.cboGhz05 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz05 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz05 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz05 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.cboGhz04 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz04 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz04 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz04 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.cboGhz03 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz03 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz03 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz03 = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.cboGhz02 = New System.Windows.Forms.ComboBox()
        Me.txtGhzHz02 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz02 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz02 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.cboGhz01 = New System.Windows.Forms.ComboBox()
        Me.lblGhzMode = New System.Windows.Forms.Label()
        Me.txtGhzHz01 = New System.Windows.Forms.TextBox()
        Me.txtGhzKhz01 = New System.Windows.Forms.TextBox()
        Me.txtGhzMhz01 = New System.Windows.Forms.TextBox()
        Me.lblGhzHz = New System.Windows.Forms.Label()
        Me.lblGhzKhz = New System.Windows.Forms.Label()
        Me.lblGhzMhz = New System.Windows.Forms.Label()
        Me.lblGhzPt = New System.Windows.Forms.Label()
        Me.lblGhz09 = New System.Windows.Forms.Label()
        Me.lblGhz08 = New System.Windows.Forms.Label()
        Me.lblGhz07 = New System.Windows.Forms.Label()
        Me.lblGhz06 = New System.Windows.Forms.Label()
        Me.lblGhz05 = New System.Windows.Forms.Label()
        Me.lblGhz04 = New System.Windows.Forms.Label()
        Me.lblGhz03 = New System.Windows.Forms.Label()
        Me.lblGhz02 = New System.Windows.Forms.Label()
        Me.lblGhz01 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.hlpHelp = New System.Windows.Forms.HelpProvider()
        Me.grpAutoMode.SuspendLayout()
        Me.mnuStrip1.SuspendLayout()
        Me.tabControlAutoMode.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.staStripStatus.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.staStripHf.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.staStripVhf.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.staStripUhf.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.staStripGhz.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboComPort
        '
        Me.cboComPort.FormattingEnabled = True
        Me.cboComPort.Location = New System.Drawing.Point(167, 282)
        Me.cboComPort.Name = "cboComPort"
        Me.cboComPort.Size = New System.Drawing.Size(121, 25)
        Me.cboComPort.TabIndex = 0
        '
        'cboBaud
        '
        Me.cboBaud.FormattingEnabled = True
        Me.cboBaud.Location = New System.Drawing.Point(167, 337)
        Me.cboBaud.Name = "cboBaud"
        Me.cboBaud.Size = New System.Drawing.Size(121, 25)
        Me.cboBaud.TabIndex = 1
        '
        'grpAutoMode
        '
        Me.grpAutoMode.Controls.Add(Me.rdoAmOff)
        Me.grpAutoMode.Controls.Add(Me.rdoAmOn)
        Me.grpAutoMode.Location = New System.Drawing.Point(342, 282)
        Me.grpAutoMode.Name = "grpAutoMode"
        Me.grpAutoMode.Size = New System.Drawing.Size(136, 63)
        Me.grpAutoMode.TabIndex = 2
        Me.grpAutoMode.TabStop = False
        Me.grpAutoMode.Text = "Auto Mode"
        '
        'rdoAmOff
        '
        Me.rdoAmOff.AutoSize = True
        Me.rdoAmOff.Location = New System.Drawing.Point(76, 30)
        Me.rdoAmOff.Name = "rdoAmOff"
        Me.rdoAmOff.Size = New System.Drawing.Size(46, 21)
        Me.rdoAmOff.TabIndex = 1
        Me.rdoAmOff.TabStop = True
        Me.rdoAmOff.Text = "Off"
        Me.rdoAmOff.UseVisualStyleBackColor = True
        '
        'rdoAmOn
        '
        Me.rdoAmOn.AutoSize = True
        Me.rdoAmOn.Location = New System.Drawing.Point(17, 30)
        Me.rdoAmOn.Name = "rdoAmOn"
        Me.rdoAmOn.Size = New System.Drawing.Size(46, 21)
        Me.rdoAmOn.TabIndex = 0
        Me.rdoAmOn.TabStop = True
        Me.rdoAmOn.Text = "On"
        Me.rdoAmOn.UseVisualStyleBackColor = True
        '
        'btnConnect
        '
        Me.btnConnect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.ForeColor = System.Drawing.Color.Blue
        Me.btnConnect.Location = New System.Drawing.Point(232, 403)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(180, 37)
        Me.btnConnect.TabIndex = 3
        Me.btnConnect.Text = "Check Connection"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'mnuStrip1
        '
        Me.mnuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuReadWrite, Me.mnuHelp})
        Me.mnuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.mnuStrip1.Name = "mnuStrip1"
        Me.mnuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.mnuStrip1.TabIndex = 6
        Me.mnuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileSave, Me.mnuFileLoad, Me.ToolStripSeparator1, Me.mnuFileRestoreDefaults, Me.ToolStripSeparator4, Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.Size = New System.Drawing.Size(201, 22)
        Me.mnuFileSave.Text = "Save Settings to Disk"
        '
        'mnuFileLoad
        '
        Me.mnuFileLoad.Name = "mnuFileLoad"
        Me.mnuFileLoad.Size = New System.Drawing.Size(201, 22)
        Me.mnuFileLoad.Text = "Load Settings from Disk"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(198, 6)
        '
        'mnuFileRestoreDefaults
        '
        Me.mnuFileRestoreDefaults.Name = "mnuFileRestoreDefaults"
        Me.mnuFileRestoreDefaults.Size = New System.Drawing.Size(201, 22)
        Me.mnuFileRestoreDefaults.Text = "Restore Factory Defaults"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(198, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(201, 22)
        Me.mnuFileExit.Text = "Exit"
        '
        'mnuReadWrite
        '
        Me.mnuReadWrite.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReadWriteReadAll, Me.mnuReadWriteWriteAll, Me.ToolStripSeparator3, Me.mnuReadWriteSelectTiming})
        Me.mnuReadWrite.Name = "mnuReadWrite"
        Me.mnuReadWrite.Size = New System.Drawing.Size(78, 20)
        Me.mnuReadWrite.Text = "Read/Write"
        '
        'mnuReadWriteReadAll
        '
        Me.mnuReadWriteReadAll.Name = "mnuReadWriteReadAll"
        Me.mnuReadWriteReadAll.Size = New System.Drawing.Size(176, 22)
        Me.mnuReadWriteReadAll.Text = "Read All Band Data"
        '
        'mnuReadWriteWriteAll
        '
        Me.mnuReadWriteWriteAll.Name = "mnuReadWriteWriteAll"
        Me.mnuReadWriteWriteAll.Size = New System.Drawing.Size(176, 22)
        Me.mnuReadWriteWriteAll.Text = "Write All Band Data"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(173, 6)
        '
        'mnuReadWriteSelectTiming
        '
        Me.mnuReadWriteSelectTiming.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReadWriteTimingOneHundred, Me.mnuReadWriteTimingOneFifty, Me.mnuReadWriteTimingTwoHundred, Me.mnuReadWriteTimingTwoFifty, Me.mnuReadWriteTimingThreeHundred})
        Me.mnuReadWriteSelectTiming.Name = "mnuReadWriteSelectTiming"
        Me.mnuReadWriteSelectTiming.Size = New System.Drawing.Size(176, 22)
        Me.mnuReadWriteSelectTiming.Text = "Select Timing"
        '
        'mnuReadWriteTimingOneHundred
        '
        Me.mnuReadWriteTimingOneHundred.Name = "mnuReadWriteTimingOneHundred"
        Me.mnuReadWriteTimingOneHundred.Size = New System.Drawing.Size(112, 22)
        Me.mnuReadWriteTimingOneHundred.Text = "100 mS"
        '
        'mnuReadWriteTimingOneFifty
        '
        Me.mnuReadWriteTimingOneFifty.Name = "mnuReadWriteTimingOneFifty"
        Me.mnuReadWriteTimingOneFifty.Size = New System.Drawing.Size(112, 22)
        Me.mnuReadWriteTimingOneFifty.Text = "150 mS"
        '
        'mnuReadWriteTimingTwoHundred
        '
        Me.mnuReadWriteTimingTwoHundred.Name = "mnuReadWriteTimingTwoHundred"
        Me.mnuReadWriteTimingTwoHundred.Size = New System.Drawing.Size(112, 22)
        Me.mnuReadWriteTimingTwoHundred.Text = "200 mS"
        '
        'mnuReadWriteTimingTwoFifty
        '
        Me.mnuReadWriteTimingTwoFifty.Name = "mnuReadWriteTimingTwoFifty"
        Me.mnuReadWriteTimingTwoFifty.Size = New System.Drawing.Size(112, 22)
        Me.mnuReadWriteTimingTwoFifty.Text = "250 mS"
        '
        'mnuReadWriteTimingThreeHundred
        '
        Me.mnuReadWriteTimingThreeHundred.Name = "mnuReadWriteTimingThreeHundred"
        Me.mnuReadWriteTimingThreeHundred.Size = New System.Drawing.Size(112, 22)
        Me.mnuReadWriteTimingThreeHundred.Text = "300 mS"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpHelp, Me.ToolStripSeparator2, Me.mnuHelpOpenWebPage, Me.ToolStripSeparator6, Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnuHelpHelp
        '
        Me.mnuHelpHelp.Name = "mnuHelpHelp"
        Me.mnuHelpHelp.Size = New System.Drawing.Size(212, 22)
        Me.mnuHelpHelp.Text = "TS-2000 Auto Mode Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(209, 6)
        '
        'mnuHelpOpenWebPage
        '
        Me.mnuHelpOpenWebPage.Name = "mnuHelpOpenWebPage"
        Me.mnuHelpOpenWebPage.Size = New System.Drawing.Size(212, 22)
        Me.mnuHelpOpenWebPage.Text = "Open Web Page"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(209, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(212, 22)
        Me.mnuHelpAbout.Text = "About TS-2000 AutoMode"
        '
        'tabControlAutoMode
        '
        Me.tabControlAutoMode.Controls.Add(Me.TabPage1)
        Me.tabControlAutoMode.Controls.Add(Me.TabPage2)
        Me.tabControlAutoMode.Controls.Add(Me.TabPage3)
        Me.tabControlAutoMode.Controls.Add(Me.TabPage4)
        Me.tabControlAutoMode.Controls.Add(Me.TabPage5)
        Me.tabControlAutoMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControlAutoMode.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabControlAutoMode.Location = New System.Drawing.Point(0, 24)
        Me.tabControlAutoMode.Name = "tabControlAutoMode"
        Me.tabControlAutoMode.SelectedIndex = 0
        Me.tabControlAutoMode.Size = New System.Drawing.Size(652, 542)
        Me.tabControlAutoMode.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.staStripStatus)
        Me.TabPage1.Controls.Add(Me.lblInstructions)
        Me.TabPage1.Controls.Add(Me.lblBaudRateSelect)
        Me.TabPage1.Controls.Add(Me.lblComPortSelect)
        Me.TabPage1.Controls.Add(Me.grpAutoMode)
        Me.TabPage1.Controls.Add(Me.cboComPort)
        Me.TabPage1.Controls.Add(Me.cboBaud)
        Me.TabPage1.Controls.Add(Me.btnConnect)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(644, 512)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Connection Status"
        '
        'staStripStatus
        '
        Me.staStripStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staplblConnStatus, Me.stalblConnState})
        Me.staStripStatus.Location = New System.Drawing.Point(3, 478)
        Me.staStripStatus.Name = "staStripStatus"
        Me.staStripStatus.Size = New System.Drawing.Size(634, 27)
        Me.staStripStatus.TabIndex = 9
        Me.staStripStatus.Text = "StatusStrip1"
        '
        'staplblConnStatus
        '
        Me.staplblConnStatus.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staplblConnStatus.ForeColor = System.Drawing.Color.Blue
        Me.staplblConnStatus.Name = "staplblConnStatus"
        Me.staplblConnStatus.Size = New System.Drawing.Size(164, 22)
        Me.staplblConnStatus.Text = "Connection Status:"
        '
        'stalblConnState
        '
        Me.stalblConnState.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stalblConnState.ForeColor = System.Drawing.Color.Red
        Me.stalblConnState.Name = "stalblConnState"
        Me.stalblConnState.Size = New System.Drawing.Size(320, 22)
        Me.stalblConnState.Text = "Connection Has Not Been Established"
        '
        'lblInstructions
        '
        Me.lblInstructions.AutoSize = True
        Me.lblInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.ForeColor = System.Drawing.Color.Blue
        Me.lblInstructions.Location = New System.Drawing.Point(15, 42)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(586, 192)
        Me.lblInstructions.TabIndex = 8
        Me.lblInstructions.Text = resources.GetString("lblInstructions.Text")
        '
        'lblBaudRateSelect
        '
        Me.lblBaudRateSelect.AutoSize = True
        Me.lblBaudRateSelect.Location = New System.Drawing.Point(164, 321)
        Me.lblBaudRateSelect.Name = "lblBaudRateSelect"
        Me.lblBaudRateSelect.Size = New System.Drawing.Size(121, 17)
        Me.lblBaudRateSelect.TabIndex = 7
        Me.lblBaudRateSelect.Text = "Baud Rate Select"
        '
        'lblComPortSelect
        '
        Me.lblComPortSelect.AutoSize = True
        Me.lblComPortSelect.Location = New System.Drawing.Point(164, 266)
        Me.lblComPortSelect.Name = "lblComPortSelect"
        Me.lblComPortSelect.Size = New System.Drawing.Size(122, 17)
        Me.lblComPortSelect.TabIndex = 6
        Me.lblComPortSelect.Text = "COM Port Select"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.lblHF)
        Me.TabPage2.Controls.Add(Me.btnClearHfForm)
        Me.TabPage2.Controls.Add(Me.staStripHf)
        Me.TabPage2.Controls.Add(Me.btnWriteHf)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.cboHf29)
        Me.TabPage2.Controls.Add(Me.txtHfHz29)
        Me.TabPage2.Controls.Add(Me.txtHfKhz29)
        Me.TabPage2.Controls.Add(Me.txtHfMhz29)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.cboHf28)
        Me.TabPage2.Controls.Add(Me.txtHfHz28)
        Me.TabPage2.Controls.Add(Me.txtHfKhz28)
        Me.TabPage2.Controls.Add(Me.txtHfMhz28)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.cboHf27)
        Me.TabPage2.Controls.Add(Me.txtHfHz27)
        Me.TabPage2.Controls.Add(Me.txtHfKhz27)
        Me.TabPage2.Controls.Add(Me.txtHfMhz27)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.cboHf26)
        Me.TabPage2.Controls.Add(Me.txtHfHz26)
        Me.TabPage2.Controls.Add(Me.txtHfKhz26)
        Me.TabPage2.Controls.Add(Me.txtHfMhz26)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.cboHf25)
        Me.TabPage2.Controls.Add(Me.txtHfHz25)
        Me.TabPage2.Controls.Add(Me.txtHfKhz25)
        Me.TabPage2.Controls.Add(Me.txtHfMhz25)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.cboHf24)
        Me.TabPage2.Controls.Add(Me.txtHfHz24)
        Me.TabPage2.Controls.Add(Me.txtHfKhz24)
        Me.TabPage2.Controls.Add(Me.txtHfMhz24)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Controls.Add(Me.cboHf23)
        Me.TabPage2.Controls.Add(Me.txtHfHz23)
        Me.TabPage2.Controls.Add(Me.txtHfKhz23)
        Me.TabPage2.Controls.Add(Me.txtHfMhz23)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.cboHf22)
        Me.TabPage2.Controls.Add(Me.txtHfHz22)
        Me.TabPage2.Controls.Add(Me.txtHfKhz22)
        Me.TabPage2.Controls.Add(Me.txtHfMhz22)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.cboHf21)
        Me.TabPage2.Controls.Add(Me.txtHfHz21)
        Me.TabPage2.Controls.Add(Me.txtHfKhz21)
        Me.TabPage2.Controls.Add(Me.txtHfMhz21)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.cboHf20)
        Me.TabPage2.Controls.Add(Me.txtHfHz20)
        Me.TabPage2.Controls.Add(Me.txtHfKhz20)
        Me.TabPage2.Controls.Add(Me.txtHfMhz20)
        Me.TabPage2.Controls.Add(Me.Label80)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.cboHf19)
        Me.TabPage2.Controls.Add(Me.txtHfHz19)
        Me.TabPage2.Controls.Add(Me.txtHfKhz19)
        Me.TabPage2.Controls.Add(Me.txtHfMhz19)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.cboHf18)
        Me.TabPage2.Controls.Add(Me.txtHfHz18)
        Me.TabPage2.Controls.Add(Me.txtHfKhz18)
        Me.TabPage2.Controls.Add(Me.txtHfMhz18)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.cboHf17)
        Me.TabPage2.Controls.Add(Me.txtHfHz17)
        Me.TabPage2.Controls.Add(Me.txtHfKhz17)
        Me.TabPage2.Controls.Add(Me.txtHfMhz17)
        Me.TabPage2.Controls.Add(Me.Label86)
        Me.TabPage2.Controls.Add(Me.Label87)
        Me.TabPage2.Controls.Add(Me.cboHf16)
        Me.TabPage2.Controls.Add(Me.txtHfHz16)
        Me.TabPage2.Controls.Add(Me.txtHfKhz16)
        Me.TabPage2.Controls.Add(Me.txtHfMhz16)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.cboHf15)
        Me.TabPage2.Controls.Add(Me.txtHfHz15)
        Me.TabPage2.Controls.Add(Me.txtHfKhz15)
        Me.TabPage2.Controls.Add(Me.txtHfMhz15)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.cboHf14)
        Me.TabPage2.Controls.Add(Me.txtHfHz14)
        Me.TabPage2.Controls.Add(Me.txtHfKhz14)
        Me.TabPage2.Controls.Add(Me.txtHfMhz14)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.cboHf13)
        Me.TabPage2.Controls.Add(Me.txtHfHz13)
        Me.TabPage2.Controls.Add(Me.txtHfKhz13)
        Me.TabPage2.Controls.Add(Me.txtHfMhz13)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.cboHf12)
        Me.TabPage2.Controls.Add(Me.txtHfHz12)
        Me.TabPage2.Controls.Add(Me.txtHfKhz12)
        Me.TabPage2.Controls.Add(Me.txtHfMhz12)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.cboHf11)
        Me.TabPage2.Controls.Add(Me.txtHfHz11)
        Me.TabPage2.Controls.Add(Me.txtHfKhz11)
        Me.TabPage2.Controls.Add(Me.txtHfMhz11)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.cboHf10)
        Me.TabPage2.Controls.Add(Me.txtHfHz10)
        Me.TabPage2.Controls.Add(Me.txtHfKhz10)
        Me.TabPage2.Controls.Add(Me.txtHfMhz10)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.cboHf09)
        Me.TabPage2.Controls.Add(Me.txtHfHz09)
        Me.TabPage2.Controls.Add(Me.txtHfKhz09)
        Me.TabPage2.Controls.Add(Me.txtHfMhz09)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.cboHf08)
        Me.TabPage2.Controls.Add(Me.txtHfHz08)
        Me.TabPage2.Controls.Add(Me.txtHfKhz08)
        Me.TabPage2.Controls.Add(Me.txtHfMhz08)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.cboHf07)
        Me.TabPage2.Controls.Add(Me.txtHfHz07)
        Me.TabPage2.Controls.Add(Me.txtHfKhz07)
        Me.TabPage2.Controls.Add(Me.txtHfMhz07)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.cboHf06)
        Me.TabPage2.Controls.Add(Me.txtHfHz06)
        Me.TabPage2.Controls.Add(Me.txtHfKhz06)
        Me.TabPage2.Controls.Add(Me.txtHfMhz06)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.cboHf05)
        Me.TabPage2.Controls.Add(Me.txtHfHz05)
        Me.TabPage2.Controls.Add(Me.txtHfKhz05)
        Me.TabPage2.Controls.Add(Me.txtHfMhz05)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.cboHf04)
        Me.TabPage2.Controls.Add(Me.txtHfHz04)
        Me.TabPage2.Controls.Add(Me.txtHfKhz04)
        Me.TabPage2.Controls.Add(Me.txtHfMhz04)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.cboHf03)
        Me.TabPage2.Controls.Add(Me.txtHfHz03)
        Me.TabPage2.Controls.Add(Me.txtHfKhz03)
        Me.TabPage2.Controls.Add(Me.txtHfMhz03)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.cboHf02)
        Me.TabPage2.Controls.Add(Me.txtHfHz02)
        Me.TabPage2.Controls.Add(Me.txtHfKhz02)
        Me.TabPage2.Controls.Add(Me.txtHfMhz02)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.btnReadHf)
        Me.TabPage2.Controls.Add(Me.lblHfMode2)
        Me.TabPage2.Controls.Add(Me.lblHfHz2)
        Me.TabPage2.Controls.Add(Me.lblHfKhz2)
        Me.TabPage2.Controls.Add(Me.lblHfMhz2)
        Me.TabPage2.Controls.Add(Me.lblPt2)
        Me.TabPage2.Controls.Add(Me.cboHf01)
        Me.TabPage2.Controls.Add(Me.lblHfMode)
        Me.TabPage2.Controls.Add(Me.txtHfHz01)
        Me.TabPage2.Controls.Add(Me.txtHfKhz01)
        Me.TabPage2.Controls.Add(Me.txtHfMhz01)
        Me.TabPage2.Controls.Add(Me.lblHfHz)
        Me.TabPage2.Controls.Add(Me.lblHfKhz)
        Me.TabPage2.Controls.Add(Me.lblHfMhz)
        Me.TabPage2.Controls.Add(Me.lblPt)
        Me.TabPage2.Controls.Add(Me.lblHf29)
        Me.TabPage2.Controls.Add(Me.lblHf28)
        Me.TabPage2.Controls.Add(Me.lblHf27)
        Me.TabPage2.Controls.Add(Me.lblHf26)
        Me.TabPage2.Controls.Add(Me.lblHf25)
        Me.TabPage2.Controls.Add(Me.lblHf24)
        Me.TabPage2.Controls.Add(Me.lblHf23)
        Me.TabPage2.Controls.Add(Me.lblHf22)
        Me.TabPage2.Controls.Add(Me.lblHf21)
        Me.TabPage2.Controls.Add(Me.lblHf20)
        Me.TabPage2.Controls.Add(Me.lblHf19)
        Me.TabPage2.Controls.Add(Me.lblHf18)
        Me.TabPage2.Controls.Add(Me.lblHf17)
        Me.TabPage2.Controls.Add(Me.lblHf16)
        Me.TabPage2.Controls.Add(Me.lblHf15)
        Me.TabPage2.Controls.Add(Me.lblHf14)
        Me.TabPage2.Controls.Add(Me.lblHf13)
        Me.TabPage2.Controls.Add(Me.lblHf12)
        Me.TabPage2.Controls.Add(Me.lblHf11)
        Me.TabPage2.Controls.Add(Me.lblHf10)
        Me.TabPage2.Controls.Add(Me.lblHf09)
        Me.TabPage2.Controls.Add(Me.lblHf08)
        Me.TabPage2.Controls.Add(Me.lblHf07)
        Me.TabPage2.Controls.Add(Me.lblHf06)
        Me.TabPage2.Controls.Add(Me.lblHf05)
        Me.TabPage2.Controls.Add(Me.lblHf04)
        Me.TabPage2.Controls.Add(Me.lblHf03)
        Me.TabPage2.Controls.Add(Me.lblHf02)
        Me.TabPage2.Controls.Add(Me.lblHf01)
        Me.TabPage2.Controls.Add(Me.lblHfHelp)
        Me.TabPage2.Controls.Add(Me.ShapeContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(644, 512)
        Me.TabPage2.TabIndex = 1
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
