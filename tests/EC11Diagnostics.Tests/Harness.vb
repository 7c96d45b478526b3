Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports EC11Diagnostics

' Every test drives the one main window, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as Sub Main joins it: the form's default instance, on a thread of its own with a
''' message loop, and an EC11 unit played by the tests on a pseudo-terminal pair whose other end
''' is listed as a serial port.
''' </summary>
Module Harness

    Public Const PortName As String = "/dev/ttyUSB_ec11test"
    Private Const UnitEnd As String = "/tmp/ec11test-unit"

    Private ReadOnly heard As New List(Of Byte)
    Private unitOut As FileStream
    Private socat As Process  ' kept, so that its pipe stays open while the tests run
    ''' <summary>The ports as Melmeren_Load listed them.</summary>
    Public ListedAtStart As String()
    Public ReadOnly Form As Melmeren = Launch()

    Private Function Launch() As Melmeren
        File.Delete(PortName)
        File.Delete(UnitEnd)
        ' socat's shell holds a pipe from this process and ends socat when the pipe closes, however
        ' the test run ends.
        Dim pair As New ProcessStartInfo("sh", "-c ""socat pty,raw,echo=0,link=" & PortName &
                                         " pty,raw,echo=0,link=" & UnitEnd & " & read _; kill $!""")
        pair.UseShellExecute = False
        pair.RedirectStandardInput = True
        socat = Process.Start(pair)
        Do Until File.Exists(PortName) AndAlso File.Exists(UnitEnd)
            Thread.Sleep(20)
        Loop
        unitOut = New FileStream(UnitEnd, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim unitIn As New FileStream(UnitEnd, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Dim listener As New Thread(
            Sub()
                Dim chunk(255) As Byte
                Do
                    Dim count As Integer = unitIn.Read(chunk, 0, chunk.Length)
                    SyncLock heard
                        heard.AddRange(chunk.Take(count))
                    End SyncLock
                Loop
            End Sub)
        listener.IsBackground = True
        listener.Start()

        Dim window As Melmeren = Nothing
        Dim listed As String() = Nothing
        Dim shown As New ManualResetEvent(False)
        Dim ui As New Thread(
            Sub()
                window = Global.EC11Diagnostics.My.MyProject.Forms.Melmeren
                window.Show()
                listed = window.ListBox1.Items.Cast(Of String).ToArray()
                shown.Set()
                Application.Run(window)
            End Sub)
        ui.IsBackground = True
        ui.Start()
        ' A window thread that fails, as when the X display can't be opened, ends without a word.
        If Not shown.WaitOne(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("The window did not open: is the X display up?")
        ListedAtStart = listed
        Return window
    End Function

    ''' <summary>Runs on the window's thread and waits for it.</summary>
    Public Sub Ui(ByVal action As Action)
        Form.Invoke(action)
    End Sub

    Public Function Ui(Of T)(ByVal read As Func(Of T)) As T
        Return DirectCast(Form.Invoke(read), T)
    End Function

    ''' <summary>Clicks without waiting, for what stays on the stack: a session, a modal dialog.</summary>
    Public Sub Post(ByVal click As Action)
        Form.BeginInvoke(click)
    End Sub

    ''' <summary>Waits, looking on the window's thread, until read gives something.</summary>
    Public Function WaitFor(Of T)(ByVal read As Func(Of T)) As T
        Dim limit As Date = Now.AddSeconds(5)
        Do
            Dim value As T = Ui(read)
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Now > limit Then Throw New TimeoutException("Nothing came in time")
            Thread.Sleep(20)
        Loop
    End Function

    ''' <summary>The message box on show, if any.</summary>
    Public Function ShownMessageBox() As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible)
    End Function

    ''' <summary>Answers the modal message box and returns its message.</summary>
    Public Function Answer(ByVal result As DialogResult) As String
        Dim box As Form = WaitFor(AddressOf ShownMessageBox)
        Return Ui(Function()
                      box.DialogResult = result
                      Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                  End Function)
    End Function

    ''' <summary>Types a path into the open save dialog and clicks Save.</summary>
    Public Sub SaveAs(ByVal path As String)
        Dim part As Func(Of String, Control) = Function(name) GetType(FileDialog).GetField(
            name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form.SaveCommonDialog)
        WaitFor(Function() part("openSaveButton").Visible)
        Ui(Sub()
               part("fileNameComboBox").Text = path
               CType(part("openSaveButton"), Button).PerformClick()
           End Sub)
    End Sub

    ''' <summary>Selects the test port and starts a session, as a user would.</summary>
    Public Sub StartSession()
        If Ui(Function() Form.SerialPort1.IsOpen) Then FinishSession()
        Ui(Sub() Form.ListBox1.SelectedItem = PortName)
        Forget()
        Post(AddressOf Form.StartCommCtrlSToolStripMenuItem2.PerformClick)
        WaitToHear(StartByte)
    End Sub

    Public Sub ShowWarningsTab()
        Ui(Sub() Form.TabControl1.SelectedTab = Form.TabPage5)
    End Sub

    ''' <summary>The lines of the Warnings/Shutdowns list.</summary>
    Public Function ListLines() As String()
        Return Ui(Function() Form.lstWarningShutdownRecords.Items.Cast(Of String).ToArray())
    End Function

    Public Sub FinishSession()
        Ui(Sub() Form.FinishCommCtrlFToolStripMenuItem2.PerformClick())
        WaitFor(Function() Not Form.SerialPort1.IsOpen)
    End Sub

    ''' <summary>Start Comm's Chr(173) as the port's encoding puts it on the line.</summary>
    Public Function StartByte() As Byte()
        Return Text.Encoding.Default.GetBytes(Chr(173))
    End Function

    ''' <summary>The unit sends one frame: the ID and a 32-bit value, little-endian.</summary>
    Public Sub Send(ByVal id As Byte, ByVal value As Long)
        SendRaw(id, value And 255, (value >> 8) And 255, (value >> 16) And 255, (value >> 24) And 255, 0)
    End Sub

    Public Sub SendRaw(ByVal ParamArray frame As Byte())
        unitOut.Write(frame, 0, frame.Length)
        unitOut.Flush()
        ' One frame at a time: the program drops bytes that arrive run together.
        Thread.Sleep(60)
    End Sub

    ''' <summary>Forgets what the unit has heard so far.</summary>
    Public Sub Forget()
        SyncLock heard
            heard.Clear()
        End SyncLock
    End Sub

    ''' <summary>Waits until the unit has heard these bytes in a row.</summary>
    Public Sub WaitToHear(ByVal ParamArray bytes As Byte())
        Dim limit As Date = Now.AddSeconds(5)
        Do
            SyncLock heard
                For start As Integer = 0 To heard.Count - bytes.Length
                    If heard.Skip(start).Take(bytes.Length).SequenceEqual(bytes) Then Exit Sub
                Next
                If Now > limit Then Throw New TimeoutException("The unit did not hear " & String.Join(",", bytes) & " in " & String.Join(",", heard.Take(60)))
            End SyncLock
            Thread.Sleep(20)
        Loop
    End Sub

End Module
