''' <summary>
''' Decodes one saved line, already placed in gstrLoadLine, into the same shared frequency and mode
''' globals that the serial parse routines fill, using the identical 12-character layout from
''' character 6.
''' </summary>
Module modParseLoadString
    Sub ParseLoadAllPoints(sender As System.Object, e As System.EventArgs)
        System.Threading.Thread.Sleep(100)
        gstrStripFreqAndMode = Mid(gstrLoadLine, 6, 12)
        gstrStripMode = Right(gstrStripFreqAndMode, 1)
        gstrStripGhz = Left(gstrStripFreqAndMode, 2)
        gstrStripMhz = Mid(gstrStripFreqAndMode, 3, 3)
        gstrStripKhz = Mid(gstrStripFreqAndMode, 6, 3)
        gstrStripHz = Mid(gstrStripFreqAndMode, 9, 3)

        ' An unlisted mode digit leaves gstrMode from the previous line, so a row can inherit an
        ' earlier mode.
        If gstrStripMode = "1" Then
            gstrMode = "LSB"
        ElseIf gstrStripMode = "2" Then
            gstrMode = "USB"
        ElseIf gstrStripMode = "3" Then
            gstrMode = "CW"
        ElseIf gstrStripMode = "4" Then
            gstrMode = "FM"
        ElseIf gstrStripMode = "5" Then
            gstrMode = "AM"
        ElseIf gstrStripMode = "6" Then
            gstrMode = "FSK"
        ElseIf gstrStripMode = "7" Then
            gstrMode = "CW-R"
        ElseIf gstrStripMode = "9" Then
            gstrMode = "FSK-R"
        End If
    End Sub
End Module
