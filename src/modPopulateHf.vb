''' <summary>
''' Clears or fills 29 numbered rows of controls on frmMain. Each row holds three text boxes
''' (txtHfMhzNN, txtHfKhzNN, txtHfHzNN) and one combo box (cboHfNN). ClearAllHf blanks every row at
''' once. Each PopulateHfNN copies the same four values, gstrStripMhz, gstrStripKhz, gstrStripHz and
''' gstrMode, into its own row only. The module keeps no state of its own, so the four g-prefixed
''' strings must be set before a PopulateHfNN call, because they are read at the moment of the call.
''' </summary>
Module modPopulateHf
'Populate the 29 HF text boxes
    Public Sub ClearAllHf(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sets Text to an empty string on all 116 controls, rows 01 to 29 in order, with each
        ' row's combo box cleared after its three text boxes. The sender and e parameters are
        ' never read, so the sub acts the same whichever event calls it.
        With frmMain
            ' The control names here must stay in step with the matching PopulateHfNN sub. A
            ' control renamed or added in one place has to be changed in the other as well.
            .txtHfMhz01.Text = ""
            .txtHfKhz01.Text = ""
            .txtHfHz01.Text = ""
            .cboHf01.Text = ""
            .txtHfMhz02.Text = ""
            .txtHfKhz02.Text = ""
            .txtHfHz02.Text = ""
            .cboHf02.Text = ""
            .txtHfMhz03.Text = ""
            .txtHfKhz03.Text = ""
            .txtHfHz03.Text = ""
            .cboHf03.Text = ""
            .txtHfMhz04.Text = ""
            .txtHfKhz04.Text = ""
            .txtHfHz04.Text = ""
            .cboHf04.Text = ""
            .txtHfMhz05.Text = ""
            .txtHfKhz05.Text = ""
            .txtHfHz05.Text = ""
            .cboHf05.Text = ""
            .txtHfMhz06.Text = ""
            .txtHfKhz06.Text = ""
            .txtHfHz06.Text = ""
            .cboHf06.Text = ""
            .txtHfMhz07.Text = ""
            .txtHfKhz07.Text = ""
            .txtHfHz07.Text = ""
            .cboHf07.Text = ""
            .txtHfMhz08.Text = ""
            .txtHfKhz08.Text = ""
            .txtHfHz08.Text = ""
            .cboHf08.Text = ""
            .txtHfMhz09.Text = ""
            .txtHfKhz09.Text = ""
            .txtHfHz09.Text = ""
            .cboHf09.Text = ""
            .txtHfMhz10.Text = ""
            .txtHfKhz10.Text = ""
            .txtHfHz10.Text = ""
            .cboHf10.Text = ""
            .txtHfMhz11.Text = ""
            .txtHfKhz11.Text = ""
            .txtHfHz11.Text = ""
            .cboHf11.Text = ""
            .txtHfMhz12.Text = ""
            .txtHfKhz12.Text = ""
            .txtHfHz12.Text = ""
            .cboHf12.Text = ""
            .txtHfMhz13.Text = ""
            .txtHfKhz13.Text = ""
            .txtHfHz13.Text = ""
            .cboHf13.Text = ""
            .txtHfMhz14.Text = ""
            .txtHfKhz14.Text = ""
            .txtHfHz14.Text = ""
            .cboHf14.Text = ""
            .txtHfMhz15.Text = ""
            .txtHfKhz15.Text = ""
            .txtHfHz15.Text = ""
            .cboHf15.Text = ""
            ' This Refresh runs after row 15, so frmMain is redrawn with the first fifteen rows
            ' already blank before rows 16 to 29 are cleared. Moving or removing it changes only
            ' when the screen is redrawn, not which controls end up empty.
            .Refresh()
            .txtHfMhz16.Text = ""
            .txtHfKhz16.Text = ""
            .txtHfHz16.Text = ""
            .cboHf16.Text = ""
            .txtHfMhz17.Text = ""
            .txtHfKhz17.Text = ""
            .txtHfHz17.Text = ""
            .cboHf17.Text = ""
            .txtHfMhz18.Text = ""
            .txtHfKhz18.Text = ""
            .txtHfHz18.Text = ""
            .cboHf18.Text = ""
            .txtHfMhz19.Text = ""
            .txtHfKhz19.Text = ""
            .txtHfHz19.Text = ""
            .cboHf19.Text = ""
            .txtHfMhz20.Text = ""
            .txtHfKhz20.Text = ""
            .txtHfHz20.Text = ""
            .cboHf20.Text = ""
            .txtHfMhz21.Text = ""
            .txtHfKhz21.Text = ""
            .txtHfHz21.Text = ""
            .cboHf21.Text = ""
            .txtHfMhz22.Text = ""
            .txtHfKhz22.Text = ""
            .txtHfHz22.Text = ""
            .cboHf22.Text = ""
            .txtHfMhz23.Text = ""
            .txtHfKhz23.Text = ""
            .txtHfHz23.Text = ""
            .cboHf23.Text = ""
            .txtHfMhz24.Text = ""
            .txtHfKhz24.Text = ""
            .txtHfHz24.Text = ""
            .cboHf24.Text = ""
            .txtHfMhz25.Text = ""
            .txtHfKhz25.Text = ""
            .txtHfHz25.Text = ""
            .cboHf25.Text = ""
            .txtHfMhz26.Text = ""
            .txtHfKhz26.Text = ""
            .txtHfHz26.Text = ""
            .cboHf26.Text = ""
            .txtHfMhz27.Text = ""
            .txtHfKhz27.Text = ""
            .txtHfHz27.Text = ""
            .cboHf27.Text = ""
            .txtHfMhz28.Text = ""
            .txtHfKhz28.Text = ""
            .txtHfHz28.Text = ""
            .cboHf28.Text = ""
            .txtHfMhz29.Text = ""
            .txtHfKhz29.Text = ""
            .txtHfHz29.Text = ""
            .cboHf29.Text = ""
            ' The second Refresh redraws frmMain once more after row 29, so every cleared row is
            ' repainted before the sub returns.
            .Refresh()
        End With
    End Sub
    Public Sub PopulateHf01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 01 copies the four shared strings into this row as they stand now. A later change to
        ' gstrStripMhz or the others does not reach the boxes, so the sub must be called again
        ' after the strings change. Rows 02 to 29 below follow the same four-line pattern, one sub
        ' per row.
        frmMain.txtHfMhz01.Text = gstrStripMhz
        frmMain.txtHfKhz01.Text = gstrStripKhz
        frmMain.txtHfHz01.Text = gstrStripHz
        ' The combo box gets gstrMode as its Text last, matching the order in which ClearAllHf
        ' clears the row.
        frmMain.cboHf01.Text = gstrMode
    End Sub
    Public Sub PopulateHf02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 02 takes the same values as row 01, so calling both leaves the two rows identical
        ' until one is cleared or refilled.
        frmMain.txtHfMhz02.Text = gstrStripMhz
        frmMain.txtHfKhz02.Text = gstrStripKhz
        frmMain.txtHfHz02.Text = gstrStripHz
        frmMain.cboHf02.Text = gstrMode
    End Sub
    Public Sub PopulateHf03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 03 changes only its own four controls, and the other 28 rows keep whatever text they
        ' had.
        frmMain.txtHfMhz03.Text = gstrStripMhz
        frmMain.txtHfKhz03.Text = gstrStripKhz
        frmMain.txtHfHz03.Text = gstrStripHz
        frmMain.cboHf03.Text = gstrMode
    End Sub
    Public Sub PopulateHf04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' In row 04, the Mhz, Khz and Hz boxes each get their own string unchanged. No joining or
        ' number parsing happens here.
        frmMain.txtHfMhz04.Text = gstrStripMhz
        frmMain.txtHfKhz04.Text = gstrStripKhz
        frmMain.txtHfHz04.Text = gstrStripHz
        frmMain.cboHf04.Text = gstrMode
    End Sub
    Public Sub PopulateHf05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike ClearAllHf, row 05 calls no Refresh of frmMain after setting the text.
        frmMain.txtHfMhz05.Text = gstrStripMhz
        frmMain.txtHfKhz05.Text = gstrStripKhz
        frmMain.txtHfHz05.Text = gstrStripHz
        frmMain.cboHf05.Text = gstrMode
    End Sub
    Public Sub PopulateHf06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 06 ignores sender and e, as every sub in this module does.
        frmMain.txtHfMhz06.Text = gstrStripMhz
        frmMain.txtHfKhz06.Text = gstrStripKhz
        frmMain.txtHfHz06.Text = gstrStripHz
        frmMain.cboHf06.Text = gstrMode
    End Sub
    Public Sub PopulateHf07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 07 repeats the four-line copy. A new control per row would have to be added to every
        ' PopulateHfNN and to ClearAllHf.
        frmMain.txtHfMhz07.Text = gstrStripMhz
        frmMain.txtHfKhz07.Text = gstrStripKhz
        frmMain.txtHfHz07.Text = gstrStripHz
        frmMain.cboHf07.Text = gstrMode
    End Sub
    Public Sub PopulateHf08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' In row 08, an empty shared string leaves the matching box blank, as if ClearAllHf had
        ' run on that box alone.
        frmMain.txtHfMhz08.Text = gstrStripMhz
        frmMain.txtHfKhz08.Text = gstrStripKhz
        frmMain.txtHfHz08.Text = gstrStripHz
        frmMain.cboHf08.Text = gstrMode
    End Sub
    Public Sub PopulateHf09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 09 shows the values without checking their range or format.
        frmMain.txtHfMhz09.Text = gstrStripMhz
        frmMain.txtHfKhz09.Text = gstrStripKhz
        frmMain.txtHfHz09.Text = gstrStripHz
        frmMain.cboHf09.Text = gstrMode
    End Sub
    Public Sub PopulateHf10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The suffix 10 ties this sub to the tenth block cleared in ClearAllHf.
        frmMain.txtHfMhz10.Text = gstrStripMhz
        frmMain.txtHfKhz10.Text = gstrStripKhz
        frmMain.txtHfHz10.Text = gstrStripHz
        frmMain.cboHf10.Text = gstrMode
    End Sub
    Public Sub PopulateHf11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The lowercase text binds to the same Text property as elsewhere, because Visual Basic
        ' names are case-insensitive. Row 11 therefore behaves exactly like the other rows.
        frmMain.txtHfMhz11.text = gstrStripMhz
        frmMain.txtHfKhz11.text = gstrStripKhz
        frmMain.txtHfHz11.text = gstrStripHz
        frmMain.cboHf11.Text = gstrMode
    End Sub
    Public Sub PopulateHf12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 12 uses the same lowercase spelling as row 11, with the same effect.
        frmMain.txtHfMhz12.text = gstrStripMhz
        frmMain.txtHfKhz12.text = gstrStripKhz
        frmMain.txtHfHz12.text = gstrStripHz
        frmMain.cboHf12.Text = gstrMode
    End Sub
    Public Sub PopulateHf13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' In row 13, a second call with the shared strings unchanged leaves the row as it was.
        frmMain.txtHfMhz13.Text = gstrStripMhz
        frmMain.txtHfKhz13.Text = gstrStripKhz
        frmMain.txtHfHz13.Text = gstrStripHz
        frmMain.cboHf13.Text = gstrMode
    End Sub
    Public Sub PopulateHf14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 14 copies in the fixed order Mhz, Khz, Hz, then mode.
        frmMain.txtHfMhz14.Text = gstrStripMhz
        frmMain.txtHfKhz14.Text = gstrStripKhz
        frmMain.txtHfHz14.Text = gstrStripHz
        frmMain.cboHf14.Text = gstrMode
    End Sub
    Public Sub PopulateHf15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 15 is the last row cleared before the mid-way Refresh in ClearAllHf.
        frmMain.txtHfMhz15.Text = gstrStripMhz
        frmMain.txtHfKhz15.Text = gstrStripKhz
        frmMain.txtHfHz15.Text = gstrStripHz
        frmMain.cboHf15.Text = gstrMode
    End Sub
    Public Sub PopulateHf16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 16 is the first row cleared after that mid-way Refresh.
        frmMain.txtHfMhz16.Text = gstrStripMhz
        frmMain.txtHfKhz16.Text = gstrStripKhz
        frmMain.txtHfHz16.Text = gstrStripHz
        frmMain.cboHf16.Text = gstrMode
    End Sub
    Public Sub PopulateHf17(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.txtHfMhz17.Text = gstrStripMhz
        frmMain.txtHfKhz17.Text = gstrStripKhz
        frmMain.txtHfHz17.Text = gstrStripHz
        frmMain.cboHf17.Text = gstrMode
    End Sub
    Public Sub PopulateHf18(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 18 fills only its own controls. Filling several rows with different values means
        ' changing the shared strings between calls.
        frmMain.txtHfMhz18.Text = gstrStripMhz
        frmMain.txtHfKhz18.Text = gstrStripKhz
        frmMain.txtHfHz18.Text = gstrStripHz
        frmMain.cboHf18.Text = gstrMode
    End Sub
    Public Sub PopulateHf19(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.txtHfMhz19.Text = gstrStripMhz
        frmMain.txtHfKhz19.Text = gstrStripKhz
        frmMain.txtHfHz19.Text = gstrStripHz
        frmMain.cboHf19.Text = gstrMode
    End Sub
    Public Sub PopulateHf20(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 20 is set from the same four strings; there are no per-row copies of the values.
        frmMain.txtHfMhz20.Text = gstrStripMhz
        frmMain.txtHfKhz20.Text = gstrStripKhz
        frmMain.txtHfHz20.Text = gstrStripHz
        frmMain.cboHf20.Text = gstrMode
    End Sub
    Public Sub PopulateHf21(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.txtHfMhz21.Text = gstrStripMhz
        frmMain.txtHfKhz21.Text = gstrStripKhz
        frmMain.txtHfHz21.Text = gstrStripHz
        frmMain.cboHf21.Text = gstrMode
    End Sub
    Public Sub PopulateHf22(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 22 follows the same order of assignments as every other row.
        frmMain.txtHfMhz22.Text = gstrStripMhz
        frmMain.txtHfKhz22.Text = gstrStripKhz
        frmMain.txtHfHz22.Text = gstrStripHz
        frmMain.cboHf22.Text = gstrMode
    End Sub
    Public Sub PopulateHf23(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.txtHfMhz23.Text = gstrStripMhz
        frmMain.txtHfKhz23.Text = gstrStripKhz
        frmMain.txtHfHz23.Text = gstrStripHz
        frmMain.cboHf23.Text = gstrMode
    End Sub
    Public Sub PopulateHf24(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' In row 24, running ClearAllHf afterwards blanks this row along with all the others.
        frmMain.txtHfMhz24.Text = gstrStripMhz
        frmMain.txtHfKhz24.Text = gstrStripKhz
        frmMain.txtHfHz24.Text = gstrStripHz
        frmMain.cboHf24.Text = gstrMode
    End Sub
    Public Sub PopulateHf25(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.txtHfMhz25.Text = gstrStripMhz
        frmMain.txtHfKhz25.Text = gstrStripKhz
        frmMain.txtHfHz25.Text = gstrStripHz
        frmMain.cboHf25.Text = gstrMode
    End Sub
    Public Sub PopulateHf26(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 26 keeps the copy order used in rows 01 to 25.
        frmMain.txtHfMhz26.Text = gstrStripMhz
        frmMain.txtHfKhz26.Text = gstrStripKhz
        frmMain.txtHfHz26.Text = gstrStripHz
        frmMain.cboHf26.Text = gstrMode
    End Sub
    Public Sub PopulateHf27(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.txtHfMhz27.Text = gstrStripMhz
        frmMain.txtHfKhz27.Text = gstrStripKhz
        frmMain.txtHfHz27.Text = gstrStripHz
        frmMain.cboHf27.Text = gstrMode
    End Sub
    Public Sub PopulateHf28(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 28 follows the same pattern as the rows before it.
        frmMain.txtHfMhz28.Text = gstrStripMhz
        frmMain.txtHfKhz28.Text = gstrStripKhz
        frmMain.txtHfHz28.Text = gstrStripHz
        frmMain.cboHf28.Text = gstrMode
    End Sub
    Public Sub PopulateHf29(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Row 29 is the last row. There is no row 30 here or in ClearAllHf, so an extra row needs
        ' new controls, a new sub and four more lines in ClearAllHf.
        frmMain.txtHfMhz29.Text = gstrStripMhz
        frmMain.txtHfKhz29.Text = gstrStripKhz
        frmMain.txtHfHz29.Text = gstrStripHz
        frmMain.cboHf29.Text = gstrMode
    End Sub
End Module
