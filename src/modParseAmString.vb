''' <summary>
''' Queries the radio over frmMain's serial port and decodes its reply into the shared globals. Each
''' routine opens the port if needed, writes gstrAsCmd, waits, and reads whatever has been buffered.
''' It then slices a 12-character frequency-and-mode field starting at character 6, maps the
''' trailing mode digit to a name and closes the port again. The four routines differ only in wait
''' time: the HF one uses gintParseTiming and the others a fixed 150 ms. Callers then copy the
''' globals onto the form.
''' </summary>
Module modParseAmString
    ''' <summary>
    ''' The sender and e arguments are never read; the result is left only in the gstrStrip globals
    ''' and gstrMode.
    ''' </summary>
    Sub ParseHfPoints(sender As System.Object, e As System.EventArgs)
        ' Opening a SerialPort that is already open throws, hence the check.
        If frmMain.sPort.IsOpen Then
        Else
            frmMain.sPort.Open()
        End If
        frmMain.sPort.Write(gstrAsCmd)
        ' The wait must cover the whole reply, because ReadExisting returns only the characters
        ' buffered so far; a partial reply yields short or empty fields rather than an error.
        Threading.Thread.Sleep(gintParseTiming)
        gstrResponse = frmMain.sPort.ReadExisting()
        ' Mid is 1-based and tolerates short input, so characters 1 to 5 are skipped. For the
        ' field "001452300002" this gives GHz "00", MHz "145", kHz "230", Hz "000" and mode digit
        ' "2", which maps to USB.
        gstrStripFreqAndMode = Mid(gstrResponse, 6, 12)
        gstrStripMode = Right(gstrStripFreqAndMode, 1)
        gstrStripGhz = Left(gstrStripFreqAndMode, 2)
        gstrStripMhz = Mid(gstrStripFreqAndMode, 3, 3)
        gstrStripKhz = Mid(gstrStripFreqAndMode, 6, 3)
        gstrStripHz = Mid(gstrStripFreqAndMode, 9, 3)
        ' A digit outside this list, such as "8" or an empty string, leaves gstrMode holding the
        ' previous mode.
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
        ' Closing here means every call runs its own full open, write, read and close cycle.
        If frmMain.sPort.IsOpen Then
            frmMain.sPort.Close()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ParseHfPoints, but with a fixed 150 ms wait instead of gintParseTiming.
    ''' </summary>
    Sub ParseVhfPoints(sender As System.Object, e As System.EventArgs)
        If frmMain.sPort.IsOpen Then
        Else
            frmMain.sPort.Open()
        End If
        frmMain.sPort.Write(gstrAsCmd)
        Threading.Thread.Sleep(150)
        gstrResponse = frmMain.sPort.ReadExisting()
        gstrStripFreqAndMode = Mid(gstrResponse, 6, 12)
        gstrStripMode = Right(gstrStripFreqAndMode, 1)
        gstrStripGhz = Left(gstrStripFreqAndMode, 2)
        gstrStripMhz = Mid(gstrStripFreqAndMode, 3, 3)
        gstrStripKhz = Mid(gstrStripFreqAndMode, 6, 3)
        gstrStripHz = Mid(gstrStripFreqAndMode, 9, 3)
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
        If frmMain.sPort.IsOpen Then
            frmMain.sPort.Close()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Identical to ParseVhfPoints, including the fixed 150 ms wait.
    ''' </summary>
    Sub ParseUhfPoints(sender As System.Object, e As System.EventArgs)
        If frmMain.sPort.IsOpen Then
        Else
            frmMain.sPort.Open()
        End If
        frmMain.sPort.Write(gstrAsCmd)
        Threading.Thread.Sleep(150)
        gstrResponse = frmMain.sPort.ReadExisting()
        gstrStripFreqAndMode = Mid(gstrResponse, 6, 12)
        gstrStripMode = Right(gstrStripFreqAndMode, 1)
        gstrStripGhz = Left(gstrStripFreqAndMode, 2)
        gstrStripMhz = Mid(gstrStripFreqAndMode, 3, 3)
        gstrStripKhz = Mid(gstrStripFreqAndMode, 6, 3)
        gstrStripHz = Mid(gstrStripFreqAndMode, 9, 3)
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
        If frmMain.sPort.IsOpen Then
            frmMain.sPort.Close()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Identical to ParseVhfPoints; the parsed fields are what the PopulateGhz routines copy into
    ''' the GHz rows.
    ''' </summary>
    Sub ParseGhzPoints(sender As System.Object, e As System.EventArgs)
        If frmMain.sPort.IsOpen Then
        Else
            frmMain.sPort.Open()
        End If
        frmMain.sPort.Write(gstrAsCmd)
        Threading.Thread.Sleep(150)
        gstrResponse = frmMain.sPort.ReadExisting()
        gstrStripFreqAndMode = Mid(gstrResponse, 6, 12)
        gstrStripMode = Right(gstrStripFreqAndMode, 1)
        gstrStripGhz = Left(gstrStripFreqAndMode, 2)
        gstrStripMhz = Mid(gstrStripFreqAndMode, 3, 3)
        gstrStripKhz = Mid(gstrStripFreqAndMode, 6, 3)
        gstrStripHz = Mid(gstrStripFreqAndMode, 9, 3)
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
        If frmMain.sPort.IsOpen Then
            frmMain.sPort.Close()
        Else
        End If
    End Sub
End Module
