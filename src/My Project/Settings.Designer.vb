Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user's settings: the last COM port and baud rate chosen, and the read timing in ms.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    addedHandler = True
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ComPort() As String
            Get
                Return CType(Me("ComPort"), String)
            End Get
            Set(value As String)
                Me("ComPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BaudRate() As String
            Get
                Return CType(Me("BaudRate"), String)
            End Get
            Set(value As String)
                Me("BaudRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("200")>
        Public Property ParseTiming() As Integer
            Get
                Return CType(Me("ParseTiming"), Integer)
            End Get
            Set(value As Integer)
                Me("ParseTiming") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.TS_2000_AutoMode.My.MySettings
            Get
                Return Global.TS_2000_AutoMode.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
