Partial Class frmMain
    Inherits System.Windows.Forms.Form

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
