Public NotInheritable Class frmAbout

    ''' <summary>
    ''' Shows the title, version and copyright from the application's assembly information, as the
    ''' splash screen does.
    ''' </summary>
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = "Version: " & My.Application.Info.Version.ToString()
        Copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
