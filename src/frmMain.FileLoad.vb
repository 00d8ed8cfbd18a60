' Loads a saved Auto Mode setup file into the form and can then send it to the radio. The menu
' handler asks for a .tsa file and reads it line by line into the shared gstrLoadLine. For each
' line it calls ParseLoadAllPoints and then one Populate method, in a fixed order of 29 HF, 9 VHF,
' 9 UHF and 9 GHz entries, so the nth line of the file always lands in the nth slot. A progress
' form tracks the load, and afterwards the user chooses whether to write all four bands out
' through the band write handlers. The port is closed at the end of the handler, whether the load
' succeeded, was cancelled or failed with a caught error.
Imports System.IO.Ports
Imports System.IO
Imports System.Threading
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Menu Handlers..."


    ''' <summary>
    ''' Runs the whole load on the UI thread: pick a file, fill all 56 entries from it, toggle Auto
    ''' Mode, then optionally write everything to the radio.
    ''' </summary>
    Private Sub mnuFileLoad_Click(sender As Object, e As EventArgs) Handles mnuFileLoad.Click
        'Load the Auto Mode data from disk....
        gstrLoadFile = ""
        ' Sets the process's current directory to the application path, so any relative path used
        ' later resolves against it rather than wherever the dialog last browsed.
        ChDir(gstrAppPath)
        OpenFileDialog1.Filter = "TS-2K Auto Mode Setup Files (*.tsa)|*.tsa"
        ' The dialog opens in the Setups subfolder of the application path, and the filter shows
        ' only .tsa files.
        OpenFileDialog1.InitialDirectory = gstrAppPath & "\Setups"
        OpenFileDialog1.Title = "Select an Auto Mode Setup file"
        ' OpenFileDialog1 is reused between calls, so clearing FileName makes a cancelled dialog
        ' return an empty name instead of the previously chosen file.
        OpenFileDialog1.FileName = ""
        ' The dialog's result is not checked. A cancel is detected only through the empty
        ' FileName, which makes the StreamReader throw and sends control to the Catch.
        OpenFileDialog1.ShowDialog()
        gstrLoadFile = OpenFileDialog1.FileName
        Try
            'Populate the File In...
            Using inFileStream As New StreamReader(gstrLoadFile)
            'Check to make sure the file exists...
            If File.Exists(gstrLoadFile) Then
                ' Switches to the first tab before any data is loaded, so the controls being
                ' populated are the ones the user sees.
                tabControlAutoMode.SelectTab(TabPage1)
                frmProgress.Text = "Loading Auto Mode Data From Disk..."
                frmProgress.Visible = True
                'HF
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                ' Each line repeats the same order. ReadLine stores the next file line in
                ' gstrLoadLine, then ParseLoadAllPoints runs, then the matching Populate runs.
                ' Neither call takes the line as an argument, so each can only reach the data
                ' through the shared fields, and the order cannot be changed.
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf10(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf11(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf12(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf13(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf14(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf15(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                ' Each entry sleeps 5 ms on the UI thread, so the 56 entries add at least 280 ms
                ' to the load.
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf16(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf17(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf18(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf19(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf20(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf21(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf22(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf23(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf24(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf25(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf26(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf27(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf28(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                ' After HF29 the progress bar has been advanced 29 × 2 = 58.
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf29(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                'VHF
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                'UHF
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                'GHz
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                ' This is the 56th and last line read; anything after it in the file is ignored.
                gstrLoadLine = inFileStream.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)
                'Completed
                inFileStream.Close()
                ' The reader was closed on the line before, so the file is released before the
                ' prompt and any radio write. StreamReader accepts the second close that the Using
                ' block makes at End Using.
                frmProgress.Dispose()
                ' ToggleAutoMode is called only after all 56 entries have been parsed and
                ' populated.
                ToggleAutoMode(sender, e)
                Dim result As DialogResult
                ' Button1 is the default, so pressing Enter chooses Yes and starts writing to the
                ' radio.
                result = MessageBox.Show("Your current TS-2000 Auto Mode Settings  " &
                                         vbCrLf &
                                         "have been successfully loaded from disk!" & vbCrLf & vbCrLf &
                                         "Do you want to restore your Auto Mode settings and write them to your radio now?" & vbCrLf & vbCrLf &
                                         "If you select 'No' you may edit them, and save them to your radio manually.",
                         "Settings Loaded...", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                ' Yes writes all four bands straight away; No leaves the loaded values in the form
                ' for editing.
                If result = Windows.Forms.DialogResult.Yes Then
                    ' The tab is selected again because the prompt may have been answered with the
                    ' user's focus elsewhere, and Refresh then forces a repaint of the loaded
                    ' values.
                    tabControlAutoMode.SelectTab(TabPage1)
                    'Refresh the errant Auto Mode displays, if they were not properly updated for some reason...when loading Auto Mode data...
                    Me.Refresh()
                    ' The progress form is shown again for the write phase after the load phase
                    ' disposed it.
                    frmProgress.Text = "Writing all Auto Mode data to the radio..."
                    frmProgress.Visible = True
                    ' The bands are written in the order HF, VHF, UHF, GHz. Each bar value is set
                    ' before its write starts, so it shows progress up to the band now being sent,
                    ' e.g. 50 while UHF is being written.
                    frmProgress.pbarProgress.Value = 10 : btnWriteHf_Click(sender, e)
                    frmProgress.pbarProgress.Value = 25 : btnWriteVhf_Click(sender, e)
                    frmProgress.pbarProgress.Value = 50 : btnWriteUhf_Click(sender, e)
                    frmProgress.pbarProgress.Value = 75 : btnWriteGhz_Click(sender, e)
                    frmProgress.pbarProgress.Value = 100
                    ' The bar is held at 100 for 250 ms before the progress form is disposed.
                    Thread.Sleep(250)
                    frmProgress.Dispose()
                    ' This message is shown once the four write handlers have returned without
                    ' throwing into this handler.
                    MessageBox.Show("Your radio has been successfully restored!", "Restore Success...", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf result = Windows.Forms.DialogResult.No Then
                    ' No keeps the loaded values on screen without touching the radio; they can be
                    ' written later with the band write buttons.
                    tabControlAutoMode.SelectTab(TabPage1)
                    'Refresh the errant Auto Mode displays, if they were not properly updated for some reason...when loading Auto Mode data...
                    Me.Refresh()
                End If
            Else
                MsgBox("File Does Not Exist")
            End If
            End Using
        Catch ex As Exception
            ' An empty path, meaning the dialog was cancelled, leaves the Try silently. Any other
            ' error is shown to the user.
            If gstrLoadFile = "" Then Exit Try
            ' Only ex.Message is shown. Populate calls that ran before the failure are not undone
            ' here, so the form can hold a mix of loaded and earlier values.
            MessageBox.Show("Error is: " & ex.Message, "Error...")
        End Try
        ' Reached after success, after No, after a cancelled dialog and after a caught error. It
        ' closes the port if any step opened it and left it open.
        If sPort.IsOpen = True Then sPort.Close()
    End Sub


#End Region

End Class
