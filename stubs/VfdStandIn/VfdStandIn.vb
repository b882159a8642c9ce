' Stand-in for the VFD customer display (MB-4003 family) on the far end of a virtual serial port.
' It logs in hex each burst of bytes that the program sends, answers 1C 29 42 with its model line
' and 1C 29 41 with its firmware ID line (each ended by LF), and takes a firmware update: ISP entry
' (1C 20 0C or 19 1A), erase (00 55 AA, answered AA), data blocks (each answered with the low byte
' of its sum) and reset (06 FF FF 55 AA), after which the firmware received is written to a file.
' Usage: VfdStandIn.exe PEER MODEL ID [LOG] [FIRMWARE]
'   PEER: the peer end of a virtual port, e.g. /tmp/norvavio-peer72; MODEL, e.g. "P4000 MB-4003";
'   ID: the 22-character firmware ID; LOG (vfd.log) and FIRMWARE (vfd-firmware.bin) are written.
Imports System.Collections.Generic
Imports System.IO
Imports System.IO.Ports

Module VfdStandIn
    Private ReadOnly IspEntry As Byte()() = {New Byte() {&H1C, &H20, &HC}, New Byte() {&H19, &H1A}}
    Private ReadOnly EraseCommand As Byte() = {0, &H55, &HAA}
    Private ReadOnly ResetCommand As Byte() = {6, &HFF, &HFF, &H55, &HAA}

    Sub Main(ByVal args As String())
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: VfdStandIn.exe PEER MODEL ID [LOG] [FIRMWARE]")
            Environment.Exit(2)
        End If
        Dim logPath As String = If(args.Length > 3, args(3), "vfd.log")
        Dim firmwarePath As String = If(args.Length > 4, args(4), "vfd-firmware.bin")
        Dim port As New SerialPort(args(0), 9600)
        port.Open()
        port.DiscardInBuffer()
        Console.WriteLine("VFD stand-in " & args(1) & " on " & args(0))
        Dim pending As New List(Of Byte)
        Dim firmware As New List(Of Byte)
        Dim stage As Integer = 0 ' 0: commands, 1: ISP mode before the erase, 2: firmware blocks
        Do
            Dim burst As Byte() = ReadBurst(port)
            File.AppendAllText(logPath, BitConverter.ToString(burst).Replace("-", " ") & Environment.NewLine)
            If stage = 2 Then
                If burst.SequenceEqual(ResetCommand) Then
                    File.WriteAllBytes(firmwarePath, firmware.ToArray())
                    stage = 0
                Else
                    firmware.AddRange(burst)
                    Dim sum As Integer = 0
                    For Each b As Byte In burst
                        sum += b
                    Next
                    port.Write(New Byte() {CByte(sum And &HFF)}, 0, 1)
                End If
                Continue Do
            End If
            pending.AddRange(burst)
            If stage = 1 Then
                If IndexOf(pending, EraseCommand) >= 0 Then
                    port.Write(New Byte() {&HAA}, 0, 1)
                    firmware.Clear()
                    pending.Clear()
                    stage = 2
                End If
                Continue Do
            End If
            Dim i As Integer = 0
            While i < pending.Count
                If StartsWith(pending, i, New Byte() {&H1C, &H29, &H42}) Then
                    Answer(port, args(1))
                    i += 3
                ElseIf StartsWith(pending, i, New Byte() {&H1C, &H29, &H41}) Then
                    Answer(port, args(2))
                    i += 3
                ElseIf StartsWith(pending, i, IspEntry(0)) OrElse StartsWith(pending, i, IspEntry(1)) Then
                    stage = 1
                    Exit While
                Else
                    i += 1
                End If
            End While
            pending.Clear()
        Loop
    End Sub

    ''' <summary>Waits for bytes, then reads until the line has been quiet for 30 ms.</summary>
    Private Function ReadBurst(ByVal port As SerialPort) As Byte()
        Dim burst As New List(Of Byte)
        Do
            Threading.Thread.Sleep(If(burst.Count = 0, 5, 30))
            If port.BytesToRead = 0 Then
                If burst.Count > 0 Then Return burst.ToArray()
                Continue Do
            End If
            Dim data(port.BytesToRead - 1) As Byte
            Dim n As Integer = port.Read(data, 0, data.Length)
            burst.AddRange(data.Take(n))
        Loop
    End Function

    Private Sub Answer(ByVal port As SerialPort, ByVal line As String)
        Dim data As Byte() = Text.Encoding.ASCII.GetBytes(line & vbLf)
        port.Write(data, 0, data.Length)
    End Sub

    Private Function StartsWith(ByVal data As List(Of Byte), ByVal at As Integer, ByVal command As Byte()) As Boolean
        If at + command.Length > data.Count Then Return False
        For k As Integer = 0 To command.Length - 1
            If data(at + k) <> command(k) Then Return False
        Next
        Return True
    End Function

    Private Function IndexOf(ByVal data As List(Of Byte), ByVal command As Byte()) As Integer
        For at As Integer = 0 To data.Count - command.Length
            If StartsWith(data, at, command) Then Return at
        Next
        Return -1
    End Function
End Module
