' Stand-in for the EC11 engine control unit (see README). A device is not rebuilt: this console
' program plays one on standard input and output, which socat joins to a pseudo-terminal.
' Its readings file, named on the command line, holds lines "ID value" (decimal, the raw 32-bit
' value the unit sends), lines "record STATE MINUTES" for its warning and shutdown log, and "#"
' comments. After the start byte 173 it sends every reading as a 6-byte frame (ID, value
' little-endian, 0) in file order, one about every 10 ms, round and round, plus ID 33 with the
' number of records. 196, f sets its reading 169 to f; 148, n answers record n (1 = the first
' record line) as the frame 79, n, STATE, MINUTES in 3 little-endian bytes. Other bytes are ignored.
Imports System.IO
Imports System.Threading

Module Program

    Private ReadOnly ids As New List(Of Byte)
    Private ReadOnly values As New List(Of Long)
    Private ReadOnly records As New List(Of Long())
    Private ReadOnly output As Stream = Console.OpenStandardOutput()
    Private started As Boolean

    Sub Main(ByVal args As String())
        For Each line As String In File.ReadAllLines(args(0))
            Dim words As String() = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length = 0 OrElse words(0).StartsWith("#") Then Continue For
            If words(0) = "record" Then
                records.Add(New Long() {CLng(words(1)), CLng(words(2))})
            Else
                ids.Add(CByte(words(0)))
                values.Add(CLng(words(1)))
            End If
        Next
        ids.Add(33)
        values.Add(records.Count)

        Dim listener As New Thread(AddressOf Listen)
        listener.IsBackground = True
        listener.Start()

        Dim index As Integer = 0
        Do
            If started Then
                Send(ids(index), values(index) And 255, (values(index) >> 8) And 255,
                     (values(index) >> 16) And 255, (values(index) >> 24) And 255, 0)
                index = (index + 1) Mod ids.Count
            End If
            Thread.Sleep(10)
        Loop
    End Sub

    ' Reads the program's commands until standard input ends, then ends the stand-in.
    Private Sub Listen()
        Dim input As Stream = Console.OpenStandardInput()
        Do
            Select Case input.ReadByte()
                Case -1
                    Environment.Exit(0)
                Case 173
                    started = True
                Case 196
                    Dim frequency As Integer = input.ReadByte()
                    If ids.Contains(169) Then values(ids.IndexOf(169)) = frequency
                Case 148
                    Dim n As Integer = input.ReadByte()
                    If n >= 1 And n <= records.Count Then
                        Dim state As Long = records(n - 1)(0), minutes As Long = records(n - 1)(1)
                        Send(79, n, state, minutes And 255, (minutes >> 8) And 255, (minutes >> 16) And 255)
                    End If
            End Select
        Loop
    End Sub

    Private Sub Send(ByVal ParamArray frame As Long())
        SyncLock output
            output.Write(frame.Select(Function(b) CByte(b)).ToArray(), 0, 6)
            output.Flush()
        End SyncLock
    End Sub

End Module
