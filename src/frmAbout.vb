Public NotInheritable Class frmAbout

    ''' <summary>
    ''' Shows the title, version and copyright from the application's assembly information, as the
    ''' splash screen does.
    ''' </summary>
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = System.String.Format("Version: " & My.Application.Info.Version.Major & "." &
                                   My.Application.Info.Version.Minor & "." &
                                   My.Application.Info.Version.Build & "." &
                                   My.Application.Info.Version.Revision)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
