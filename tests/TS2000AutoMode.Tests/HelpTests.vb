Imports System.IO

Public Class HelpTests

    <Fact>
    Public Sub HelpOpensTheCompiledHelpFileInTheViewer()
        Ui.Run(Sub()
                   ' The viewer that Help.ShowHelp runs under Mono: a script that keeps the file it is given.
                   Dim viewer = Path.GetTempFileName()
                   Dim shown = viewer & ".chm"
                   ' The script copies the file it is passed as $1 to the path in shown, so the
                   ' test can read what Help opened.
                   File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "cp ""$1"" """ & shown & """" & vbLf)
                   Process.Start("chmod", "+x " & viewer).WaitForExit()
                   Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
                   Main.mnuHelpHelp.PerformClick()
                   ' The viewer runs as its own process, so the test polls for its copy up to 50
                   ' times at 100 ms, about five seconds.
                   For wait = 1 To 50
                       If File.Exists(shown) Then Exit For
                       Threading.Thread.Sleep(100)
                   Next
                   Dim header = File.ReadAllBytes(shown).Take(4).ToArray()
                   File.Delete(viewer) : File.Delete(shown)
                   ' A compiled HTML Help file starts with the bytes ITSF; both files are deleted
                   ' before this check, so a failing assert leaves neither behind.
                   Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(header))
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Ui.Run(Sub()
                   Main.mnuHelpAbout.PerformClick()
                   Dim about = TS_2000_AutoMode.My.MyProject.Forms.frmAbout
                   Assert.True(about.Visible)
                   Assert.Equal("Version: " & TS_2000_AutoMode.My.Application.Info.Version.ToString(), about.Version.Text)
                   about.btnOK.PerformClick()
                   Assert.True(about.IsDisposed)
               End Sub)
    End Sub

End Class
