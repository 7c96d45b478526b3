' Stand-in for System.IO.Ports.SerialPort, compiled into the program when it is not built on
' Windows (see README). Mono's SerialPort throws NotImplementedException from the
' ReceivedBytesThreshold setter and never raises DataReceived, so this class takes its place:
' only the members the program calls, over the tty device set raw at BaudRate with stty, and a
' reader thread that raises DataReceived once BytesToRead reaches ReceivedBytesThreshold.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Class SerialPort
        Inherits Component

        Public Event DataReceived As SerialDataReceivedEventHandler

        Public Property BaudRate As Integer = 9600
        Public Property ReceivedBytesThreshold As Integer = 1
        Public Property Encoding As Text.Encoding = Text.Encoding.ASCII
        Public Property PortName As String = "COM1"

        ' The event arguments' constructor is internal to System.dll.
        Private Shared ReadOnly CharsReceived As SerialDataReceivedEventArgs = Activator.CreateInstance(
            GetType(SerialDataReceivedEventArgs), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing,
            New Object() {SerialData.Chars}, Nothing)

        ' Bytes read from the device and not yet taken by Read.
        Private ReadOnly received As New List(Of Byte)
        Private input As FileStream
        Private output As FileStream

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return output IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property BytesToRead As Integer
            Get
                SyncLock received
                    Return received.Count
                End SyncLock
            End Get
        End Property

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            ' min 0 time 1: a read returns after 0.1 s without data, so the reader thread sees Close.
            Dim stty As New ProcessStartInfo("stty", "-F " & PortName & " raw -echo min 0 time 1 " & BaudRate)
            stty.UseShellExecute = False
            Using setup As Process = Process.Start(stty)
                setup.WaitForExit()
                If setup.ExitCode <> 0 Then Throw New IOException("stty could not set up " & PortName)
            End Using
            input = New FileStream(PortName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            output = New FileStream(PortName, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim reader As New Thread(AddressOf ReadLoop)
            reader.IsBackground = True
            reader.Start(input)
        End Sub

        Public Sub Close()
            If Not IsOpen Then Exit Sub
            input.Dispose()
            output.Dispose()
            input = Nothing
            output = Nothing
        End Sub

        Public Sub Write(ByVal text As String)
            Dim bytes As Byte() = Encoding.GetBytes(text)
            Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub Write(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
            output.Write(buffer, offset, count)
            output.Flush()
        End Sub

        Public Function Read(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer) As Integer
            SyncLock received
                count = Math.Min(count, received.Count)
                received.CopyTo(0, buffer, offset, count)
                received.RemoveRange(0, count)
            End SyncLock
            Return count
        End Function

        Public Sub DiscardInBuffer()
            SyncLock received
                received.Clear()
            End SyncLock
        End Sub

        ' Runs until Close disposes the stream it was started with.
        Private Sub ReadLoop(ByVal stream As Object)
            Dim source As FileStream = stream
            Dim chunk(4095) As Byte
            Do
                Dim count As Integer
                Try
                    count = source.Read(chunk, 0, chunk.Length)
                Catch ex As ObjectDisposedException
                    Exit Do
                End Try
                If count > 0 Then
                    SyncLock received
                        received.AddRange(chunk.Take(count))
                    End SyncLock
                    If BytesToRead >= ReceivedBytesThreshold Then RaiseEvent DataReceived(Me, CharsReceived)
                End If
            Loop While source Is input
        End Sub

    End Class

End Namespace
