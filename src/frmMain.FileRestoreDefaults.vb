' Restores the auto mode settings from a defaults file in the application folder and can then
' write them to the radio. The menu handler reads the file one line at a time. Each line is placed
' in the shared gstrLoadLine field, then ParseLoadAllPoints and one Populate routine run for a
' single band slot. Slots go in a fixed order: 29 Hf, then 9 Vhf, 9 Uhf and 9 Ghz, 56 lines in
' all. A progress form tracks the load, and if the user agrees, the four band write handlers run
' in turn. The serial port is closed at the end whichever path was taken.
Imports System.IO
Imports System.Threading

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

#Region " Sub: Reset Factory Defaults, Menu Click "
    ''' <summary>
    ''' Loads all 56 default slots from DefaultModes.kts and refreshes the auto mode view with
    ''' ToggleAutoMode. It then asks whether to write the defaults to the radio, and on Yes calls
    ''' the Hf, Vhf, Uhf and Ghz write handlers in that order. Errors from reading, parsing or
    ''' writing are reported in one message box by the Catch below.
    ''' </summary>
    Private Sub mnuFileRestoreDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileRestoreDefaults.Click
        ' The file name below is relative, so changing to the application folder first makes it
        ' resolve there rather than in whatever the current directory happens to be.
        ChDir(gstrAppPath)
        gstrLoadFile = "DefaultModes.kts"
        Try
            ' When the file is missing, nothing is loaded or written and only a message is shown.
            ' The serial port is still closed at the end of the method.
            If File.Exists(gstrLoadFile) Then
                Using sr As StreamReader = New StreamReader(gstrLoadFile)
                ' The first tab is brought to the front before loading, so the user sees the data
                ' arriving there.
                Me.tabControlAutoMode.SelectTab(Me.TabPage1)
                frmProgress.Text = "Loading Factory Default Auto Mode Data..." : frmProgress.Visible = True
                ' Each line is parsed through the shared gstrLoadLine field rather than an
                ' argument, so the read must come before ParseLoadAllPoints. The Populate call
                ' must follow both. After the last line, ReadLine returns Nothing, and that is
                ' what gets stored for any slot the file lacks. Each of the 56 steps also sleeps 5
                ' ms, so the load takes at least about 280 ms.
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'001
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'002
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'003
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'004
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'005
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'006
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'007
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'008
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'009
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf10(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'010
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf11(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'011
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf12(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'012
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf13(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'013
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf14(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'014
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf15(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'015
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf16(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'016
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf17(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'017
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf18(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'018
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf19(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'019
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf20(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'020
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf21(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'021
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf22(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'022
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf23(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'023
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf24(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'024
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf25(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'025
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf26(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'026
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf27(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'027
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf28(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'028
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateHf29(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'029
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'001
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'002
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'003
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'004
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'005
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'006
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'007
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'008
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateVhf09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'009
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'001
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'002
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'003
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'004
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'005
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'006
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'007
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'008
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateUhf09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'009
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz01(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(2)'001
                ' The steps so far add 48 × 2 = 96, and the remaining eight add 1 each, for 104 in
                ' all. ProgressBar.Increment never moves Value past the bar's Maximum.
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz02(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'002
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz03(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'003
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz04(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'004
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz05(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'005
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz06(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'006
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz07(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'007
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz08(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'008
                gstrLoadLine = sr.ReadLine() : ParseLoadAllPoints(sender, e) : PopulateGhz09(sender, e) : Thread.Sleep(5) : frmProgress.pbarProgress.Increment(1)'009
                ' An exception thrown while reading goes to the Catch; Using closes the reader then.
                sr.Close() : frmProgress.Dispose()
                ' Runs only after every slot has been populated, so the mode toggle sees the
                ' complete default set.
                ToggleAutoMode(sender, e)
                Dim dlgDefs As DialogResult
                ' Button1 is Yes, so pressing Enter chooses to write the defaults at once.
                dlgDefs = MessageBox.Show("The factory default TS-2000 Auto Mode Settings  " & vbCrLf _
                                          & "have been successfully loaded!" & vbCrLf & vbCrLf _
                                          & "Do you want write the defaults to your radio now?" & vbCrLf & vbCrLf _
                                          & "If you select 'No' you may edit them, and save them to your radio manually.", _
                                          "Default Settings Loaded...", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                          MessageBoxDefaultButton.Button1)
                If dlgDefs = DialogResult.Yes Then
                    ' The first tab is reselected and the form repainted before the progress form
                    ' reappears over it.
                    Me.tabControlAutoMode.SelectTab(Me.TabPage1) : Me.Refresh()
                    frmProgress.Text = "Writing default Auto Mode data..." : frmProgress.Visible = True
                    ' Progress is set to fixed values instead of being incremented: 10, 25, 50, 75
                    ' before each band write, then 100. The bands are written in the same order
                    ' they were loaded.
                    frmProgress.pbarProgress.Value = 10 : btnWriteHf_Click(sender, e)
                    frmProgress.pbarProgress.Value = 25 : btnWriteVhf_Click(sender, e)
                    frmProgress.pbarProgress.Value = 50 : btnWriteUhf_Click(sender, e)
                    frmProgress.pbarProgress.Value = 75 : btnWriteGhz_Click(sender, e)
                    ' The 250 ms pause keeps the full bar on screen briefly before the progress
                    ' form is disposed.
                    frmProgress.pbarProgress.Value = 100 : Thread.Sleep(250) : frmProgress.Dispose()
                    ' This reads whatever connection state the four write handlers left behind, so
                    ' it reports on the write as a whole, not on each band.
                    If gblnConnected = True Then
                        MessageBox.Show("Your radio has been successfully restored!", "Restore Success...", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ElseIf gblnConnected = False Then
                        ' When not connected, no dialog is shown; only the status bar text
                        ' changes.
                        stalblConnState.Text = "Connection Failed!"
                    End If
                ElseIf dlgDefs = DialogResult.No Then
                    ' Choosing No keeps the loaded defaults on screen without sending them, so
                    ' they can be edited and written later.
                    Me.tabControlAutoMode.SelectTab(Me.TabPage1) : Me.Refresh()
                End If
                End Using
            Else
                ' This reports only a missing file; a file with too few lines is not caught here.
                MsgBox("File Does Not Exist")
            End If
        Catch ex As Exception
            ' Any failure while reading, parsing or writing lands here. Steps after the failing
            ' call are skipped, and only the exception message is shown.
            MessageBox.Show("Error is: " & ex.Message, "Error...")
        End Try
        ' This sits outside the Try, so it runs after success, after a missing file and after a
        ' caught error alike.
        If sPort.IsOpen = True Then sPort.Close()
    End Sub
#End Region

End Class
