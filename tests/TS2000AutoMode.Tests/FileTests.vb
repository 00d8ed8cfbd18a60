Imports System.IO

''' <summary>
''' Concatenates Bands.NewLines for every band in Bands.Names order, the same order that RadioHolds
''' and AssertPagesShow use, so whole arrays compare line for line.
''' </summary>
Public Class FileTests

    Private Shared Function NewSetup() As String()
        Return Bands.Names.SelectMany(Function(band) Bands.NewLines(band)).ToArray()
    End Function

    Private Shared Sub AssertPagesShow(lines As String())
        ' The third character of each line is read as a digit that indexes Bands.Names, so a line
        ' with "1" there is checked against Bands.Names(1); the lines must come in the same order
        ' as the pages' rows.
        Assert.Equal(lines.Select(Function(line) String.Join(" ", Bands.Shown(Bands.Names(CInt(line.Substring(2, 1))), line))),
                     Bands.Names.SelectMany(Function(band) Bands.Rows(band)).Select(Function(row) String.Join(" ", row)))
    End Sub

    Private Shared Function RadioHolds() As String()
        Return Bands.Names.SelectMany(Function(band) Radio.Held(band)).ToArray()
    End Function

    <Fact>
    Public Sub SaveWritesWhatTheRadioHoldsToTheFile()
        Ui.Run(Sub()
                   Dim lines = NewSetup()
                   Radio.Store(lines)
                   Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".tsa")
                   ' The path answers the file dialog and OK closes the box that follows, and the
                   ' titles list records both dialogs in turn.
                   Dim titles = Ui.Answer(file, DialogResult.OK)
                   Main.mnuFileSave.PerformClick()
                   Assert.Equal({"Enter a name for your Auto Mode Setup file", "Settings Saved..."}, titles)
                   Assert.Equal(lines, IO.File.ReadAllLines(file))
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelledFileDialogsChangeNothing()
        Ui.Run(Sub()
                   ' Counted before the clicks, so a file written by a cancelled Save would show
                   ' up as a change.
                   Dim files = Directory.GetFiles(Path.GetTempPath(), "*.tsa").Length
                   For Each item In {Main.mnuFileSave, Main.mnuFileLoad}
                       Dim titles = Ui.Answer(Nothing, DialogResult.OK)
                       item.PerformClick()
                       ' Nothing cancels the file dialog, so a single title means no second box
                       ' followed; the next Answer call also drops this one's timer.
                       Assert.Equal(1, titles.Count)
                   Next
                   Assert.Equal(files, Directory.GetFiles(Path.GetTempPath(), "*.tsa").Length)
               End Sub)
    End Sub

    <Theory, InlineData(DialogResult.Yes), InlineData(DialogResult.No)>
    Public Sub LoadFillsThePagesAndWritesTheRadioOnYes(answer As DialogResult)
        Ui.Run(Sub()
                   Dim held = NewSetup()
                   Radio.Store(held)
                   Dim lines = NewSetup()
                   Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".tsa")
                   IO.File.WriteAllLines(file, lines)
                   Ui.Answer(file, answer, DialogResult.OK)
                   Main.mnuFileLoad.PerformClick()
                   AssertPagesShow(lines)
                   ' On No the radio must still hold the first setup, while the pages show the
                   ' file either way.
                   Assert.Equal(If(answer = DialogResult.Yes, lines, held), RadioHolds())
               End Sub)
    End Sub

    <Fact>
    Public Sub RestoreFactoryDefaultsFillsThePagesAndWritesTheRadio()
        Ui.Run(Sub()
                   ' The radio starts with a fresh setup, so the last check shows that the
                   ' defaults were written to it.
                   Radio.Store(NewSetup())
                   Dim defaults = IO.File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DefaultModes.kts"))
                   Dim titles = Ui.Answer(DialogResult.Yes, DialogResult.OK)
                   Main.mnuFileRestoreDefaults.PerformClick()
                   Assert.Equal({"Default Settings Loaded...", "Restore Success..."}, titles)
                   AssertPagesShow(defaults)
                   Assert.Equal(defaults, RadioHolds())
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Ui.Run(Sub()
                   ' Kept in a local because after disposal, reading Main goes through My.Forms,
                   ' which makes a new frmMain rather than returning the closed one.
                   Dim form = Main
                   form.mnuFileExit.PerformClick()
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub

End Class
