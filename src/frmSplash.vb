Partial Public NotInheritable Class frmSplash



    ''' <summary>
    ''' Runs on Load, so this title and version replace the designer text before the splash first
    ''' shows. Version reads as four parts, e.g. 1.2.0.0.
    ''' </summary>
    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        ApplicationTitle.Text = "Kenwood®" & vbCrLf & "Model TS-2000" & vbCrLf & "Auto Mode" & vbCrLf & "Memory Management" & vbCrLf & "Software"

        'Format product version.
        Version.Text = "Version: " & My.Application.Info.Version.Major & "." &
                                   My.Application.Info.Version.Minor & "." &
                                   My.Application.Info.Version.Build & "." &
                                   My.Application.Info.Version.Revision

        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
