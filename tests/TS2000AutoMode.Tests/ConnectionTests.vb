Public Class ConnectionTests

    <Fact>
    Public Sub CheckConnectionFollowsTheRadiosAutoMode()
        Ui.Run(Sub()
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
                   Main.cboComPort.Items.AddRange({"COM24", "COM1"})
                   Main.cboComPort.SelectedItem = "COM24"
                   Assert.Equal("COM24", Main.sPort.PortName)
                   TS_2000_AutoMode.My.Settings.Reload()
                   Assert.Equal("COM24", TS_2000_AutoMode.My.Settings.ComPort)
                   Main.cboComPort.SelectedItem = "COM1"
                   Main.cboBaud.SelectedItem = "9600"
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoModeButtonsSwitchTheRadio()
        Ui.Run(Sub()
                   Main.tabControlAutoMode.SelectTab(Main.TabPage1)
                   Main.rdoAmOn.PerformClick()
                   Assert.Equal("AM1;", Radio.Ask("AM;"))
                   Main.rdoAmOff.PerformClick()
                   Assert.Equal("AM0;", Radio.Ask("AM;"))
               End Sub)
    End Sub

End Class
