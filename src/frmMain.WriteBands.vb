Imports System.IO.Ports
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Toggle AM On"
    ''' <summary>
    ''' Turns the Auto Info Mode on or off by holding the AM string and re-writing it with the same value.
    ''' </summary>
    Private Sub ToggleAutoMode(sender As Object, e As EventArgs)
        ' Set before any check, so it stays True unless a branch below clears it.
        gblnConnected = True 'Assume we're connected

        ' All of this runs only when the port is closed on entry; if it is already open, nothing
        ' is sent or read and gblnConnected stays True.
        If Not sPort.IsOpen = True Then
            Try
                sPort.Open()
                ' Chr(59) is ";", so this sends the query "AM;". The radio is expected to answer
                ' "AM0;" or "AM1;".
                sPort.WriteLine("AM" & (Chr(59)))
                ' 25 ms is the only wait for the reply to "AM;". ReadExisting returns only what has
                ' arrived by then, which may be nothing.
                Thread.Sleep(25) 'Wait a few milliseconds
                ' The reply is compared exactly, so a slow, partial or joined reply (for example
                ' "AM0;AM0;") falls through to the unknown-response branch.
                lstrResponse = sPort.ReadExisting 'Capture the status response from the serial port
            Catch ex As Exception
                ' A port that cannot be opened (missing or in use) gives no answer, so it is
                ' handled as an unknown response.
                lstrResponse = ""
            End Try

            'If the response is "AM0;","AM1;" or "?;" then we're good. Anything else trow up an error.
            If lstrResponse = "AM" & Chr(48) & Chr(59) Then 'If AM0;
                ' Writes the opposite state and then the original one 100 ms later, so the radio
                ' ends in the same state it reported.
                sPort.WriteLine("AM" & Chr(49) & Chr(59)) 'It's OFF, so write AM1;
                Thread.Sleep(100) 'Wait a few milliseconds
                sPort.WriteLine("AM" & Chr(48) & Chr(59)) 'Turn it back off

                'Set the radio buttons for the HF tabpage
                rdoAmOn.Checked = False
                ' The buttons show the state as read, which the two writes above leave unchanged.
                rdoAmOff.Checked = True

            ElseIf lstrResponse = "AM" & Chr(49) & Chr(59) Then 'If AM1;
                sPort.WriteLine("AM" & Chr(48) & Chr(59)) 'It's ON, so write AM0;
                Thread.Sleep(100) 'Wait a few milliseconds
                sPort.WriteLine("AM" & Chr(49) & Chr(59)) 'Turn it back on

                'Set the radio buttons for the HF tabpage
                rdoAmOn.Checked = True
                ' Same as the AM0; case. The state read is the state left.
                rdoAmOff.Checked = False

            Else
                ' Clearing both buttons marks the state as unknown, since the reply matched
                ' neither value.
                rdoAmOn.Checked = False
                rdoAmOff.Checked = False

                'Check for some common error messages
                If lstrResponse = Chr(63) & (Chr(59)) Then              'Are we getting a "?;" response?
                    stalblConnState.Text = "Connection Failed!"         'Something went wrong so update the status bar..
                    stalblConnState.ForeColor = Color.Red
                    ' This branch does not clear gblnConnected, so the message box below appears
                    ' only if Retry clears it.
                    Retry()                                             'Run the Retry code...
                Else
                    stalblConnState.Text = "Connection Failed!"         'Unknown error
                    stalblConnState.ForeColor = Color.Red
                    ' Returns the user to the first tab after an unrecognised reply.
                    tabControlAutoMode.SelectTab(TabPage1)
                    ' Only this branch sets gblnConnected to False here.
                    gblnConnected = False
                End If
            End If

            'If we're not connected..
            If gblnConnected = False Then
                Select Case MessageBox.Show("I can't talk to the radio!" & vbNewLine &
                                        "Check the following:" & vbNewLine &
                                        "Is the radio turned on?" & vbNewLine &
                                        "Have you selected the correct COM port?" & vbNewLine &
                                        "Is the Baud Rate correct?" & vbNewLine & vbNewLine &
                                        "Do you want to try again?", "Please check radio settings...", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
                    ' Yes closes the port and runs this check again, which sends the AM0; below
                    ' itself, then returns to the caller.
                    Case Windows.Forms.DialogResult.Yes
                        'User clicked the "Yes, Try again" button so run the connect procedure again
                        sPort.Close()
                        ToggleAutoMode(sender, e)
                        Exit Sub
                    ' End stops the whole process at once, so no cleanup after this point runs.
                    Case Windows.Forms.DialogResult.No
                        'User clicked the "No, I'm done for now" button so quit
                        MessageBox.Show("The application will quit." & vbNewLine &
                                        "Please restart the program and test your radio setup.", "Read errors...", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                        End
                End Select
            End If
            ' Sent on every path through the open branch, so the band writes always start with
            ' AM0; in force. The port is left open for the WriteLine calls that follow.
            sPort.WriteLine("AM" & Chr(48) & Chr(59)) 'Reset auto mode with a flag so the radio won't send any status messages out
        End If
    End Sub
#End Region

#Region "SetAutoModeOn"
    ''' <summary>
    ''' When we write a frequency and mode string to the radio, it automatically turns Auto Info Mode on. The resulting status change 
    ''' and messages confuse the form reads. This sub just turns Auto Info Mode back on immediately after the write cycle is complete.
    ''' </summary>
    Private Sub SetAutoModeOn(sender As Object, e As EventArgs)
        'Is the port open
        If Not sPort.IsOpen = True Then
            sPort.Open()
            ' Chr(49) is "1", so this sends "AM1;".
            sPort.WriteLine("AM" & (Chr(49) & (Chr(59))))   'Turn on Auto Info
            rdoAmOn.Checked = True
            rdoAmOff.Checked = False

            sPort.Close()
        ElseIf sPort.IsOpen = True Then
            sPort.WriteLine("AM" & (Chr(49) & (Chr(59))))   'Turn on Auto Info
            rdoAmOn.Checked = True
            rdoAmOff.Checked = False

            ' Both branches close the port, so it is always closed on return and the read-back
            ' that follows has to open it again.
            sPort.Close()
        End If
    End Sub
#End Region

#Region "btnWriteHf_click"
    ''' <summary>
    ''' SCCB protocol commands are not recognized by my TS-2000, so I need a diferent method to write frequency and mode to
    ''' the radio. The value of "gstrNewFreqAndMode" is set by the various btnWrite and ModeOn buttons.
    ''' </summary>
    Private Sub btnWriteHf_Click(sender As Object, e As EventArgs) Handles btnWriteHf.Click
        frmProgress.Text = "Writing HF Auto Mode data..."
        ' Each Value must stay within the bar's Minimum and Maximum, or the setter throws.
        frmProgress.pbarProgress.Value = 2
        frmProgress.Visible = True
        ' The handler blocks the UI thread with Thread.Sleep until it returns, so Refresh is
        ' needed to draw the form before the writes begin.
        frmProgress.Refresh()

        btnConnect_Click(sender, e)                         'Connect to the radio
        ' ToggleAutoMode sends nothing if the port is still open after btnConnect_Click. In that
        ' case the AM state is not checked before the writes.
        ToggleAutoMode(sender, e)                           'Turn on Auto Info Mode
        AssembleHf01(sender, e)                             'Set the variables and assemble the string
        ' Each write sends whatever gstrNewFreqAndMode holds, so its Assemble call must come
        ' first. WriteLine also adds SerialPort.NewLine after the string.
        sPort.WriteLine(gstrNewFreqAndMode)                 'Write the string to the radio
        ' The waits add up. HF sleeps 29 x 10 + 20 + 10 + 250 = 570 ms, plus 125 ms inside
        ' ToggleAutoMode, all on the UI thread.
        Thread.Sleep(10)                                    'Wait just a few milliseconds before looping
        ' After the write built by AssembleHfN the bar shows 3*N (Hf01 gives 3, Hf27 gives 81).
        ' Hf28 and Hf29 step to 85 and 90, and the read-back brings it to 100.
        frmProgress.pbarProgress.Value = 3
        AssembleHf02(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 6
        AssembleHf03(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 9
        AssembleHf04(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 12
        AssembleHf05(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 15
        AssembleHf06(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 18
        AssembleHf07(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 21
        AssembleHf08(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 24
        AssembleHf09(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 27
        AssembleHf10(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 30
        AssembleHf11(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 33
        AssembleHf12(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 36
        AssembleHf13(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 39
        AssembleHf14(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 42
        AssembleHf15(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 45
        AssembleHf16(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 48
        AssembleHf17(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 51
        AssembleHf18(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 54
        AssembleHf19(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 57
        AssembleHf20(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 60
        AssembleHf21(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 63
        AssembleHf22(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 66
        AssembleHf23(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 69
        AssembleHf24(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 72
        AssembleHf25(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 75
        AssembleHf26(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 78
        AssembleHf27(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 81
        AssembleHf28(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 85
        AssembleHf29(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 90
        ' This closes the port, so the read-back below runs with the port closed.
        SetAutoModeOn(sender, e)                            'Turn Auto Info mode back on
        Thread.Sleep(20)                                    'Wait for semething on the serial bus we need to let happen
        btnReadHf_Click(sender, e)                          'Read the values back
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 100

        ' Holds the 100% display for a moment before the form is disposed.
        Thread.Sleep(250)
        ' Each handler sets Text, Value and Visible again before showing the progress form.
        frmProgress.Dispose()

    End Sub
#End Region

#Region "btnWriteVhf_click"
    ''' <summary>
    ''' SCCB protocol commands are not recognized by my TS-2000, so I need a diferent method to write frequency and mode to
    ''' the radio. The value of "gstrNewFreqAndMode" is set by the various btnWrite and ModeOn buttons.
    ''' </summary>
    Private Sub btnWriteVhf_Click(sender As Object, e As EventArgs) Handles btnWriteVhf.Click
        frmProgress.Text = "Writing VHF Auto Mode data..."
        frmProgress.pbarProgress.Value = 5
        frmProgress.Visible = True
        frmProgress.Refresh()

        btnConnect_Click(sender, e)                         'Connect to the radio
        ToggleAutoMode(sender, e)                           'Turn on Auto Info Mode
        AssembleVhf01(sender, e)                            'Set the variables and assemble the string
        sPort.WriteLine(gstrNewFreqAndMode)                 'Write the string to the radio
        ' VHF sleeps 9 x 10 + 20 + 10 + 250 = 370 ms, plus 125 ms in ToggleAutoMode.
        Thread.Sleep(10)                                    'Wait just a few milliseconds before looping
        ' After the write built by AssembleVhfN the bar shows 10*N (Vhf01 gives 10, Vhf09 gives
        ' 90).
        frmProgress.pbarProgress.Value = 10
        AssembleVhf02(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 20
        AssembleVhf03(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 30
        AssembleVhf04(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 40
        AssembleVhf05(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 50
        AssembleVhf06(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 60
        AssembleVhf07(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 70
        AssembleVhf08(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 80
        AssembleVhf09(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 90
        SetAutoModeOn(sender, e)                            'Turn Auto Info mode back on
        Thread.Sleep(20)                                    'Wait for semething on the serial bus we need to let happen
        btnReadVhf_Click(sender, e)                         'Read the values back
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 100

        Thread.Sleep(250)
        frmProgress.Dispose()

    End Sub
#End Region

#Region "btnWriteUhf_click"
    ''' <summary>
    ''' SCCB protocol commands are not recognized by my TS-2000, so I need a diferent method to write frequency and mode to
    ''' the radio. The value of "gstrNewFreqAndMode" is set by the various btnWrite and ModeOn buttons.
    ''' </summary>
    Private Sub btnWriteUhf_Click(sender As Object, e As EventArgs) Handles btnWriteUhf.Click
        frmProgress.Text = "Writing UHF Auto Mode data..."
        frmProgress.pbarProgress.Value = 5
        frmProgress.Visible = True
        frmProgress.Refresh()

        btnConnect_Click(sender, e)                         'Connect to the radio
        ToggleAutoMode(sender, e)                           'Turn on Auto Info Mode
        AssembleUhf01(sender, e)                            'Set the variables and assemble the string
        sPort.WriteLine(gstrNewFreqAndMode)                 'Write the string to the radio
        Thread.Sleep(10)                                    'Wait just a few milliseconds before looping
        ' After the write built by AssembleUhfN the bar shows 10*N, the same spacing as VHF.
        frmProgress.pbarProgress.Value = 10
        AssembleUhf02(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 20
        AssembleUhf03(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 30
        AssembleUhf04(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 40
        AssembleUhf05(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 50
        AssembleUhf06(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 60
        AssembleUhf07(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 70
        AssembleUhf08(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 80
        AssembleUhf09(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 90
        SetAutoModeOn(sender, e)                            'Turn Auto Info mode back on
        Thread.Sleep(20)                                    'Wait for semething on the serial bus we need to let happen
        btnReadUhf_Click(sender, e)                         'Read the values back
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 100

        Thread.Sleep(250)
        frmProgress.Dispose()

    End Sub
#End Region

#Region "btnWriteGhz_click"
    ''' <summary>
    ''' SCCB protocol commands are not recognized by my TS-2000, so I need a diferent method to write frequency and mode to
    ''' the radio. The value of "gstrNewFreqAndMode" is set by the various btnWrite and ModeOn buttons.
    ''' </summary>
    Private Sub btnWriteGhz_Click(sender As Object, e As EventArgs) Handles btnWriteGhz.Click
        frmProgress.Text = "Writing 1.2 GHz Auto Mode data..."
        frmProgress.pbarProgress.Value = 5
        frmProgress.Visible = True
        frmProgress.Refresh()

        btnConnect_Click(sender, e)                         'Connect to the radio
        ToggleAutoMode(sender, e)                           'Turn on Auto Info Mode
        AssembleGhz01(sender, e)                            'Set the variables and assemble the string
        sPort.WriteLine(gstrNewFreqAndMode)                 'Write the string to the radio
        Thread.Sleep(10)                                    'Wait just a few milliseconds before looping
        ' After the write built by AssembleGhzN the bar shows 10*N, the same spacing as VHF.
        frmProgress.pbarProgress.Value = 10
        AssembleGhz02(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 20
        AssembleGhz03(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 30
        AssembleGhz04(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 40
        AssembleGhz05(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 50
        AssembleGhz06(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 60
        AssembleGhz07(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 70
        AssembleGhz08(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 80
        AssembleGhz09(sender, e)
        sPort.WriteLine(gstrNewFreqAndMode)
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 90
        SetAutoModeOn(sender, e)                            'Turn Auto Info mode back on
        Thread.Sleep(20)                                    'Wait for semething on the serial bus we need to let happen
        btnReadGhz_Click(sender, e)                         'Read the values back
        Thread.Sleep(10)
        frmProgress.pbarProgress.Value = 100

        Thread.Sleep(250)
        frmProgress.Dispose()

    End Sub
#End Region

End Class
