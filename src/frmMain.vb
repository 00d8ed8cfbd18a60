' Designer-generated part of the main form, adding instance fields for port, speed, connection
' flag and text lines, plus the designer's component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------
    '  Variables
    '-----------------------------------------------------------------------------
    Private lstrComPort As String
    Private lintBaud As Integer
    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Private lblnConnState As Boolean
    ''' <summary>
    ''' Like the other String fields, starts as Nothing rather than an empty string.
    ''' </summary>
    Private lstrResponse As String
    Private lstrCmd As String
    Private lstrSaveLine As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
