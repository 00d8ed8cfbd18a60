''' <summary>
''' Drives the connection controls on Main: connecting, choosing port and baud rate, reporting a
''' port with nothing behind it, and switching auto mode. The asserts check the status label, the
''' auto-mode buttons, the serial port, the saved settings and the radio's reply to AM;. Where
''' dialogs appear, Ui.Answer is called before the click, and the titles it returns are compared
''' afterwards with the dialogs that click showed.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub CheckConnectionFollowsTheRadiosAutoMode()
        Ui.Run(Sub()
                   ' Setting AM1 and then AM0 makes both buttons flip each way, and the final AM;
                   ' query checks that connecting left the radio's mode as it was.
                   For Each state In {"1", "0"}
                       Radio.Ask("AM" & state & ";")
                       Ui.Click("btnConnect")
                       Assert.Equal("Kenwood TS-2000 Connection Established", Main.stalblConnState.Text)
                       Assert.Equal(state = "1", Main.rdoAmOn.Checked)
                       Assert.Equal(state = "0", Main.rdoAmOff.Checked)
                       Assert.Equal("AM" & state & ";", Radio.Ask("AM;"))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckConnectionWithoutAComPortOnlyComplains()
        Ui.Run(Sub()
                   ' An empty box and the "Select Port" text must both be refused; the label is
                   ' preset to "unchanged" to show the click stopped before touching it.
                   For Each port In {"", "Select Port"}
                       Dim titles = Ui.Answer(DialogResult.OK)
                       Main.cboComPort.Text = port
                       Main.stalblConnState.Text = "unchanged"
                       Ui.Click("btnConnect")
                       Assert.Equal("unchanged", Main.stalblConnState.Text)
                       Assert.Equal({"COM Port Error..."}, titles)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingBaudRateAndComPortSetsThePortAndTheSettings()
        Ui.Run(Sub()
                   Main.cboBaud.SelectedItem = "19200"
                   Assert.Equal(19200, Main.sPort.BaudRate)
                   Assert.Equal("19200", TS_2000_AutoMode.My.Settings.BaudRate)
                   Main.cboComPort.Items.AddRange({"COM24", "COM25", "COM1"})
                   For Each port In {"COM24", "COM25"}
                       Main.cboComPort.SelectedItem = port
                       Assert.Equal(port, Main.sPort.PortName)
                       ' Reload rereads the stored settings, so this checks that the port was
                       ' saved, not just held in memory.
                       TS_2000_AutoMode.My.Settings.Reload()
                       Assert.Equal(port, TS_2000_AutoMode.My.Settings.ComPort)
                   Next
                   ' Leaves the choices at COM1, the port the other tests here reach the radio
                   ' through, and 9600.
                   Main.cboComPort.SelectedItem = "COM1"
                   Main.cboBaud.SelectedItem = "9600"
               End Sub)
    End Sub

    <Fact>
    Public Sub AMissingPortIsReportedAndAWriteRetriesOnYes()
        Ui.Run(Sub()
                   Main.cboComPort.Items.AddRange({"COM25", "COM1"})
                   ' Nothing answers on COM25 here, as the "Connection Failed!" assertion shows,
                   ' so the following clicks each raise a "COM Error".
                   Main.cboComPort.SelectedItem = "COM25"
                   Ui.Click("btnConnect")
                   Assert.Equal("Connection Failed!", Main.stalblConnState.Text)
                   Dim titles = Ui.Answer(DialogResult.OK, DialogResult.OK)
                   Main.rdoAmOn.PerformClick()
                   Main.rdoAmOff.PerformClick()
                   Assert.Equal({"COM Error", "COM Error"}, titles)
                   Dim lines = Bands.NewLines("Vhf")
                   Bands.Type("Vhf", lines)
                   ' Here the dialog is answered with an action that switches the port to COM1
                   ' while it is open; the write then reaches the radio, which must end up holding
                   ' the typed lines.
                   titles = Ui.Answer(New Action(Sub() Main.cboComPort.SelectedItem = "COM1"))
                   Ui.Click("btnWriteVhf")
                   Assert.Equal({"Please check radio settings..."}, titles)
                   Assert.Equal(lines, Radio.Held("Vhf"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoModeButtonsSwitchTheRadio()
        Ui.Run(Sub()
                   ' RadioButton.PerformClick does nothing unless the button can be selected, so
                   ' the tab holding these buttons is shown first.
                   Main.tabControlAutoMode.SelectTab(Main.TabPage1)
                   Main.rdoAmOn.PerformClick()
                   Assert.Equal("AM1;", Radio.Ask("AM;"))
                   Main.rdoAmOff.PerformClick()
                   Assert.Equal("AM0;", Radio.Ask("AM;"))
               End Sub)
    End Sub

End Class
