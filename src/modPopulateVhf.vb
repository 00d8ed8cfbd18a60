''' <summary>
''' Copies one frequency reading and its mode into one of nine VHF rows on frmMain's default
''' instance, or blanks all nine rows. It mirrors the UHF module and draws on the same shared
''' globals: gstrStripMhz, gstrStripKhz and gstrStripHz hold the split frequency, and gstrMode holds
''' the mode. The same values can therefore land in a UHF or a VHF row, depending only on which sub
''' is called. Callers must fill the globals first, because each sub copies them as they stand.
''' </summary>
Module modPopulateVhf

    ''' <summary>
    ''' Empties all four fields of each VHF row, 01 to 09, leaving the combos' item lists untouched.
    ''' It does not touch the UHF rows, which have their own ClearAllUhf.
    ''' </summary>
    Public Sub ClearAllVhf(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz01.Text = ""
        frmMain.txtVhfKhz01.Text = ""
        frmMain.txtVhfHz01.Text = ""
        frmMain.cboVhf01.Text = ""

        frmMain.txtVhfMhz02.Text = ""
        frmMain.txtVhfKhz02.Text = ""
        frmMain.txtVhfHz02.Text = ""
        frmMain.cboVhf02.Text = ""

        frmMain.txtVhfMhz03.Text = ""
        frmMain.txtVhfKhz03.Text = ""
        frmMain.txtVhfHz03.Text = ""
        frmMain.cboVhf03.Text = ""

        frmMain.txtVhfMhz04.Text = ""
        frmMain.txtVhfKhz04.Text = ""
        frmMain.txtVhfHz04.Text = ""
        frmMain.cboVhf04.Text = ""

        frmMain.txtVhfMhz05.Text = ""
        frmMain.txtVhfKhz05.Text = ""
        frmMain.txtVhfHz05.Text = ""
        frmMain.cboVhf05.Text = ""

        frmMain.txtVhfMhz06.Text = ""
        frmMain.txtVhfKhz06.Text = ""
        frmMain.txtVhfHz06.Text = ""
        frmMain.cboVhf06.Text = ""

        frmMain.txtVhfMhz07.Text = ""
        frmMain.txtVhfKhz07.Text = ""
        frmMain.txtVhfHz07.Text = ""
        frmMain.cboVhf07.Text = ""

        frmMain.txtVhfMhz08.Text = ""
        frmMain.txtVhfKhz08.Text = ""
        frmMain.txtVhfHz08.Text = ""
        frmMain.cboVhf08.Text = ""

        frmMain.txtVhfMhz09.Text = ""
        frmMain.txtVhfKhz09.Text = ""
        frmMain.txtVhfHz09.Text = ""
        frmMain.cboVhf09.Text = ""

        ' Forces an immediate repaint, so the cleared rows are visible before any later work on
        ' the UI thread.
        frmMain.Refresh()

    End Sub

    ''' <summary>
    ''' Fills row 01 from the globals and overwrites any earlier content. PopulateVhf02 to
    ''' PopulateVhf09 do the same for their own rows. No Refresh is called here, so the display
    ''' updates on the next ordinary paint.
    ''' </summary>
    Public Sub PopulateVhf01(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz01.Text = gstrStripMhz
        frmMain.txtVhfKhz01.Text = gstrStripKhz
        frmMain.txtVhfHz01.Text = gstrStripHz
        ' Placing the mode in the combo's Text shows the gstrMode string exactly as the globals
        ' hold it.
        frmMain.cboVhf01.Text = gstrMode

    End Sub

    Public Sub PopulateVhf02(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz02.Text = gstrStripMhz
        frmMain.txtVhfKhz02.Text = gstrStripKhz
        frmMain.txtVhfHz02.Text = gstrStripHz
        frmMain.cboVhf02.Text = gstrMode

    End Sub

    Public Sub PopulateVhf03(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz03.Text = gstrStripMhz
        frmMain.txtVhfKhz03.Text = gstrStripKhz
        frmMain.txtVhfHz03.Text = gstrStripHz
        frmMain.cboVhf03.Text = gstrMode

    End Sub

    Public Sub PopulateVhf04(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz04.Text = gstrStripMhz
        frmMain.txtVhfKhz04.Text = gstrStripKhz
        frmMain.txtVhfHz04.Text = gstrStripHz
        frmMain.cboVhf04.Text = gstrMode

    End Sub

    Public Sub PopulateVhf05(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz05.Text = gstrStripMhz
        frmMain.txtVhfKhz05.Text = gstrStripKhz
        frmMain.txtVhfHz05.Text = gstrStripHz
        frmMain.cboVhf05.Text = gstrMode

    End Sub

    Public Sub PopulateVhf06(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz06.Text = gstrStripMhz
        frmMain.txtVhfKhz06.Text = gstrStripKhz
        frmMain.txtVhfHz06.Text = gstrStripHz
        frmMain.cboVhf06.Text = gstrMode

    End Sub

    Public Sub PopulateVhf07(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz07.Text = gstrStripMhz
        frmMain.txtVhfKhz07.Text = gstrStripKhz
        frmMain.txtVhfHz07.Text = gstrStripHz
        frmMain.cboVhf07.Text = gstrMode

    End Sub

    Public Sub PopulateVhf08(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz08.Text = gstrStripMhz
        frmMain.txtVhfKhz08.Text = gstrStripKhz
        frmMain.txtVhfHz08.Text = gstrStripHz
        frmMain.cboVhf08.Text = gstrMode

    End Sub


    ''' <summary>
    ''' Row 09 is the final VHF row. Adding another would need new controls, a matching sub and a
    ''' block in ClearAllVhf.
    ''' </summary>
    Public Sub PopulateVhf09(sender As Object, e As EventArgs)

        frmMain.txtVhfMhz09.Text = gstrStripMhz
        frmMain.txtVhfKhz09.Text = gstrStripKhz
        frmMain.txtVhfHz09.Text = gstrStripHz
        frmMain.cboVhf09.Text = gstrMode

    End Sub


End Module
