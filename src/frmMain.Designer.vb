Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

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

    Friend WithEvents cboComPort As System.Windows.Forms.ComboBox
    Friend WithEvents cboBaud As System.Windows.Forms.ComboBox
    Friend WithEvents grpAutoMode As System.Windows.Forms.GroupBox
    Friend WithEvents rdoAmOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAmOn As System.Windows.Forms.RadioButton
    Friend WithEvents sPort As System.IO.Ports.SerialPort
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents mnuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabControlAutoMode As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents lblBaudRateSelect As System.Windows.Forms.Label
    Friend WithEvents lblComPortSelect As System.Windows.Forms.Label
    Friend WithEvents lblHfHelp As System.Windows.Forms.Label
    Friend WithEvents lblHf29 As System.Windows.Forms.Label
    Friend WithEvents lblHf28 As System.Windows.Forms.Label
    Friend WithEvents lblHf27 As System.Windows.Forms.Label
    Friend WithEvents lblHf26 As System.Windows.Forms.Label
    Friend WithEvents lblHf25 As System.Windows.Forms.Label
    Friend WithEvents lblHf24 As System.Windows.Forms.Label
    Friend WithEvents lblHf23 As System.Windows.Forms.Label
    Friend WithEvents lblHf22 As System.Windows.Forms.Label
    Friend WithEvents lblHf21 As System.Windows.Forms.Label
    Friend WithEvents lblHf20 As System.Windows.Forms.Label
    Friend WithEvents lblHf19 As System.Windows.Forms.Label
    Friend WithEvents lblHf18 As System.Windows.Forms.Label
    Friend WithEvents lblHf17 As System.Windows.Forms.Label
    Friend WithEvents lblHf16 As System.Windows.Forms.Label
    Friend WithEvents lblHf15 As System.Windows.Forms.Label
    Friend WithEvents lblHf14 As System.Windows.Forms.Label
    Friend WithEvents lblHf13 As System.Windows.Forms.Label
    Friend WithEvents lblHf12 As System.Windows.Forms.Label
    Friend WithEvents lblHf11 As System.Windows.Forms.Label
    Friend WithEvents lblHf10 As System.Windows.Forms.Label
    Friend WithEvents lblHf09 As System.Windows.Forms.Label
    Friend WithEvents lblHf08 As System.Windows.Forms.Label
    Friend WithEvents lblHf07 As System.Windows.Forms.Label
    Friend WithEvents lblHf06 As System.Windows.Forms.Label
    Friend WithEvents lblHf05 As System.Windows.Forms.Label
    Friend WithEvents lblHf04 As System.Windows.Forms.Label
    Friend WithEvents lblHf03 As System.Windows.Forms.Label
    Friend WithEvents lblHf02 As System.Windows.Forms.Label
    Friend WithEvents lblHf01 As System.Windows.Forms.Label
    Friend WithEvents lblPt As System.Windows.Forms.Label
    Friend WithEvents txtHfHz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtHfKhz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtHfMhz01 As System.Windows.Forms.TextBox
    Friend WithEvents lblHfHz As System.Windows.Forms.Label
    Friend WithEvents lblHfKhz As System.Windows.Forms.Label
    Friend WithEvents lblHfMhz As System.Windows.Forms.Label
    Friend WithEvents cboHf01 As System.Windows.Forms.ComboBox
    Friend WithEvents lblHfMode As System.Windows.Forms.Label
    Friend WithEvents lblHfMode2 As System.Windows.Forms.Label
    Friend WithEvents lblHfHz2 As System.Windows.Forms.Label
    Friend WithEvents lblHfKhz2 As System.Windows.Forms.Label
    Friend WithEvents lblHfMhz2 As System.Windows.Forms.Label
    Friend WithEvents lblPt2 As System.Windows.Forms.Label
    Friend WithEvents btnReadHf As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cboHf02 As System.Windows.Forms.ComboBox
    Friend WithEvents txtHfHz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtHfKhz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtHfMhz02 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cboHf06 As System.Windows.Forms.ComboBox
    Friend WithEvents txtHfHz06 As System.Windows.Forms.TextBox

    Friend WithEvents txtHfKhz06 As TextBox
    Friend WithEvents txtHfMhz06 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents cboHf05 As ComboBox
    Friend WithEvents txtHfHz05 As TextBox
    Friend WithEvents txtHfKhz05 As TextBox
    Friend WithEvents txtHfMhz05 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents cboHf04 As ComboBox
    Friend WithEvents txtHfHz04 As TextBox
    Friend WithEvents txtHfKhz04 As TextBox
    Friend WithEvents txtHfMhz04 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents cboHf03 As ComboBox
    Friend WithEvents txtHfHz03 As TextBox
    Friend WithEvents txtHfKhz03 As TextBox
    Friend WithEvents txtHfMhz03 As TextBox
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents cboHf15 As ComboBox
    Friend WithEvents txtHfHz15 As TextBox
    Friend WithEvents txtHfKhz15 As TextBox
    Friend WithEvents txtHfMhz15 As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents cboHf14 As ComboBox
    Friend WithEvents txtHfHz14 As TextBox
    Friend WithEvents txtHfKhz14 As TextBox
    Friend WithEvents txtHfMhz14 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents cboHf13 As ComboBox
    Friend WithEvents txtHfHz13 As TextBox
    Friend WithEvents txtHfKhz13 As TextBox
    Friend WithEvents txtHfMhz13 As TextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents cboHf12 As ComboBox
    Friend WithEvents txtHfHz12 As TextBox
    Friend WithEvents txtHfKhz12 As TextBox
    Friend WithEvents txtHfMhz12 As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents cboHf11 As ComboBox
    Friend WithEvents txtHfHz11 As TextBox
    Friend WithEvents txtHfKhz11 As TextBox
    Friend WithEvents txtHfMhz11 As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents cboHf10 As ComboBox
    Friend WithEvents txtHfHz10 As TextBox
    Friend WithEvents txtHfKhz10 As TextBox
    Friend WithEvents txtHfMhz10 As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents cboHf09 As ComboBox
    Friend WithEvents txtHfHz09 As TextBox
    Friend WithEvents txtHfKhz09 As TextBox
    Friend WithEvents txtHfMhz09 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents cboHf08 As ComboBox
    Friend WithEvents txtHfHz08 As TextBox
    Friend WithEvents txtHfKhz08 As TextBox
    Friend WithEvents txtHfMhz08 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents cboHf07 As ComboBox
    Friend WithEvents txtHfHz07 As TextBox
    Friend WithEvents txtHfKhz07 As TextBox
    Friend WithEvents txtHfMhz07 As TextBox
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents cboHf29 As ComboBox
    Friend WithEvents txtHfHz29 As TextBox
    Friend WithEvents txtHfKhz29 As TextBox
    Friend WithEvents txtHfMhz29 As TextBox

    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents cboHf28 As ComboBox
    Friend WithEvents txtHfHz28 As TextBox
    Friend WithEvents txtHfKhz28 As TextBox
    Friend WithEvents txtHfMhz28 As TextBox
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents cboHf27 As ComboBox
    Friend WithEvents txtHfHz27 As TextBox
    Friend WithEvents txtHfKhz27 As TextBox
    Friend WithEvents txtHfMhz27 As TextBox
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents cboHf26 As ComboBox
    Friend WithEvents txtHfHz26 As TextBox
    Friend WithEvents txtHfKhz26 As TextBox
    Friend WithEvents txtHfMhz26 As TextBox
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents cboHf25 As ComboBox
    Friend WithEvents txtHfHz25 As TextBox
    Friend WithEvents txtHfKhz25 As TextBox
    Friend WithEvents txtHfMhz25 As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents cboHf24 As ComboBox
    Friend WithEvents txtHfHz24 As TextBox
    Friend WithEvents txtHfKhz24 As TextBox
    Friend WithEvents txtHfMhz24 As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents cboHf23 As ComboBox
    Friend WithEvents txtHfHz23 As TextBox
    Friend WithEvents txtHfKhz23 As TextBox
    Friend WithEvents txtHfMhz23 As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents cboHf22 As ComboBox
    Friend WithEvents txtHfHz22 As TextBox
    Friend WithEvents txtHfKhz22 As TextBox
    Friend WithEvents txtHfMhz22 As TextBox
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents cboHf21 As ComboBox
    Friend WithEvents txtHfHz21 As TextBox
    Friend WithEvents txtHfKhz21 As TextBox
    Friend WithEvents txtHfMhz21 As TextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents cboHf20 As ComboBox
    Friend WithEvents txtHfHz20 As TextBox
    Friend WithEvents txtHfKhz20 As TextBox
    Friend WithEvents txtHfMhz20 As TextBox
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents cboHf19 As ComboBox
    Friend WithEvents txtHfHz19 As TextBox
    Friend WithEvents txtHfKhz19 As TextBox
    Friend WithEvents txtHfMhz19 As TextBox
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents cboHf18 As ComboBox
    Friend WithEvents txtHfHz18 As TextBox
    Friend WithEvents txtHfKhz18 As TextBox
    Friend WithEvents txtHfMhz18 As TextBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents cboHf17 As ComboBox
    Friend WithEvents txtHfHz17 As TextBox
    Friend WithEvents txtHfKhz17 As TextBox
    Friend WithEvents txtHfMhz17 As TextBox
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents cboHf16 As ComboBox
    Friend WithEvents txtHfHz16 As TextBox
    Friend WithEvents txtHfKhz16 As TextBox
    Friend WithEvents txtHfMhz16 As TextBox
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label

    Friend WithEvents cboVhf09 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz09 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents cboVhf08 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz08 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents cboVhf07 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz07 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents cboVhf06 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz06 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents cboVhf05 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz05 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents cboVhf04 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz04 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents cboVhf03 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz03 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents cboVhf02 As System.Windows.Forms.ComboBox
    Friend WithEvents txtVhfHz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz02 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents cboVhf01 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVhfMode As System.Windows.Forms.Label
    Friend WithEvents txtVhfHz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfKhz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtVhfMhz01 As System.Windows.Forms.TextBox
    Friend WithEvents lblVhfHz As System.Windows.Forms.Label
    Friend WithEvents lblVhfKhz As System.Windows.Forms.Label
    Friend WithEvents lblVhfMhz As System.Windows.Forms.Label
    Friend WithEvents lblVhfPt As System.Windows.Forms.Label
    Friend WithEvents lblVhf09 As System.Windows.Forms.Label
    Friend WithEvents lblVhf08 As System.Windows.Forms.Label
    Friend WithEvents lblVhf07 As System.Windows.Forms.Label
    Friend WithEvents lblVhf06 As System.Windows.Forms.Label
    Friend WithEvents lblVhf05 As System.Windows.Forms.Label
    Friend WithEvents lblVhf04 As System.Windows.Forms.Label
    Friend WithEvents lblVhf03 As System.Windows.Forms.Label
    Friend WithEvents lblVhf02 As System.Windows.Forms.Label
    Friend WithEvents lblVhf01 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents cboUhf09 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz09 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents cboUhf08 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz08 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label

    Friend WithEvents cboUhf07 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz07 As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents cboUhf06 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz06 As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents cboUhf05 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz05 As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents cboUhf04 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz04 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents cboUhf03 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz03 As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents cboUhf02 As System.Windows.Forms.ComboBox
    Friend WithEvents txtUhfHz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz02 As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents cboUhf01 As System.Windows.Forms.ComboBox
    Friend WithEvents lblUhfMode As System.Windows.Forms.Label
    Friend WithEvents txtUhfHz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfKhz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtUhfMhz01 As System.Windows.Forms.TextBox
    Friend WithEvents lblUhfHz As System.Windows.Forms.Label
    Friend WithEvents lblUhfKhz As System.Windows.Forms.Label
    Friend WithEvents lblUhfMhz As System.Windows.Forms.Label
    Friend WithEvents lblUhfPt As System.Windows.Forms.Label
    Friend WithEvents lblUhf09 As System.Windows.Forms.Label
    Friend WithEvents lblUhf08 As System.Windows.Forms.Label
    Friend WithEvents lblUhf07 As System.Windows.Forms.Label
    Friend WithEvents lblUhf06 As System.Windows.Forms.Label
    Friend WithEvents lblUhf05 As System.Windows.Forms.Label
    Friend WithEvents lblUhf04 As System.Windows.Forms.Label
    Friend WithEvents lblUhf03 As System.Windows.Forms.Label
    Friend WithEvents lblUhf02 As System.Windows.Forms.Label
    Friend WithEvents lblUhf01 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents cboGhz09 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz09 As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents cboGhz08 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz08 As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents cboGhz07 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz07 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents cboGhz06 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz06 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label

    Friend WithEvents cboGhz05 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz05 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents cboGhz04 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz04 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents cboGhz03 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz03 As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents cboGhz02 As System.Windows.Forms.ComboBox
    Friend WithEvents txtGhzHz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz02 As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents cboGhz01 As System.Windows.Forms.ComboBox
    Friend WithEvents lblGhzMode As System.Windows.Forms.Label
    Friend WithEvents txtGhzHz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzKhz01 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzMhz01 As System.Windows.Forms.TextBox
    Friend WithEvents lblGhzHz As System.Windows.Forms.Label
    Friend WithEvents lblGhzKhz As System.Windows.Forms.Label
    Friend WithEvents lblGhzMhz As System.Windows.Forms.Label
    Friend WithEvents lblGhzPt As System.Windows.Forms.Label
    Friend WithEvents lblGhz09 As System.Windows.Forms.Label
    Friend WithEvents lblGhz08 As System.Windows.Forms.Label
    Friend WithEvents lblGhz07 As System.Windows.Forms.Label
    Friend WithEvents lblGhz06 As System.Windows.Forms.Label
    Friend WithEvents lblGhz05 As System.Windows.Forms.Label
    Friend WithEvents lblGhz04 As System.Windows.Forms.Label
    Friend WithEvents lblGhz03 As System.Windows.Forms.Label
    Friend WithEvents lblGhz02 As System.Windows.Forms.Label
    Friend WithEvents lblGhz01 As System.Windows.Forms.Label
    Friend WithEvents txtGhzGhz09 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz08 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz07 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz06 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz05 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz04 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz03 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz02 As System.Windows.Forms.TextBox
    Friend WithEvents txtGhzGhz01 As System.Windows.Forms.TextBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents lblGhzGhz As System.Windows.Forms.Label
    Friend WithEvents btnReadVhf As System.Windows.Forms.Button
    Friend WithEvents btnReadUhf As System.Windows.Forms.Button
    Friend WithEvents btnReadGhz As System.Windows.Forms.Button
    Friend WithEvents btnWriteHf As System.Windows.Forms.Button
    Friend WithEvents btnWriteVhf As System.Windows.Forms.Button
    Friend WithEvents btnWriteUhf As System.Windows.Forms.Button
    Friend WithEvents btnWriteGhz As System.Windows.Forms.Button
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents lblGhzHelp As System.Windows.Forms.Label
    Friend WithEvents staStripStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents staplblConnStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stalblConnState As System.Windows.Forms.ToolStripStatusLabel

    Friend WithEvents mnuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents staStripHf As System.Windows.Forms.StatusStrip
    Friend WithEvents stslblHf As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staStripVhf As System.Windows.Forms.StatusStrip
    Friend WithEvents stalblVhf As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staStripUhf As System.Windows.Forms.StatusStrip
    Friend WithEvents stalblUhf As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staStripGhz As System.Windows.Forms.StatusStrip
    Friend WithEvents stalblGhz As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mnuReadWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReadWriteReadAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReadWriteWriteAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnClearVhfForm As System.Windows.Forms.Button
    Friend WithEvents btnClearHfForm As System.Windows.Forms.Button
    Friend WithEvents btnClearUhfForm As System.Windows.Forms.Button
    Friend WithEvents btnClearGhzForm As System.Windows.Forms.Button
    Friend WithEvents lblHF As Label
    Friend WithEvents lblVhf As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents mnuFileRestoreDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReadWriteSelectTiming As ToolStripMenuItem
    Friend WithEvents mnuReadWriteTimingOneHundred As ToolStripMenuItem
    Friend WithEvents mnuReadWriteTimingOneFifty As ToolStripMenuItem
    Friend WithEvents mnuReadWriteTimingTwoHundred As ToolStripMenuItem
    Friend WithEvents mnuReadWriteTimingTwoFifty As ToolStripMenuItem
    Friend WithEvents mnuReadWriteTimingThreeHundred As ToolStripMenuItem
    Friend WithEvents hlpHelp As HelpProvider
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents mnuHelpOpenWebPage As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
End Class
