''' <summary>
''' Each AssembleXxxNn sub fills the shared gstr globals from one preset row on frmMain and leaves
''' the finished command in gstrNewFreqAndMode for the caller to read. Because every sub writes the
''' same globals, only the most recent call's command is kept. The sender and e parameters are never
''' read; they only let the subs match an event handler signature.
''' </summary>
Module mod_AssembleAmString
    ''' <summary>
    ''' HF preset 1. The AS prefix is "AS" plus a band digit (0 for HF, 1 for VHF, 2 for UHF, 3 for
    ''' GHz) plus two digits equal to the preset number minus one, so this preset uses 00.
    ''' </summary>
    Public Sub AssembleHf01(sender As Object, e As EventArgs)
        gstrAsCmd = "AS000" 'Create command prefix for VFO A
        ' The HF, VHF and UHF presets have no GHz field, so the GHz part is fixed at two zeros.
        gstrNewGhz = "00"
        ' The MHz, kHz and Hz texts are used exactly as typed, with no trimming, padding or digit
        ' check. A field with fewer digits than expected shifts everything after it in the
        ' command.
        gstrNewMhz = frmMain.txtHfMhz01.Text
        gstrNewKhz = frmMain.txtHfKhz01.Text
        gstrNewHz = frmMain.txtHfHz01.Text
        ' This must be one of the names ModeConversion knows, or the previous mode digit is
        ' reused.
        gstrNewMode = frmMain.cboHf01.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create radio command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 2, index 01 in the prefix.
    ''' </summary>
    Public Sub AssembleHf02(sender As Object, e As EventArgs)
        gstrAsCmd = "AS001" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz02.Text
        gstrNewKhz = frmMain.txtHfKhz02.Text
        gstrNewHz = frmMain.txtHfHz02.Text
        gstrNewMode = frmMain.cboHf02.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 3, index 02.
    ''' </summary>
    Public Sub AssembleHf03(sender As Object, e As EventArgs)
        gstrAsCmd = "AS002" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz03.Text
        gstrNewKhz = frmMain.txtHfKhz03.Text
        gstrNewHz = frmMain.txtHfHz03.Text
        gstrNewMode = frmMain.cboHf03.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 4, index 03.
    ''' </summary>
    Public Sub AssembleHf04(sender As Object, e As EventArgs)
        gstrAsCmd = "AS003" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz04.Text
        gstrNewKhz = frmMain.txtHfKhz04.Text
        gstrNewHz = frmMain.txtHfHz04.Text
        gstrNewMode = frmMain.cboHf04.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 5, index 04.
    ''' </summary>
    Public Sub AssembleHf05(sender As Object, e As EventArgs)
        gstrAsCmd = "AS004" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz05.Text
        gstrNewKhz = frmMain.txtHfKhz05.Text
        gstrNewHz = frmMain.txtHfHz05.Text
        gstrNewMode = frmMain.cboHf05.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 6, index 05.
    ''' </summary>
    Public Sub AssembleHf06(sender As Object, e As EventArgs)
        gstrAsCmd = "AS005" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz06.Text
        gstrNewKhz = frmMain.txtHfKhz06.Text
        gstrNewHz = frmMain.txtHfHz06.Text
        gstrNewMode = frmMain.cboHf06.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 7, index 06.
    ''' </summary>
    Public Sub AssembleHf07(sender As Object, e As EventArgs)
        gstrAsCmd = "AS006" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz07.Text
        gstrNewKhz = frmMain.txtHfKhz07.Text
        gstrNewHz = frmMain.txtHfHz07.Text
        gstrNewMode = frmMain.cboHf07.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 8, index 07.
    ''' </summary>
    Public Sub AssembleHf08(sender As Object, e As EventArgs)
        gstrAsCmd = "AS007" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz08.Text
        gstrNewKhz = frmMain.txtHfKhz08.Text
        gstrNewHz = frmMain.txtHfHz08.Text
        gstrNewMode = frmMain.cboHf08.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 9, index 08.
    ''' </summary>
    Public Sub AssembleHf09(sender As Object, e As EventArgs)
        gstrAsCmd = "AS008" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz09.Text
        gstrNewKhz = frmMain.txtHfKhz09.Text
        gstrNewHz = frmMain.txtHfHz09.Text
        gstrNewMode = frmMain.cboHf09.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 10, index 09.
    ''' </summary>
    Public Sub AssembleHf10(sender As Object, e As EventArgs)
        gstrAsCmd = "AS009" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz10.Text
        gstrNewKhz = frmMain.txtHfKhz10.Text
        gstrNewHz = frmMain.txtHfHz10.Text
        gstrNewMode = frmMain.cboHf10.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 11, index 10; from here on the index is two digits.
    ''' </summary>
    Public Sub AssembleHf11(sender As Object, e As EventArgs)
        gstrAsCmd = "AS010" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz11.Text
        gstrNewKhz = frmMain.txtHfKhz11.Text
        gstrNewHz = frmMain.txtHfHz11.Text
        gstrNewMode = frmMain.cboHf11.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 12, index 11.
    ''' </summary>
    Public Sub AssembleHf12(sender As Object, e As EventArgs)
        gstrAsCmd = "AS011" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz12.Text
        gstrNewKhz = frmMain.txtHfKhz12.Text
        gstrNewHz = frmMain.txtHfHz12.Text
        gstrNewMode = frmMain.cboHf12.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 13, index 12.
    ''' </summary>
    Public Sub AssembleHf13(sender As Object, e As EventArgs)
        gstrAsCmd = "AS012" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz13.Text
        gstrNewKhz = frmMain.txtHfKhz13.Text
        gstrNewHz = frmMain.txtHfHz13.Text
        gstrNewMode = frmMain.cboHf13.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 14, index 13.
    ''' </summary>
    Public Sub AssembleHf14(sender As Object, e As EventArgs)
        gstrAsCmd = "AS013" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz14.Text
        gstrNewKhz = frmMain.txtHfKhz14.Text
        gstrNewHz = frmMain.txtHfHz14.Text
        gstrNewMode = frmMain.cboHf14.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 15, index 14.
    ''' </summary>
    Public Sub AssembleHf15(sender As Object, e As EventArgs)
        gstrAsCmd = "AS014" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz15.Text
        gstrNewKhz = frmMain.txtHfKhz15.Text
        gstrNewHz = frmMain.txtHfHz15.Text
        gstrNewMode = frmMain.cboHf15.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 16, index 15.
    ''' </summary>
    Public Sub AssembleHf16(sender As Object, e As EventArgs)
        gstrAsCmd = "AS015" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz16.Text
        gstrNewKhz = frmMain.txtHfKhz16.Text
        gstrNewHz = frmMain.txtHfHz16.Text
        gstrNewMode = frmMain.cboHf16.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 17, index 16.
    ''' </summary>
    Public Sub AssembleHf17(sender As Object, e As EventArgs)
        gstrAsCmd = "AS016" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz17.Text
        gstrNewKhz = frmMain.txtHfKhz17.Text
        gstrNewHz = frmMain.txtHfHz17.Text
        gstrNewMode = frmMain.cboHf17.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 18, index 17.
    ''' </summary>
    Public Sub AssembleHf18(sender As Object, e As EventArgs)
        gstrAsCmd = "AS017" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz18.Text
        gstrNewKhz = frmMain.txtHfKhz18.Text
        gstrNewHz = frmMain.txtHfHz18.Text
        gstrNewMode = frmMain.cboHf18.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 19, index 18.
    ''' </summary>
    Public Sub AssembleHf19(sender As Object, e As EventArgs)
        gstrAsCmd = "AS018" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz19.Text
        gstrNewKhz = frmMain.txtHfKhz19.Text
        gstrNewHz = frmMain.txtHfHz19.Text
        gstrNewMode = frmMain.cboHf19.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 20, index 19.
    ''' </summary>
    Public Sub AssembleHf20(sender As Object, e As EventArgs)
        gstrAsCmd = "AS019" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz20.Text
        gstrNewKhz = frmMain.txtHfKhz20.Text
        gstrNewHz = frmMain.txtHfHz20.Text
        gstrNewMode = frmMain.cboHf20.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 21, index 20.
    ''' </summary>
    Public Sub AssembleHf21(sender As Object, e As EventArgs)
        gstrAsCmd = "AS020" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz21.Text
        gstrNewKhz = frmMain.txtHfKhz21.Text
        gstrNewHz = frmMain.txtHfHz21.Text
        gstrNewMode = frmMain.cboHf21.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 22, index 21.
    ''' </summary>
    Public Sub AssembleHf22(sender As Object, e As EventArgs)
        gstrAsCmd = "AS021" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz22.Text
        gstrNewKhz = frmMain.txtHfKhz22.Text
        gstrNewHz = frmMain.txtHfHz22.Text
        gstrNewMode = frmMain.cboHf22.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 23, index 22.
    ''' </summary>
    Public Sub AssembleHf23(sender As Object, e As EventArgs)
        gstrAsCmd = "AS022" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz23.Text
        gstrNewKhz = frmMain.txtHfKhz23.Text
        gstrNewHz = frmMain.txtHfHz23.Text
        gstrNewMode = frmMain.cboHf23.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 24, index 23.
    ''' </summary>
    Public Sub AssembleHf24(sender As Object, e As EventArgs)
        gstrAsCmd = "AS023" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz24.Text
        gstrNewKhz = frmMain.txtHfKhz24.Text
        gstrNewHz = frmMain.txtHfHz24.Text
        gstrNewMode = frmMain.cboHf24.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 25, index 24.
    ''' </summary>
    Public Sub AssembleHf25(sender As Object, e As EventArgs)
        gstrAsCmd = "AS024" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz25.Text
        gstrNewKhz = frmMain.txtHfKhz25.Text
        gstrNewHz = frmMain.txtHfHz25.Text
        gstrNewMode = frmMain.cboHf25.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 26, index 25.
    ''' </summary>
    Public Sub AssembleHf26(sender As Object, e As EventArgs)
        gstrAsCmd = "AS025" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz26.Text
        gstrNewKhz = frmMain.txtHfKhz26.Text
        gstrNewHz = frmMain.txtHfHz26.Text
        gstrNewMode = frmMain.cboHf26.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 27, index 26.
    ''' </summary>
    Public Sub AssembleHf27(sender As Object, e As EventArgs)
        gstrAsCmd = "AS026" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz27.Text
        gstrNewKhz = frmMain.txtHfKhz27.Text
        gstrNewHz = frmMain.txtHfHz27.Text
        gstrNewMode = frmMain.cboHf27.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 28, index 27.
    ''' </summary>
    Public Sub AssembleHf28(sender As Object, e As EventArgs)
        gstrAsCmd = "AS027" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz28.Text
        gstrNewKhz = frmMain.txtHfKhz28.Text
        gstrNewHz = frmMain.txtHfHz28.Text
        gstrNewMode = frmMain.cboHf28.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' HF preset 29, index 28, the last HF preset in this module.
    ''' </summary>
    Public Sub AssembleHf29(sender As Object, e As EventArgs)
        gstrAsCmd = "AS028" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtHfMhz29.Text
        gstrNewKhz = frmMain.txtHfKhz29.Text
        gstrNewHz = frmMain.txtHfHz29.Text
        gstrNewMode = frmMain.cboHf29.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 1. The band digit becomes 1 and the index starts again at 00. Otherwise it is
    ''' built like the HF presets, with the GHz part fixed at "00".
    ''' </summary>
    Public Sub AssembleVhf01(sender As Object, e As EventArgs)
        gstrAsCmd = "AS100" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz01.Text
        gstrNewKhz = frmMain.txtVhfKhz01.Text
        gstrNewHz = frmMain.txtVhfHz01.Text
        gstrNewMode = frmMain.cboVhf01.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 2, index 01.
    ''' </summary>
    Public Sub AssembleVhf02(sender As Object, e As EventArgs)
        gstrAsCmd = "AS101" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz02.Text
        gstrNewKhz = frmMain.txtVhfKhz02.Text
        gstrNewHz = frmMain.txtVhfHz02.Text
        gstrNewMode = frmMain.cboVhf02.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 3, index 02.
    ''' </summary>
    Public Sub AssembleVhf03(sender As Object, e As EventArgs)
        gstrAsCmd = "AS102" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz03.Text
        gstrNewKhz = frmMain.txtVhfKhz03.Text
        gstrNewHz = frmMain.txtVhfHz03.Text
        gstrNewMode = frmMain.cboVhf03.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 4, index 03.
    ''' </summary>
    Public Sub AssembleVhf04(sender As Object, e As EventArgs)
        gstrAsCmd = "AS103" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz04.Text
        gstrNewKhz = frmMain.txtVhfKhz04.Text
        gstrNewHz = frmMain.txtVhfHz04.Text
        gstrNewMode = frmMain.cboVhf04.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 5, index 04.
    ''' </summary>
    Public Sub AssembleVhf05(sender As Object, e As EventArgs)
        gstrAsCmd = "AS104" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz05.Text
        gstrNewKhz = frmMain.txtVhfKhz05.Text
        gstrNewHz = frmMain.txtVhfHz05.Text
        gstrNewMode = frmMain.cboVhf05.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 6, index 05.
    ''' </summary>
    Public Sub AssembleVhf06(sender As Object, e As EventArgs)
        gstrAsCmd = "AS105" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz06.Text
        gstrNewKhz = frmMain.txtVhfKhz06.Text
        gstrNewHz = frmMain.txtVhfHz06.Text
        gstrNewMode = frmMain.cboVhf06.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 7, index 06.
    ''' </summary>
    Public Sub AssembleVhf07(sender As Object, e As EventArgs)
        gstrAsCmd = "AS106" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz07.Text
        gstrNewKhz = frmMain.txtVhfKhz07.Text
        gstrNewHz = frmMain.txtVhfHz07.Text
        gstrNewMode = frmMain.cboVhf07.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 8, index 07.
    ''' </summary>
    Public Sub AssembleVhf08(sender As Object, e As EventArgs)
        gstrAsCmd = "AS107" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz08.Text
        gstrNewKhz = frmMain.txtVhfKhz08.Text
        gstrNewHz = frmMain.txtVhfHz08.Text
        gstrNewMode = frmMain.cboVhf08.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' VHF preset 9, index 08, the last VHF preset.
    ''' </summary>
    Public Sub AssembleVhf09(sender As Object, e As EventArgs)
        gstrAsCmd = "AS108" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtVhfMhz09.Text
        gstrNewKhz = frmMain.txtVhfKhz09.Text
        gstrNewHz = frmMain.txtVhfHz09.Text
        gstrNewMode = frmMain.cboVhf09.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 1. The band digit becomes 2 and the index restarts at 00, with the GHz part still
    ''' fixed at "00".
    ''' </summary>
    Public Sub AssembleUhf01(sender As Object, e As EventArgs)
        gstrAsCmd = "AS200" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz01.Text
        gstrNewKhz = frmMain.txtUhfKhz01.Text
        gstrNewHz = frmMain.txtUhfHz01.Text
        gstrNewMode = frmMain.cboUhf01.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 2, index 01.
    ''' </summary>
    Public Sub AssembleUhf02(sender As Object, e As EventArgs)
        gstrAsCmd = "AS201" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz02.Text
        gstrNewKhz = frmMain.txtUhfKhz02.Text
        gstrNewHz = frmMain.txtUhfHz02.Text
        gstrNewMode = frmMain.cboUhf02.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 3, index 02.
    ''' </summary>
    Public Sub AssembleUhf03(sender As Object, e As EventArgs)
        gstrAsCmd = "AS202" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz03.Text
        gstrNewKhz = frmMain.txtUhfKhz03.Text
        gstrNewHz = frmMain.txtUhfHz03.Text
        gstrNewMode = frmMain.cboUhf03.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 4, index 03.
    ''' </summary>
    Public Sub AssembleUhf04(sender As Object, e As EventArgs)
        gstrAsCmd = "AS203" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz04.Text
        gstrNewKhz = frmMain.txtUhfKhz04.Text
        gstrNewHz = frmMain.txtUhfHz04.Text
        gstrNewMode = frmMain.cboUhf04.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 5, index 04.
    ''' </summary>
    Public Sub AssembleUhf05(sender As Object, e As EventArgs)
        gstrAsCmd = "AS204" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz05.Text
        gstrNewKhz = frmMain.txtUhfKhz05.Text
        gstrNewHz = frmMain.txtUhfHz05.Text
        gstrNewMode = frmMain.cboUhf05.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 6, index 05.
    ''' </summary>
    Public Sub AssembleUhf06(sender As Object, e As EventArgs)
        gstrAsCmd = "AS205" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz06.Text
        gstrNewKhz = frmMain.txtUhfKhz06.Text
        gstrNewHz = frmMain.txtUhfHz06.Text
        gstrNewMode = frmMain.cboUhf06.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 7, index 06.
    ''' </summary>
    Public Sub AssembleUhf07(sender As Object, e As EventArgs)
        gstrAsCmd = "AS206" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz07.Text
        gstrNewKhz = frmMain.txtUhfKhz07.Text
        gstrNewHz = frmMain.txtUhfHz07.Text
        gstrNewMode = frmMain.cboUhf07.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 8, index 07.
    ''' </summary>
    Public Sub AssembleUhf08(sender As Object, e As EventArgs)
        gstrAsCmd = "AS207" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz08.Text
        gstrNewKhz = frmMain.txtUhfKhz08.Text
        gstrNewHz = frmMain.txtUhfHz08.Text
        gstrNewMode = frmMain.cboUhf08.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' UHF preset 9, index 08, the last UHF preset.
    ''' </summary>
    Public Sub AssembleUhf09(sender As Object, e As EventArgs)
        gstrAsCmd = "AS208" 'Create command prefix for VFO A
        gstrNewGhz = "00"
        gstrNewMhz = frmMain.txtUhfMhz09.Text
        gstrNewKhz = frmMain.txtUhfKhz09.Text
        gstrNewHz = frmMain.txtUhfHz09.Text
        gstrNewMode = frmMain.cboUhf09.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 1. The band digit becomes 3 and the index restarts at 00.
    ''' </summary>
    Public Sub AssembleGhz01(sender As Object, e As EventArgs)
        gstrAsCmd = "AS300" 'Create command prefix for VFO A
        ' Unlike the lower bands, the GHz part comes from a text box and is also inserted as
        ' typed. It should hold two digits so the fields after it stay in place.
        gstrNewGhz = frmMain.txtGhzGhz01.Text
        gstrNewMhz = frmMain.txtGhzMhz01.Text
        gstrNewKhz = frmMain.txtGhzKhz01.Text
        gstrNewHz = frmMain.txtGhzHz01.Text
        gstrNewMode = frmMain.cboGhz01.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 2, index 01.
    ''' </summary>
    Public Sub AssembleGhz02(sender As Object, e As EventArgs)
        gstrAsCmd = "AS301" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz02.Text
        gstrNewMhz = frmMain.txtGhzMhz02.Text
        gstrNewKhz = frmMain.txtGhzKhz02.Text
        gstrNewHz = frmMain.txtGhzHz02.Text
        gstrNewMode = frmMain.cboGhz02.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 3, index 02.
    ''' </summary>
    Public Sub AssembleGhz03(sender As Object, e As EventArgs)
        gstrAsCmd = "AS302" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz03.Text
        gstrNewMhz = frmMain.txtGhzMhz03.Text
        gstrNewKhz = frmMain.txtGhzKhz03.Text
        gstrNewHz = frmMain.txtGhzHz03.Text
        gstrNewMode = frmMain.cboGhz03.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 4, index 03.
    ''' </summary>
    Public Sub AssembleGhz04(sender As Object, e As EventArgs)
        gstrAsCmd = "AS303" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz04.Text
        gstrNewMhz = frmMain.txtGhzMhz04.Text
        gstrNewKhz = frmMain.txtGhzKhz04.Text
        gstrNewHz = frmMain.txtGhzHz04.Text
        gstrNewMode = frmMain.cboGhz04.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 5, index 04.
    ''' </summary>
    Public Sub AssembleGhz05(sender As Object, e As EventArgs)
        gstrAsCmd = "AS304" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz05.Text
        gstrNewMhz = frmMain.txtGhzMhz05.Text
        gstrNewKhz = frmMain.txtGhzKhz05.Text
        gstrNewHz = frmMain.txtGhzHz05.Text
        gstrNewMode = frmMain.cboGhz05.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 6, index 05.
    ''' </summary>
    Public Sub AssembleGhz06(sender As Object, e As EventArgs)
        gstrAsCmd = "AS305" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz06.Text
        gstrNewMhz = frmMain.txtGhzMhz06.Text
        gstrNewKhz = frmMain.txtGhzKhz06.Text
        gstrNewHz = frmMain.txtGhzHz06.Text
        gstrNewMode = frmMain.cboGhz06.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 7, index 06.
    ''' </summary>
    Public Sub AssembleGhz07(sender As Object, e As EventArgs)
        gstrAsCmd = "AS306" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz07.Text
        gstrNewMhz = frmMain.txtGhzMhz07.Text
        gstrNewKhz = frmMain.txtGhzKhz07.Text
        gstrNewHz = frmMain.txtGhzHz07.Text
        gstrNewMode = frmMain.cboGhz07.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 8, index 07.
    ''' </summary>
    Public Sub AssembleGhz08(sender As Object, e As EventArgs)
        gstrAsCmd = "AS307" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz08.Text
        gstrNewMhz = frmMain.txtGhzMhz08.Text
        gstrNewKhz = frmMain.txtGhzKhz08.Text
        gstrNewHz = frmMain.txtGhzHz08.Text
        gstrNewMode = frmMain.cboGhz08.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' GHz preset 9, index 08, the last GHz preset.
    ''' </summary>
    Public Sub AssembleGhz09(sender As Object, e As EventArgs)
        gstrAsCmd = "AS308" 'Create command prefix for VFO A
        gstrNewGhz = frmMain.txtGhzGhz09.Text
        gstrNewMhz = frmMain.txtGhzMhz09.Text
        gstrNewKhz = frmMain.txtGhzKhz09.Text
        gstrNewHz = frmMain.txtGhzHz09.Text
        gstrNewMode = frmMain.cboGhz09.Text

        'Convert text 'mode' to digit 'mode'
        Call ModeConversion()

        'Create TS-2000 radio Auto Information (AI) command string
        gstrNewFreqAndMode = gstrAsCmd & gstrNewGhz & gstrNewMhz & gstrNewKhz & gstrNewHz & gstrNewModeDigit & ";"
    End Sub


    ''' <summary>
    ''' Maps the mode name in gstrNewMode to the single digit in gstrNewModeDigit that ends every AS
    ''' command. It must run after gstrNewMode is set and before the command string is joined. If
    ''' the name matches none of the branches, nothing is assigned, so gstrNewModeDigit keeps the
    ''' digit from the last preset that was assembled. That means an empty or unknown mode silently
    ''' reuses an earlier preset's mode.
    ''' </summary>
    Private Sub ModeConversion()
        ' The names are compared as whole strings, so each combo box text must be exactly one of
        ' the names below, such as "CW-R" with its hyphen.
        Try
            'Convert the text 'mode' that the user selects to the digit 'mode' that the TS-2000 radio will understand
            If gstrNewMode = "LSB" Then
                gstrNewModeDigit = "1"
            ElseIf gstrNewMode = "USB" Then
                gstrNewModeDigit = "2"
            ElseIf gstrNewMode = "CW" Then
                gstrNewModeDigit = "3"
            ElseIf gstrNewMode = "FM" Then
                gstrNewModeDigit = "4"
            ElseIf gstrNewMode = "AM" Then
                gstrNewModeDigit = "5"
            ElseIf gstrNewMode = "FSK" Then
                gstrNewModeDigit = "6"
            ElseIf gstrNewMode = "CW-R" Then
                gstrNewModeDigit = "7"
            ElseIf gstrNewMode = "FSK-R" Then
                ' The digits run 1 to 7 and then 9. No name in this list produces 8.
                gstrNewModeDigit = "9"
            End If
        Catch ex As Exception
            ' After this message the sub simply returns with gstrNewModeDigit unchanged, and the
            ' caller still builds and stores the command.
            MessageBox.Show("Error message...", ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Module
