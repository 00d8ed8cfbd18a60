' Stand-in for the TS-2000 transceiver (a device this machine lacks): its serial control port on
' a pseudo-terminal. It answers ID; with ID019;, AM; with its auto-mode state, stores AM0; and
' AM1;, answers an AS query (AS, band digit, two-digit point, ;) with that point's stored line and
' stores a point from an 18-character AS line. Newlines and other commands are ignored.
' Usage: RadioStandIn.exe [--memory=FILE] LINK...   (each LINK is made a link to the terminal;
' FILE holds AS lines to start from, else every point starts at zeros)
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Module RadioStandIn
    Private Declare Function posix_openpt Lib "libc" (flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
    Private Declare Function open Lib "libc" (path As String, flags As Integer) As Integer
    Private Declare Function read Lib "libc" (fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Private Declare Function symlink Lib "libc" (target As String, linkPath As String) As Integer

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100

    Private ReadOnly memory As New Dictionary(Of String, String)
    Private autoMode As String = "0"

    Sub Main(args As String())
        For Each band In {"0", "1", "2", "3"}
            For point = 0 To If(band = "0", 28, 8)
                Dim prefix = "AS" & band & point.ToString("00")
                memory(prefix) = prefix & New String("0"c, 12) & ";"
            Next
        Next
        Dim master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New IOException("No pseudo-terminal")
        Dim terminal = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(master))
        ' Holding the terminal open keeps it alive while the program closes and reopens its port.
        open(terminal, O_RDWR Or O_NOCTTY)
        For Each arg In args
            If arg.StartsWith("--memory=") Then
                For Each line In File.ReadAllLines(arg.Substring(9))
                    Handle(line.Trim().TrimEnd(";"c), master)
                Next
            Else
                File.Delete(arg)
                symlink(terminal, arg)
            End If
        Next
        Console.WriteLine(terminal)
        Dim buffer(255) As Byte
        Dim command As New StringBuilder
        Do
            Dim count = read(master, buffer, New IntPtr(buffer.Length)).ToInt32()
            For i = 0 To count - 1
                Dim c = ChrW(buffer(i))
                If c = ";"c Then
                    Handle(command.ToString(), master)
                    command.Clear()
                ElseIf c <> vbCr AndAlso c <> vbLf Then
                    command.Append(c)
                End If
            Next
            If count <= 0 Then Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Acts on one command, given without its ";".</summary>
    Private Sub Handle(command As String, master As Integer)
        If command = "ID" Then
            Answer(master, "ID019;")
        ElseIf command = "AM" Then
            Answer(master, "AM" & autoMode & ";")
        ElseIf command = "AM0" OrElse command = "AM1" Then
            autoMode = command.Substring(2)
        ElseIf command.StartsWith("AS") AndAlso command.Length = 5 AndAlso memory.ContainsKey(command) Then
            Answer(master, memory(command))
        ElseIf command.StartsWith("AS") AndAlso command.Length = 17 Then
            memory(command.Substring(0, 5)) = command & ";"
        End If
    End Sub

    Private Sub Answer(master As Integer, reply As String)
        Dim bytes = Encoding.ASCII.GetBytes(reply)
        write(master, bytes, New IntPtr(bytes.Length))
    End Sub
End Module
