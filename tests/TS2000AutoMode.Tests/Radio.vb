''' <summary>
''' Talks to the radio stand-in through COM1, as the program does, to set and read what it holds.
''' </summary>
Friend Module Radio
    Friend Function Ask(command As String) As String
        Using port As New IO.Ports.SerialPort("COM1", 9600)
            port.Open()
            port.Write(command)
            Threading.Thread.Sleep(100)
            Return If(port.BytesToRead > 0, port.ReadExisting(), "")
        End Using
    End Function

    ''' <summary>Stores the lines in the radio.</summary>
    Friend Sub Store(lines As String())
        Ask(String.Concat(lines))
    End Sub

    ''' <summary>What the radio holds for each point of the band.</summary>
    Friend Function Held(band As String) As String()
        Return Ask(String.Concat(Prefixes(band).Select(Function(prefix) prefix & ";"))).Split({";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(line) line & ";").ToArray()
    End Function
End Module
