Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Kenwood® TS-2000 Auto Mode Memory Manager v" & gstrAppRev

        'assign the Setups folder path...
        gstrSetupsPath = gstrAppPath & "\Setups"

        On Error Resume Next
        IO.Directory.CreateDirectory(gstrSetupsPath)
        On Error Resume Next
        IO.File.Copy(gstrAppPath & "\SampleModes.tsa", gstrAppPath & "\Setups\SampleModes.tsa", False)
        On Error GoTo 0

        'set up our COM port...
        cboComPort.Items.Clear()
        For Each portnames As String In My.Computer.Ports.SerialPortNames
            cboComPort.Items.Add(portnames) 'assign
            cboComPort.Sorted = True
        Next

        cboBaud.Items.Clear()
        cboBaud.Items.Add("4800")
        cboBaud.Items.Add("9600")
        cboBaud.Items.Add("19200")
        cboBaud.Items.Add("38400")
        cboBaud.Items.Add("57600")

        sPort.PortName = "COM1"
        sPort.BaudRate = 9600
        sPort.DataBits = 8
        sPort.Parity = IO.Ports.Parity.None
        sPort.StopBits = IO.Ports.StopBits.One
        sPort.RtsEnable = True
        sPort.DtrEnable = False
        lblnConnState = False

        'set the last used COM port
        cboComPort.Text = My.Settings.ComPort
        If cboComPort.Text = "" Then
            cboComPort.Text = "Select Port"
        End If

        'show the last used Baud rate
        cboBaud.Text = My.Settings.BaudRate
        If cboBaud.Text = "" Then
            cboBaud.Text = "Select Baud"
        End If

        'get the parse timing...
        gintParseTiming = My.Settings.ParseTiming

        'show the parse timing based on the last setting...
        If gintParseTiming = 100 Then
            mnuReadWriteTimingOneHundred.Checked = True
            mnuReadWriteTimingOneFifty.Checked = False
            mnuReadWriteTimingTwoHundred.Checked = False
            mnuReadWriteTimingTwoFifty.Checked = False
            mnuReadWriteTimingThreeHundred.Checked = False
        ElseIf gintParseTiming = 150 Then
            mnuReadWriteTimingOneHundred.Checked = False
            mnuReadWriteTimingOneFifty.Checked = True
            mnuReadWriteTimingTwoHundred.Checked = False
            mnuReadWriteTimingTwoFifty.Checked = False
            mnuReadWriteTimingThreeHundred.Checked = False
        ElseIf gintParseTiming = 200 Then
            mnuReadWriteTimingOneHundred.Checked = False
            mnuReadWriteTimingOneFifty.Checked = False
            mnuReadWriteTimingTwoHundred.Checked = True
            mnuReadWriteTimingTwoFifty.Checked = False
            mnuReadWriteTimingThreeHundred.Checked = False
        ElseIf gintParseTiming = 250 Then
            mnuReadWriteTimingOneHundred.Checked = False
            mnuReadWriteTimingOneFifty.Checked = False
            mnuReadWriteTimingTwoHundred.Checked = False
            mnuReadWriteTimingTwoFifty.Checked = True
            mnuReadWriteTimingThreeHundred.Checked = False
        ElseIf gintParseTiming = 300 Then
            mnuReadWriteTimingOneHundred.Checked = False
            mnuReadWriteTimingOneFifty.Checked = False
            mnuReadWriteTimingTwoHundred.Checked = False
            mnuReadWriteTimingTwoFifty.Checked = False
            mnuReadWriteTimingThreeHundred.Checked = True
        Else
            gintParseTiming = 200 'default
            mnuReadWriteTimingOneHundred.Checked = False
            mnuReadWriteTimingOneFifty.Checked = False
            mnuReadWriteTimingTwoHundred.Checked = True
            mnuReadWriteTimingTwoFifty.Checked = False
            mnuReadWriteTimingThreeHundred.Checked = False
        End If

        'load up the combo boxes for the Auto Mode tabs...
        LoadModeComboBoxes()

        'updated the help file location
        hlpHelp.HelpNamespace = gstrAppPath & "\AutoMode.chm"

    End Sub

    Private Sub cboComPort_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboComPort.SelectedValueChanged
        If sPort.IsOpen = True Then
            sPort.Close()
            lblnConnState = False
        End If

        If cboComPort.Text = "COM1" Then
            lstrComPort = "COM1"
            My.Settings.ComPort = "COM1"
        ElseIf cboComPort.Text = "COM2" Then
            lstrComPort = "COM2"
            My.Settings.ComPort = "COM2"
        ElseIf cboComPort.Text = "COM3" Then
            lstrComPort = "COM3"
            My.Settings.ComPort = "COM3"
        ElseIf cboComPort.Text = "COM4" Then
            lstrComPort = "COM4"
            My.Settings.ComPort = "COM4"
        ElseIf cboComPort.Text = "COM5" Then
            lstrComPort = "COM5"
            My.Settings.ComPort = "COM5"
        ElseIf cboComPort.Text = "COM6" Then
            lstrComPort = "COM6"
            My.Settings.ComPort = "COM6"
        ElseIf cboComPort.Text = "COM7" Then
            lstrComPort = "COM7"
            My.Settings.ComPort = "COM7"
        ElseIf cboComPort.Text = "COM8" Then
            lstrComPort = "COM8"
            My.Settings.ComPort = "COM8"
        ElseIf cboComPort.Text = "COM9" Then
            lstrComPort = "COM9"
            My.Settings.ComPort = "COM9"
        ElseIf cboComPort.Text = "COM10" Then
            lstrComPort = "COM10"
            My.Settings.ComPort = "COM10"
        ElseIf cboComPort.Text = "COM11" Then
            lstrComPort = "COM11"
            My.Settings.ComPort = "COM11"
        ElseIf cboComPort.Text = "COM12" Then
            lstrComPort = "COM12"
            My.Settings.ComPort = "COM12"
        ElseIf cboComPort.Text = "COM13" Then
            lstrComPort = "COM13"
            My.Settings.ComPort = "COM13"
        ElseIf cboComPort.Text = "COM14" Then
            lstrComPort = "COM14"
            My.Settings.ComPort = "COM14"
        ElseIf cboComPort.Text = "COM15" Then
            lstrComPort = "COM15"
            My.Settings.ComPort = "COM15"
        ElseIf cboComPort.Text = "COM16" Then
            lstrComPort = "COM16"
            My.Settings.ComPort = "COM16"
        ElseIf cboComPort.Text = "COM17" Then
            lstrComPort = "COM17"
            My.Settings.ComPort = "COM17"
        ElseIf cboComPort.Text = "COM18" Then
            lstrComPort = "COM18"
            My.Settings.ComPort = "COM18"
        ElseIf cboComPort.Text = "COM19" Then
            lstrComPort = "COM19"
            My.Settings.ComPort = "COM19"
        ElseIf cboComPort.Text = "COM20" Then
            lstrComPort = "COM20"
            My.Settings.ComPort = "COM20"
        ElseIf cboComPort.Text = "COM21" Then
            lstrComPort = "COM21"
            My.Settings.ComPort = "COM21"
        ElseIf cboComPort.Text = "COM22" Then
            lstrComPort = "COM22"
            My.Settings.ComPort = "COM22"
        ElseIf cboComPort.Text = "COM23" Then
            lstrComPort = "COM23"
            My.Settings.ComPort = "COM23"
        ElseIf cboComPort.Text = "COM24" Then
            lstrComPort = "COM24"
            My.Settings.ComPort = "COM24"
        Else
            lstrComPort = cboComPort.Text
            My.Settings.ComPort = cboComPort.Text
        End If

        sPort.PortName = lstrComPort
        stalblConnState.Text = "Disconnected"
        stalblConnState.ForeColor = Color.Red
        My.Settings.Save()

    End Sub

    Private Sub cboBaud_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboBaud.SelectedValueChanged
        If sPort.IsOpen = True Then
            sPort.Close()
            lblnConnState = False
        End If

        If cboBaud.Text = "4800" Then
            lintBaud = 4800
            My.Settings.BaudRate = "4800"
        ElseIf cboBaud.Text = "9600" Then
            lintBaud = 9600
            My.Settings.BaudRate = "9600"
        ElseIf cboBaud.Text = "19200" Then
            lintBaud = 19200
            My.Settings.BaudRate = "19200"
        ElseIf cboBaud.Text = "38400" Then
            lintBaud = 38400
            My.Settings.BaudRate = "38400"
        ElseIf cboBaud.Text = "57600" Then
            lintBaud = 57600
            My.Settings.BaudRate = "57600"
        End If

        sPort.BaudRate = lintBaud
        stalblConnState.Text = "Disconnected"
        stalblConnState.ForeColor = Color.Red

    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        If cboComPort.Text = "Select Port" Then
            MessageBox.Show("You must select a COM port!", "COM Port Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf cboComPort.Text = "" Then
            MessageBox.Show("You must select a COM port!", "COM Port Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf cboBaud.Text = "Select Baud" Then
            MessageBox.Show("You must select a Baud rate!", "Baud Rate Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf cboBaud.Text = "" Then
            MessageBox.Show("You must select a Baud rate!", "Baud Rate Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            stalblConnState.Text = "Checking Connection..."
            Me.Refresh()
            If sPort.IsOpen = False Then
                Try
                    sPort.Open()
                    sPort.WriteLine("ID;") '"Request the TS-2000 ID of the rig
                    System.Threading.Thread.Sleep(250) 'give the rig time to respond
                    lstrResponse = sPort.ReadExisting() 'check the serial line for items in the buffer
                Catch ex As Exception
                    lstrResponse = "" 'the port could not be opened (missing or in use): no answer
                End Try
                If lstrResponse = "ID019;" Then 'if these bytes, then this is a Kenwood TS-2000 rig
                    lblnConnState = True
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\DRAVIVEX\T2K_AutoMode\COM", "ComPort", cboComPort.Text)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\DRAVIVEX\T2K_AutoMode\COM", "BaudRate", cboBaud.Text)
                    stalblConnState.Text = "Kenwood TS-2000 Connection Established"
                    stalblConnState.ForeColor = Color.DarkGreen
                    Me.Refresh()
                    sPort.WriteLine("AM;") '"Request the TS-2000 Auto Mode state of the rig
                    System.Threading.Thread.Sleep(250) 'give the rig time to respond
                    lstrResponse = sPort.ReadExisting() 'check the serial line for items in the buffer
                    If lstrResponse = "AM0;" Then 'Auto Mode OFF
                        'cause a toggle to get the Auto Mode radio button to match the rig's mode...
                        sPort.WriteLine("AM1;") 'turn on auto mode
                        System.Threading.Thread.Sleep(250) 'give the rig time to respond
                        sPort.WriteLine("AM0;") 'turn off auto mode
                        rdoAmOn.Checked = False
                        rdoAmOff.Checked = True
                    ElseIf lstrResponse = "AM1;" Then
                        'cause a toggle to get the Auto Mode radio button to match the rig's mode...
                        sPort.WriteLine("AM0;") 'turn off auto mode
                        System.Threading.Thread.Sleep(250) 'give the rig time to respond
                        sPort.WriteLine("AM1;") 'turn on auto mode
                        rdoAmOn.Checked = True
                        rdoAmOff.Checked = False
                    Else
                        rdoAmOn.Checked = False
                        rdoAmOff.Checked = False
                    End If
                ElseIf lstrResponse = "?;" Then
                    stalblConnState.Text = "Connection Failed!"
                    stalblConnState.ForeColor = Color.Red
                    Retry()
                Else 'if MAIN VFO is set to sub mode, the ID; command fails to parse...need to change main VFO to main mode for ID; command to work.
                    stalblConnState.Text = "Connection Failed!"
                    stalblConnState.ForeColor = Color.Red
                    tabControlAutoMode.SelectTab(TabPage1)
                End If
            End If

            If sPort.IsOpen = True Then sPort.Close() : lblnConnState = False

        End If

    End Sub

    Private Sub rdoAmOff_Click(sender As Object, e As EventArgs) Handles rdoAmOff.Click
        lstrCmd = "AM0;"

        If sPort.IsOpen = False Then
            Try
                sPort.Open() 'open the port
                lblnConnState = True
                sPort.Write(lstrCmd) 'write the command...
                sPort.Close() 'close the port
            Catch ex As Exception
                MessageBox.Show("Error sending Auto Mode OFF command", "COM Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf lblnConnState = False Then
            MessageBox.Show("Error sending Auto Mode OFF command", "COM Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub rdoAmOn_Click(sender As Object, e As EventArgs) Handles rdoAmOn.Click
        lstrCmd = "AM1;"

        If sPort.IsOpen = False Then
            Try
                sPort.Open() 'open the port
                sPort.Write(lstrCmd) 'write the command...
                sPort.Close() 'close the port
            Catch ex As Exception
                MessageBox.Show("Error sending Auto Mode ON command", "COM Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf lblnConnState = False Then
            MessageBox.Show("Error sending Auto Mode ON command", "COM Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub Retry()
        'purpose of this sub:
        '1) to check the serial line for a current slient connection to the TS-2000
        '----this is needed for failure or timeout when checking the current connection...
        stalblConnState.Text = ""
        sPort.WriteLine("ID;") '"Request the TS-2000 ID of the rig
        System.Threading.Thread.Sleep(250) 'give the rig time to respond
        lstrResponse = sPort.ReadExisting() 'check the serial line for items in the buffer
        If lstrResponse = "ID019;" Then 'if these bytes, then this is a Kenwood TS-2000 rig
            stalblConnState.Text = "Kenwood TS-2000 Connection Established"
            stalblConnState.ForeColor = Color.DarkGreen
            lblnConnState = True
            Me.Refresh()
            sPort.WriteLine("DC00;")
            System.Threading.Thread.Sleep(250) 'give the rig time to respond
            sPort.WriteLine("AM;") '"Request the TS-2000 Auto Mode state of the rig
            System.Threading.Thread.Sleep(250) 'give the rig time to respond
            lstrResponse = sPort.ReadExisting() 'check the serial line for items in the buffer
            If lstrResponse = "AM0;" Then 'Auto Mode OFF 
                'cause a toggle to get the Auto Mode radio button to match the rig's mode...
                sPort.WriteLine("AM1;") 'turn on auto mode
                System.Threading.Thread.Sleep(250) 'give the rig time to respond
                sPort.WriteLine("AM0;") 'turn off auto mode (match the rig) 
                rdoAmOn.Checked = False
                rdoAmOff.Checked = True
            ElseIf lstrResponse = "AM1;" Then
                'cause a toggle to get the Auto Mode radio button to match the rig's mode...
                sPort.WriteLine("AM0;") 'turn off auto mode
                System.Threading.Thread.Sleep(250) 'give the rig time to respond
                sPort.WriteLine("AM1;") 'turn on auto mode
                rdoAmOn.Checked = True
                rdoAmOff.Checked = False
            Else
                rdoAmOn.Checked = False
                rdoAmOff.Checked = False
            End If
        ElseIf lstrResponse = "?;" Then
            stalblConnState.Text = "Connection Failed..."
            stalblConnState.ForeColor = Color.Red
            tabControlAutoMode.SelectTab(TabPage1)
        End If

        If sPort.IsOpen = True Then sPort.Close() : lblnConnState = False

    End Sub

    Private Sub mnuFileExit_Click(sender As Object, e As EventArgs) Handles mnuFileExit.Click
        If sPort.IsOpen = True Then sPort.Close()
        Me.Dispose() 'quit the program
    End Sub

End Class
