''' <summary>
''' Holds process-wide state shared across modules: parse routines write the raw reply, sliced
''' frequency fields and decoded mode here, and populate routines copy them onto the form, so each
''' row reflects whichever parse ran last.
''' </summary>
Module modGlobal
    Public gstrResponse As String
    Public gstrStripFreqAndMode As String
    Public gstrStripMode As String
    Public gstrStripGhz As String
    Public gstrStripMhz As String
    Public gstrStripKhz As String
    Public gstrStripHz As String

    Public gstrMode As String
    Public gstrAsCmd As String

    Public gstrNewMode As String
    Public gstrNewModeDigit As String
    Public gstrNewGhz As String
    Public gstrNewMhz As String
    Public gstrNewKhz As String
    Public gstrNewHz As String
    Public gstrNewFreqAndMode As String

    Public gstrLoadLine As String
    Public gstrSaveFile As String
    Public gstrLoadFile As String

    Public gblnConnected As Boolean

    ''' <summary>
    ''' Milliseconds that ParseHfPoints waits between writing the command and reading the reply.
    ''' </summary>
    Public gintParseTiming As Integer

    Public gstrSetupsPath As String

    'Application Info
    Public gstrAppRev As String = "2.1"
    Public gstrAppVer As String = My.Application.Info.Version.ToString
    Public gstrAppPath As String = My.Application.Info.DirectoryPath
End Module
