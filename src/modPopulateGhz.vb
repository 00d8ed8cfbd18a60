''' <summary>
''' Manages the nine GHz rows on frmMain, each made of a GHz, MHz, kHz and Hz textbox plus a mode
''' combo box. ClearAllGhz blanks every row, and each PopulateGhz routine copies the current shared
''' strip fields and gstrMode into its own row. A populate call has no input of its own, so it must
''' follow a parse routine that filled the globals. Calling more than one populate routine places
''' the same values into several rows.
''' </summary>
Module modPopulateGhz
    ''' <summary>
    ''' Blanks all 45 controls across rows 01 to 09, then repaints the form once.
    ''' </summary>
    Sub ClearAllGhz(sender As System.Object, e As System.EventArgs)
        ' Clear all GHz textboxes
        frmMain.txtGhzGhz01.Text = ""
        frmMain.txtGhzMhz01.Text = ""
        frmMain.txtGhzKhz01.Text = ""
        frmMain.txtGhzHz01.Text = ""
        frmMain.cboGhz01.Text = ""
        frmMain.txtGhzGhz02.Text = ""
        frmMain.txtGhzMhz02.Text = ""
        frmMain.txtGhzKhz02.Text = ""
        frmMain.txtGhzHz02.Text = ""
        frmMain.cboGhz02.Text = ""
        frmMain.txtGhzGhz03.Text = ""
        frmMain.txtGhzMhz03.Text = ""
        frmMain.txtGhzKhz03.Text = ""
        frmMain.txtGhzHz03.Text = ""
        frmMain.cboGhz03.Text = ""
        frmMain.txtGhzGhz04.Text = ""
        frmMain.txtGhzMhz04.Text = ""
        frmMain.txtGhzKhz04.Text = ""
        frmMain.txtGhzHz04.Text = ""
        frmMain.cboGhz04.Text = ""
        frmMain.txtGhzGhz05.Text = ""
        frmMain.txtGhzMhz05.Text = ""
        frmMain.txtGhzKhz05.Text = ""
        frmMain.txtGhzHz05.Text = ""
        frmMain.cboGhz05.Text = ""
        frmMain.txtGhzGhz06.Text = ""
        frmMain.txtGhzMhz06.Text = ""
        frmMain.txtGhzKhz06.Text = ""
        frmMain.txtGhzHz06.Text = ""
        frmMain.cboGhz06.Text = ""
        frmMain.txtGhzGhz07.Text = ""
        frmMain.txtGhzMhz07.Text = ""
        frmMain.txtGhzKhz07.Text = ""
        frmMain.txtGhzHz07.Text = ""
        frmMain.cboGhz07.Text = ""
        frmMain.txtGhzGhz08.Text = ""
        frmMain.txtGhzMhz08.Text = ""
        frmMain.txtGhzKhz08.Text = ""
        frmMain.txtGhzHz08.Text = ""
        frmMain.cboGhz08.Text = ""
        frmMain.txtGhzGhz09.Text = ""
        frmMain.txtGhzMhz09.Text = ""
        frmMain.txtGhzKhz09.Text = ""
        frmMain.txtGhzHz09.Text = ""
        frmMain.cboGhz09.Text = ""
        ' Refresh redraws the form immediately, so the cleared rows show even if blocking work
        ' follows on the same thread.
        frmMain.Refresh()
    End Sub

    ''' <summary>
    ''' Copies the globals verbatim, keeping leading zeros such as "00" GHz because no numeric
    ''' conversion is done. If no parse has run, the globals are Nothing, which a textbox shows as
    ''' empty.
    ''' </summary>
    Sub PopulateGhz01(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz01.Text = gstrStripGhz
        frmMain.txtGhzMhz01.Text = gstrStripMhz
        frmMain.txtGhzKhz01.Text = gstrStripKhz
        frmMain.txtGhzHz01.Text = gstrStripHz
        frmMain.cboGhz01.Text = gstrMode
    End Sub

    ''' <summary>
    ''' Same copy into row 02; the globals are only read, so row 01 keeps its values.
    ''' </summary>
    Sub PopulateGhz02(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz02.Text = gstrStripGhz
        frmMain.txtGhzMhz02.Text = gstrStripMhz
        frmMain.txtGhzKhz02.Text = gstrStripKhz
        frmMain.txtGhzHz02.Text = gstrStripHz
        frmMain.cboGhz02.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 03's four textboxes and cboGhz03.
    ''' </summary>
    Sub PopulateGhz03(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz03.Text = gstrStripGhz
        frmMain.txtGhzMhz03.Text = gstrStripMhz
        frmMain.txtGhzKhz03.Text = gstrStripKhz
        frmMain.txtGhzHz03.Text = gstrStripHz
        frmMain.cboGhz03.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 04 and cboGhz04.
    ''' </summary>
    Sub PopulateGhz04(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz04.Text = gstrStripGhz
        frmMain.txtGhzMhz04.Text = gstrStripMhz
        frmMain.txtGhzKhz04.Text = gstrStripKhz
        frmMain.txtGhzHz04.Text = gstrStripHz
        frmMain.cboGhz04.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 05 and cboGhz05.
    ''' </summary>
    Sub PopulateGhz05(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz05.Text = gstrStripGhz
        frmMain.txtGhzMhz05.Text = gstrStripMhz
        frmMain.txtGhzKhz05.Text = gstrStripKhz
        frmMain.txtGhzHz05.Text = gstrStripHz
        frmMain.cboGhz05.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 06 and cboGhz06.
    ''' </summary>
    Sub PopulateGhz06(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz06.Text = gstrStripGhz
        frmMain.txtGhzMhz06.Text = gstrStripMhz
        frmMain.txtGhzKhz06.Text = gstrStripKhz
        frmMain.txtGhzHz06.Text = gstrStripHz
        frmMain.cboGhz06.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 07 and cboGhz07.
    ''' </summary>
    Sub PopulateGhz07(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz07.Text = gstrStripGhz
        frmMain.txtGhzMhz07.Text = gstrStripMhz
        frmMain.txtGhzKhz07.Text = gstrStripKhz
        frmMain.txtGhzHz07.Text = gstrStripHz
        frmMain.cboGhz07.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 08 and cboGhz08.
    ''' </summary>
    Sub PopulateGhz08(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz08.Text = gstrStripGhz
        frmMain.txtGhzMhz08.Text = gstrStripMhz
        frmMain.txtGhzKhz08.Text = gstrStripKhz
        frmMain.txtGhzHz08.Text = gstrStripHz
        frmMain.cboGhz08.Text = gstrMode
    End Sub
    ''' <summary>
    ''' Same copy, targeting row 09, the last row that ClearAllGhz blanks.
    ''' </summary>
    Sub PopulateGhz09(sender As System.Object, e As System.EventArgs)
        frmMain.txtGhzGhz09.Text = gstrStripGhz
        frmMain.txtGhzMhz09.Text = gstrStripMhz
        frmMain.txtGhzKhz09.Text = gstrStripKhz
        frmMain.txtGhzHz09.Text = gstrStripHz
        frmMain.cboGhz09.Text = gstrMode
    End Sub
End Module
