Imports System.Threading
Imports System.IO
Imports TS_2000_AutoMode.modGlobal

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads all four bands from the TS-2000, then writes one line per band segment to a
    ''' user-chosen .tsa file, all on the UI thread with a progress window.
    ''' </summary>
    Private Sub mnuFileSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click

        ' The handler blocks the UI thread until it ends, so the tab is selected and repainted
        ' now, before the modal dialog and the radio reads.
        tabControlAutoMode.SelectTab(TabPage1)
        Refresh()

        ' Reset so that cancelling the dialog leaves an empty path, which makes the StreamWriter
        ' below throw and end the save through the handler at the bottom instead of reusing a name
        ' from an earlier save.
        gstrSaveFile = ""

        'Notes: Call the Read procedures to FIRST read the current contents 
        'of the TS-2000 and save this data to a file on disk... 

        ChDir(gstrAppPath)

        ' Only .tsa files are offered, and by default the dialog appends .tsa when the user types
        ' a name without an extension.
        SaveFileDialog1.Filter = "TS-2K Auto Mode Setup Files (*.tsa)|*.tsa"
        ' The dialog opens in the Setups folder under the application path.
        SaveFileDialog1.InitialDirectory = gstrAppPath & "\Setups"
        SaveFileDialog1.Title = "Enter a name for your Auto Mode Setup file"
        ' Any result other than OK leaves gstrSaveFile empty.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            gstrSaveFile = SaveFileDialog1.FileName
        End If

        Refresh()

        Try

            ' Creating the writer creates the file, or empties an existing one, before anything is
            ' read from the radio. Using closes it on every way out, a failure included.
            Using outFileStream As New StreamWriter(gstrSaveFile)

            If (File.Exists(gstrSaveFile)) Then

                'Notes: We now have a "file object", so lets write our initial 
                'records to this file. Namely, the HF/VHF/UHF/GHz frequencies from our
                'TS-2000 Transceiver which contains our _Current_ Automode Setup.

                frmProgress.Text = "Saving Auto Mode Memories to Disk..."
                frmProgress.Visible = True
                frmProgress.pbarProgress.Increment(12)                                                                     '12%

                'Notes: Make use of our previously defined Read button events to carry out 
                'the What/Where for us here...

                btnReadHf_Click(sender, e)
                frmProgress.pbarProgress.Increment(13)
                btnReadVhf_Click(sender, e)
                frmProgress.pbarProgress.Increment(25)
                btnReadUhf_Click(sender, e)
                frmProgress.pbarProgress.Increment(25)
                btnReadGhz_Click(sender, e)
                frmProgress.pbarProgress.Increment(25)

                ' The UI thread stays busy until the save ends, so the progress window is only
                ' redrawn on explicit Refresh calls like this one.
                frmProgress.Refresh()

                ' The first pass (12+13+25+25+25) already filled the bar during the band reads, so
                ' it restarts at zero for the writing pass.
                frmProgress.pbarProgress.Value = 0

                'Notes: We obtained the latest Automode "VFO" banks for each of the various bands
                'from the TS-2000 Transceiver, so lets assemble our New Automode Memories
                'into a string for each band segment...

                'Notes: This is done via our Assemble Functions in the mod_AssembleAmString
                'module. Each result is assigned to our "Public" variable named
                '"gstrNewFreqAndMode" in the global module and written to the file.

                'Notes: We want to achieve this sequence IN THIS ORDER:
                '       1.) HF band (160 - 6M)
                '       2.) VHF band
                '       3.) UHF band
                '       4.) 1.2 Ghz - 500 Mhz

                'Note: All the reading and writing gets done inline here...

                'Notes: Handle the 1.8M MHz band here... 

                mod_AssembleAmString.AssembleHf01(sender, e)
                ' Each Assemble call overwrites the one shared gstrNewFreqAndMode, so each
                ' WriteLine must come straight after its own Assemble call and before the next
                ' one.
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                ' 56 of these pauses add about 280 ms in total, and the window does not respond
                ' while they run.
                Thread.Sleep(5)

                ' Writing-pass increments add to exactly 100: 44 steps of 2 after Hf01 through
                ' Uhf06 give 88, and 12 steps of 1 after Uhf07 through Ghz09 give the other 12.
                frmProgress.pbarProgress.Increment(2)

                'Note: Cycle through all of our Assemble Functions so that we acquire all of 
                'the 1.8 - 54.0 MHz HF band components for output to the file...

                mod_AssembleAmString.AssembleHf02(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf03(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf04(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf05(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf06(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf07(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf08(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf09(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf10(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf11(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf12(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf13(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf14(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf15(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf16(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf17(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf18(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf19(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf20(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf21(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf22(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf23(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf24(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf25(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf26(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf27(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf28(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleHf29(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf01(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf02(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf03(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf04(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf05(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf06(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf07(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf08(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleVhf09(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf01(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf02(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf03(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf04(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf05(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf06(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(2)
                mod_AssembleAmString.AssembleUhf07(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleUhf08(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleUhf09(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz01(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz02(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz03(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz04(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                frmProgress.Refresh()

                mod_AssembleAmString.AssembleGhz05(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz06(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz07(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz08(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                mod_AssembleAmString.AssembleGhz09(sender, e)
                outFileStream.WriteLine(gstrNewFreqAndMode)    'Assign our string to the stream...
                Thread.Sleep(5)  'Give the disk a break...

                frmProgress.pbarProgress.Increment(1)
                ' Closing flushes the buffered lines to disk; the file is not complete until this
                ' runs.
                outFileStream.Close()
                ' The increments already reach 100, so this only sets the final value.
                frmProgress.pbarProgress.Value = 100
                ' Keeps the full bar visible briefly before the progress window is disposed.
                Thread.Sleep(250)
                frmProgress.Dispose()
                MessageBox.Show(("Your current TS-2000 Auto Mode Settings  " & vbCrLf & "have been saved successfully to disk!"), "Settings Saved...", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                MsgBox("File Does Not Exist")
            End If
            End Using
        Catch ex As Exception
            ' An empty path means the user cancelled the dialog, so nothing is shown.
            If gstrSaveFile = "" Then
            Else
                ' Every other failure, such as a denied path or a failed read or write, is
                ' reported with its message and ends the save.
                frmProgress.Dispose()
                MessageBox.Show(("Error is: " & ex.Message), "Error...")

                Exit Sub
            End If
        End Try

    End Sub

End Class
