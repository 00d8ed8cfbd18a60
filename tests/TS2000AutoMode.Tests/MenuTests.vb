''' <summary>
''' Tests the Read/Write menu against the radio on COM1: Read All must fill each band's page from
''' values stored in the radio first, Write All must store the values typed into each page, and each
''' timing item must end up the only one ticked and saved.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub ReadAllFillsEveryPageFromTheRadio()
        Ui.Run(Sub()
                   ' Keyed by band, so each page can be checked against its own lines after all of
                   ' them go out in one Store call.
                   Dim lines = Bands.Names.ToDictionary(Function(band) band, Function(band) Bands.NewLines(band))
                   Radio.Store(lines.Values.SelectMany(Function(band) band).ToArray())
                   Dim titles = Ui.Answer(DialogResult.OK)
                   Main.mnuReadWriteReadAll.PerformClick()
                   Assert.Equal({"Read All Band Auto Mode Data..."}, titles)
                   For Each band In Bands.Names
                       Assert.Equal(Bands.RowsFor(band, lines(band)), Bands.Rows(band))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteAllStoresEveryPageInTheRadio()
        Ui.Run(Sub()
                   Dim lines = Bands.Names.ToDictionary(Function(band) band, Function(band) Bands.NewLines(band))
                   For Each band In Bands.Names
                       Bands.Type(band, lines(band))
                   Next
                   Dim titles = Ui.Answer(DialogResult.OK)
                   Main.mnuReadWriteWriteAll.PerformClick()
                   Assert.Equal({"Write All Band Auto Mode Data..."}, titles)
                   For Each band In Bands.Names
                       Assert.Equal(lines(band), Radio.Held(band))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectTimingTicksTheChoiceAndSavesIt()
        Ui.Run(Sub()
                   Dim items = Main.mnuReadWriteSelectTiming.DropDownItems.Cast(Of ToolStripMenuItem)().ToArray()
                   ' Two different items in turn, so the second click must also clear the tick on
                   ' the first.
                   For Each chosen In {items(4), items(2)}
                       chosen.PerformClick()
                       Assert.Equal({chosen}, items.Where(Function(item) item.Checked))
                       ' Reload rereads the stored settings, so the check passes only if the
                       ' choice was saved and not just set in memory.
                       TS_2000_AutoMode.My.Settings.Reload()
                       Assert.Equal(chosen.Text.Split(" "c)(0), TS_2000_AutoMode.My.Settings.ParseTiming.ToString())
                   Next
               End Sub)
    End Sub

End Class
