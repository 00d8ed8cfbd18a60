''' <summary>
''' Checks what the main form sets up on load: the sample setup file in the Setups folder, the baud
''' list, the eight modes in every band's mode boxes, and one timing item ticked to match the saved
''' setting.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadMakesSetupsFillsTheListsAndTicksTheSavedTiming()
        Ui.Run(Sub()
                   Assert.True(IO.File.Exists(IO.Path.Combine(TS_2000_AutoMode.gstrAppPath, "Setups", "SampleModes.tsa")))
                   Assert.Equal({"4800", "9600", "19200", "38400", "57600"}, Main.cboBaud.Items.Cast(Of String)())
                   Dim modeBoxes = From band In {"Hf", "Vhf", "Uhf", "Ghz"}, n In Enumerable.Range(1, If(band = "Hf", 29, 9))
                                   Select CType(Main.Controls.Find("cbo" & band & n.ToString("00"), True).Single(), ComboBox)
                   ' 29 HF boxes plus 9 each for VHF, UHF and GHz make 56.
                   Assert.Equal(56, modeBoxes.Count())
                   For Each box In modeBoxes
                       Assert.Equal({"LSB", "USB", "CW", "FM", "AM", "FSK", "CW-R", "FSK-R"}, box.Items.Cast(Of String)())
                   Next
                   Dim ticked = Main.mnuReadWriteSelectTiming.DropDownItems.Cast(Of ToolStripMenuItem)().Single(Function(item) item.Checked)
                   Assert.Equal(TS_2000_AutoMode.My.Settings.ParseTiming.ToString(), ticked.Text.Split(" "c)(0))
               End Sub)
    End Sub

End Class
