''' <summary>
''' The band pages' rows and the radio's AS lines for them, with test values that differ from row
''' to row and from one call to the next.
''' </summary>
Friend Module Bands
    Friend ReadOnly Names As String() = {"Hf", "Vhf", "Uhf", "Ghz"}
    Private ReadOnly modes As New Dictionary(Of Char, String) From {
        {"1"c, "LSB"}, {"2"c, "USB"}, {"3"c, "CW"}, {"4"c, "FM"}, {"5"c, "AM"}, {"6"c, "FSK"}, {"7"c, "CW-R"}, {"9"c, "FSK-R"}}
    Private seed As Integer

    ''' <summary>The AS prefix of each point of the band: AS, the band digit and the point's index.</summary>
    Friend Function Prefixes(band As String) As String()
        Return Enumerable.Range(0, If(band = "Hf", 29, 9)).Select(Function(n) "AS" & Array.IndexOf(Names, band) & n.ToString("00")).ToArray()
    End Function

    ''' <summary>A new AS line for each point of the band, as the radio stores them.</summary>
    Friend Function NewLines(band As String) As String()
        seed += 1
        Return Prefixes(band).Select(
            Function(prefix, n) prefix & If(band = "Ghz", (1 + n Mod 2).ToString("00"), "00") &
                                ((n * 7 + seed) Mod 1000).ToString("000") & ((n * 37 + seed) Mod 1000).ToString("000") &
                                (seed Mod 1000).ToString("000") & "12345679"((n + seed) Mod 8) & ";").ToArray()
    End Function

    Private Function Row(band As String, n As Integer) As Control()
        Return (From name In {"txt" & band & "Ghz", "txt" & band & "Mhz", "txt" & band & "Khz", "txt" & band & "Hz", "cbo" & band}
                Select Field(name & n.ToString("00"))).Where(Function(c) c IsNot Nothing).ToArray()
    End Function

    ''' <summary>What a row shows for an AS line: its frequency fields and the mode's name.</summary>
    Friend Function Shown(band As String, line As String) As String()
        Dim fields = {line.Substring(5, 2), line.Substring(7, 3), line.Substring(10, 3), line.Substring(13, 3), modes(line(16))}
        Return If(band = "Ghz", fields, fields.Skip(1).ToArray())
    End Function

    Friend Sub Type(band As String, lines As String())
        For n = 1 To lines.Length
            Dim values = Shown(band, lines(n - 1))
            Dim controls = Row(band, n)
            For i = 0 To controls.Length - 1
                controls(i).Text = values(i)
            Next
        Next
    End Sub

    ''' <summary>The texts of each row of the band's page.</summary>
    Friend Function Rows(band As String) As String()()
        Return Prefixes(band).Select(Function(prefix, n) Row(band, n + 1).Select(Function(c) c.Text).ToArray()).ToArray()
    End Function

    Friend Function RowsFor(band As String, lines As String()) As String()()
        Return lines.Select(Function(line) Shown(band, line)).ToArray()
    End Function
End Module
