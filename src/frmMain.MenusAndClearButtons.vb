Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Form Menus "

#Region " Read / Write Menu "

    ''' <summary>
    ''' Reads the HF, VHF, UHF and GHz bands in that order, one after another on the UI thread,
    ''' while frmProgress shows how far the run has got.
    ''' </summary>
    Private Sub mnuReadWriteReadAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuReadWriteReadAll.Click
        'This is the Read All Auto Mode Data sub-menu clicked
        tabControlAutoMode.SelectTab(TabPage1)    'Select the Tab containing the Auto Mode Data
        ' Repaints now so the tab switch is visible before the band reads block the UI thread.
        Refresh()                                 'Refresh the Main Form
        frmProgress.Text = "Reading All Band Auto Mode Data..." 'Update the text in the frmProgress form
        frmProgress.Visible = True                              'Reveal the frmProgress form to show Auto Mode Read data
        ' Each value is set before its band starts, so the bar shows 10, 25, 50 and 75 while HF,
        ' VHF, UHF and GHz run. Values must stay inside the bar's Minimum to Maximum range, or
        ' setting Value throws.
        frmProgress.pbarProgress.Value = 10                     'Update the Progress Bar value
        ' The menu's sender and e are passed on, so any band handler that checks sender sees the
        ' menu item, not its button.
        btnReadHf_Click(sender, e)                              'Read the HF Band Auto Mode data
        ' These Sleep calls block the UI thread and add to the total wait. The pause after GHz is
        ' only 10 ms.
        System.Threading.Thread.Sleep(250)

        frmProgress.pbarProgress.Value = 25                     'Update the Progress Bar value
        btnReadVhf_Click(sender, e)                             'Read the VHF Band Auto Mode data
        System.Threading.Thread.Sleep(250)

        frmProgress.pbarProgress.Value = 50                     'Update the Progress Bar value
        btnReadUhf_Click(sender, e)                             'Read the UHF Band Auto Mode data
        System.Threading.Thread.Sleep(250)

        frmProgress.pbarProgress.Value = 75                     'Update the Progress Bar value
        btnReadGhz_Click(sender, e)                             'Read the GHz Band Auto Mode data
        System.Threading.Thread.Sleep(10)

        frmProgress.pbarProgress.Value = 100                    'Update the Progress Bar value
        System.Threading.Thread.Sleep(250)

        frmProgress.Visible = False                  'Turn Off the frmProgress form
        MessageBox.Show("All Auto Mode data has been successfully read!   ", "Read All Band Auto Mode Data...", _
             MessageBoxButtons.OK, MessageBoxIcon.Asterisk)   'Inform the User the Read Operation is done

    End Sub

    ''' <summary>
    ''' Writes the bands in the same order and with the same progress steps as Read All, so a change
    ''' to one should be matched in the other.
    ''' </summary>
    Private Sub mnuReadWriteWriteAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuReadWriteWriteAll.Click
        'This is the Write All Auto Mode Data sub-menu clicked
        tabControlAutoMode.SelectTab(TabPage1)    'Select the Tab containing the Auto Mode Data
        ' Repaints now so the tab switch is visible before the band writes block the UI thread.
        Refresh()                                 'Refresh the Main Form
        frmProgress.Text = "Writing All Band Auto Mode Data..."  'Update the text in the frmProgress form
        frmProgress.Visible = True                               'Reveal the frmProgress form to show Auto Mode Write data
        ' Same progress steps as Read All, and the same Minimum to Maximum range rule applies.
        frmProgress.pbarProgress.Value = 10                      'Update the Progress Bar value
        btnWriteHf_Click(sender, e)                              'Write the HF Band Auto Mode data
        System.Threading.Thread.Sleep(250)

        frmProgress.pbarProgress.Value = 25                      'Update the Progress Bar value
        btnWriteVhf_Click(sender, e)                             'Write the VHF Band Auto Mode data
        System.Threading.Thread.Sleep(250)

        frmProgress.pbarProgress.Value = 50                      'Update the Progress Bar value
        btnWriteUhf_Click(sender, e)                             'Write the UHF Band Auto Mode data
        System.Threading.Thread.Sleep(250)

        frmProgress.pbarProgress.Value = 75                      'Update the Progress Bar value
        btnWriteGhz_Click(sender, e)                             'Write the GHz Band Auto Mode data
        System.Threading.Thread.Sleep(10)

        frmProgress.pbarProgress.Value = 100                     'Update the Progress Bar value
        System.Threading.Thread.Sleep(250)

        frmProgress.Visible = False                  'Turn Off the frmProgress form
        MessageBox.Show("All Auto Mode data has been successfully written!   ", "Write All Band Auto Mode Data...", _
             MessageBoxButtons.OK, MessageBoxIcon.Asterisk)   'Inform the User the Write Operation is done

    End Sub

#End Region

#Region " Help Menu "

    ''' <summary>
    ''' Only shows frmAbout without waiting for it to close, so the main form stays usable.
    ''' </summary>
    Private Sub mnuHelpAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelpAbout.Click
        'The Help | About sub-menu was selected
        frmAbout.Visible = True             'When selected, the Help | About sub-menu reveals the About Screen
    End Sub

    Private Sub mnuHelpHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelpHelp.Click
        'Open the main help screen
        Call Help.ShowHelp(Me, hlpHelp.HelpNamespace)
    End Sub

    Private Sub mnuHelpOpenWebPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelpOpenWebPage.Click
        'The Open TS-2000AutoMode Web Page Help sub-menu was selected
        NavigateWebURL("http://automode.example/ts2000automode.htm", "default")  'Open the Internet WebPage for TS-2000 Automode Utility
    End Sub

#End Region

#End Region

#Region " Clear All Automode Data Buttons "

    Private Sub btnClearHfForm_Click(sender As Object, e As EventArgs) Handles btnClearHfForm.Click
        'Button Name: btnClearHfForm (or Clear All these Values)
        'This subroutine gets called when the Clear All these Values button gets clicked on the Main
        'Form. It clears the HF band Auto Mode Data from the form.

        Call ClearAllHf(sender, e)          'Clear the HF band Auto Mode data Main Form

    End Sub

    Private Sub btnClearVhfForm_Click(sender As Object, e As EventArgs) Handles btnClearVhfForm.Click
        'Button Name: btnClearVhfForm (or Clear All these Values)
        'This subroutine gets called when the Clear All these Values button gets clicked on the Main
        'Form. It clears the VHF band Auto Mode Data from the form.

        Call ClearAllVhf(sender, e)         'Clear the VHF band Auto Mode data Main Form

    End Sub

    Private Sub btnClearUhfForm_Click(sender As Object, e As EventArgs) Handles btnClearUhfForm.Click
        'Button Name: btnClearUhfForm (or Clear All these Values)
        'This subroutine gets called when the Clear All these Values button gets clicked on the Main
        'Form. It clears the UHF band Auto Mode Data from the form.

        Call ClearAllUhf(sender, e)         'Clear the UHF band Auto Mode data Main Form

    End Sub

    Private Sub btnClearGhzForm_Click(sender As Object, e As EventArgs) Handles btnClearGhzForm.Click
        'Button Name: btnClearGhzForm (or Clear All these Values)
        'This subroutine gets called when the Clear All these Values button gets clicked on the Main
        'Form. It clears the GHz band Auto Mode Data from the form.

        Call ClearAllGhz(sender, e)         'Clear the GHz band Auto Mode data Main Form

    End Sub

#End Region

End Class
