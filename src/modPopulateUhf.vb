''' <summary>
''' Copies one frequency reading and its mode into one of nine UHF rows on the default instance of
''' frmMain, or blanks all nine rows. The frequency comes already split into three strings held in
''' the shared globals gstrStripMhz, gstrStripKhz and gstrStripHz, and the mode comes from gstrMode.
''' Because each PopulateUhfNN sub reads those globals at the moment it is called, the caller must
''' set all four before choosing a row. The sender and e parameters are never read. They give each
''' sub an event-handler signature, so it can be wired to an event or called directly.
''' </summary>
Module modPopulateUhf

    ''' <summary>
    ''' Sets the MHz, kHz and Hz text boxes and the mode combo text to empty for rows 01 through 09.
    ''' Only the combo's Text is cleared, so its list of modes is left in place.
    ''' </summary>
    Public Sub ClearAllUhf(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz01.Text = ""
        frmMain.txtUhfKhz01.Text = ""
        frmMain.txtUhfHz01.Text = ""
        frmMain.cboUhf01.Text = ""

        frmMain.txtUhfMhz02.Text = ""
        frmMain.txtUhfKhz02.Text = ""
        frmMain.txtUhfHz02.Text = ""
        frmMain.cboUhf02.Text = ""

        frmMain.txtUhfMhz03.Text = ""
        frmMain.txtUhfKhz03.Text = ""
        frmMain.txtUhfHz03.Text = ""
        frmMain.cboUhf03.Text = ""

        frmMain.txtUhfMhz04.Text = ""
        frmMain.txtUhfKhz04.Text = ""
        frmMain.txtUhfHz04.Text = ""
        frmMain.cboUhf04.Text = ""

        frmMain.txtUhfMhz05.Text = ""
        frmMain.txtUhfKhz05.Text = ""
        frmMain.txtUhfHz05.Text = ""
        frmMain.cboUhf05.Text = ""

        frmMain.txtUhfMhz06.Text = ""
        frmMain.txtUhfKhz06.Text = ""
        frmMain.txtUhfHz06.Text = ""
        frmMain.cboUhf06.Text = ""

        frmMain.txtUhfMhz07.Text = ""
        frmMain.txtUhfKhz07.Text = ""
        frmMain.txtUhfHz07.Text = ""
        frmMain.cboUhf07.Text = ""

        frmMain.txtUhfMhz08.Text = ""
        frmMain.txtUhfKhz08.Text = ""
        frmMain.txtUhfHz08.Text = ""
        frmMain.cboUhf08.Text = ""

        frmMain.txtUhfMhz09.Text = ""
        frmMain.txtUhfKhz09.Text = ""
        frmMain.txtUhfHz09.Text = ""
        frmMain.cboUhf09.Text = ""

        ' Repaints at once so the blank rows appear even if the caller keeps the UI thread busy
        ' straight after clearing.
        frmMain.Refresh()

    End Sub

    ''' <summary>
    ''' Writes the current globals into row 01. Calling it again replaces the row's values rather
    ''' than adding to them. Unlike ClearAllUhf it does not call Refresh, so the new text shows on
    ''' the form's next normal paint.
    ''' </summary>
    Public Sub PopulateUhf01(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz01.Text = gstrStripMhz
        frmMain.txtUhfKhz01.Text = gstrStripKhz
        frmMain.txtUhfHz01.Text = gstrStripHz
        ' The mode goes into the combo's Text, not a selected index, so the row shows whatever
        ' string gstrMode holds.
        frmMain.cboUhf01.Text = gstrMode

    End Sub

    Public Sub PopulateUhf02(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz02.Text = gstrStripMhz
        frmMain.txtUhfKhz02.Text = gstrStripKhz
        frmMain.txtUhfHz02.Text = gstrStripHz
        frmMain.cboUhf02.Text = gstrMode

    End Sub

    Public Sub PopulateUhf03(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz03.Text = gstrStripMhz
        frmMain.txtUhfKhz03.Text = gstrStripKhz
        frmMain.txtUhfHz03.Text = gstrStripHz
        frmMain.cboUhf03.Text = gstrMode

    End Sub

    Public Sub PopulateUhf04(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz04.Text = gstrStripMhz
        frmMain.txtUhfKhz04.Text = gstrStripKhz
        frmMain.txtUhfHz04.Text = gstrStripHz
        frmMain.cboUhf04.Text = gstrMode

    End Sub

    Public Sub PopulateUhf05(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz05.Text = gstrStripMhz
        frmMain.txtUhfKhz05.Text = gstrStripKhz
        frmMain.txtUhfHz05.Text = gstrStripHz
        frmMain.cboUhf05.Text = gstrMode

    End Sub

    Public Sub PopulateUhf06(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz06.Text = gstrStripMhz
        frmMain.txtUhfKhz06.Text = gstrStripKhz
        frmMain.txtUhfHz06.Text = gstrStripHz
        frmMain.cboUhf06.Text = gstrMode

    End Sub

    Public Sub PopulateUhf07(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz07.Text = gstrStripMhz
        frmMain.txtUhfKhz07.Text = gstrStripKhz
        frmMain.txtUhfHz07.Text = gstrStripHz
        frmMain.cboUhf07.Text = gstrMode

    End Sub

    Public Sub PopulateUhf08(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz08.Text = gstrStripMhz
        frmMain.txtUhfKhz08.Text = gstrStripKhz
        frmMain.txtUhfHz08.Text = gstrStripHz
        frmMain.cboUhf08.Text = gstrMode

    End Sub


    ''' <summary>
    ''' Row 09 is the last UHF row. A tenth row would need its own set of controls and a matching
    ''' sub, along with a matching block in ClearAllUhf.
    ''' </summary>
    Public Sub PopulateUhf09(sender As Object, e As EventArgs)

        frmMain.txtUhfMhz09.Text = gstrStripMhz
        frmMain.txtUhfKhz09.Text = gstrStripKhz
        frmMain.txtUhfHz09.Text = gstrStripHz
        frmMain.cboUhf09.Text = gstrMode

    End Sub


End Module
