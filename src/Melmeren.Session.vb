' Runs a serial-port session window: the user lists the COM ports, picks one and starts
' communication, which opens the port and enters a polling loop on the UI thread. TimedCode calls
' CommTick once per pass, with each pass lasting about 10 timeGetTime counts, and keeps the form
' responsive with Application.DoEvents until the shared ClosePort flag becomes True. It then
' closes the port and returns the menus and controls to their idle state. Incoming bytes arrive
' through the DataReceived handler, which hands fixed six-byte reads to sDataReceived. Exiting and
' closing both shut the port and file numbers 1 to 4; closing asks for confirmation first and then
' ends the process.
Imports EC11Diagnostics.Communications
Imports EC11Diagnostics.Main_Diagnostics
Partial Public Class Melmeren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets SerialPort1_DataReceived attach to this port through its Handles
    ''' clause.
    ''' </summary>
    Public WithEvents SerialPort1 As System.IO.Ports.SerialPort

    ' ----------------------------------------Protocol Stuff  --------------------------------------



    Private Sub Melmeren_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' On Yes the port and file numbers 1 to 4 are closed and End stops the whole process at
        ' once, which also ends a running TimedCode loop.
        If MessageBox.Show("Are you sure that you want to close the program?", "Confirm", _
                           MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
            e.Cancel = False
            If SerialPort1.IsOpen Then SerialPort1.Close()

            FileClose(1)
            FileClose(2)
            FileClose(3)
            FileClose(4)
            End

        Else
            ' Cancelling keeps the form open, and any running session keeps polling.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Puts the window in its idle state: logging can't start before a session exists, and the
    ''' indicators show red until Start Comm succeeds.
    ''' </summary>
    Private Sub Melmeren_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        StartLoggingToolStripMenuItem2.Enabled = False
        FinishLoggingToolStripMenuItem2.Enabled = False

        ToolStripStatusLabel1.Text = "Select the Active COM port the cable is connected to, then Under Communication Select Start Comm..."
        comIndicator.ForeColor = Color.Red
        comIndicator.Text = "Not Communicating"

        datalogIndicator.ForeColor = Color.Red
        datalogIndicator.Text = "Not Data Logging"

        TabCurFrame2 = TabControl1.SelectedIndex

        ' Fills the list with the port names the system reports now; Detect Comm Port repeats this
        ' later for a cable that was plugged in afterwards.
        For Each sp As String In My.Computer.Ports.SerialPortNames
            ListBox1.Items.Add(sp)
        Next

        If ListBox1.Items.Count = 0 Then
            MsgBox("Please Plug in the Melmeren Communications Cable into any available USB Port in you Computer")
        End If

    End Sub

    ''' <summary>
    ''' The port and files are closed before Me.Close, which raises Melmeren_Closing and its
    ''' confirmation prompt.
    ''' </summary>
    Private Sub ExitCtrlXToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitCtrlXToolStripMenuItem1.Click

        If SerialPort1.IsOpen Then SerialPort1.Close()

        FileClose(1)
        FileClose(2)
        FileClose(3)
        FileClose(4)
        Me.Close()

    End Sub

    Private Sub DetectCommPortToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetectCommPortToolStripMenuItem2.Click

        ' The list is cleared first so that a repeated detect doesn't add the same port names
        ' twice.
        ListBox1.Items.Clear()
        For Each sp As String In My.Computer.Ports.SerialPortNames
            ListBox1.Items.Add(sp)
        Next

        If ListBox1.Items.Count = 0 Then
            MsgBox("Please Plug in the Melmeren Communications Cable into any available USB Port in you Computer")
        End If

    End Sub

    Private Sub StartCommCtrlSToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartCommCtrlSToolStripMenuItem2.Click

        ' Both guards stop before any port setting is changed, so a failed start leaves
        ' SerialPort1 untouched.
        If ListBox1.Items.Count = 0 Then
            MsgBox("You must detect the active COM Ports before you can Start Communicating")
            Exit Sub
        End If

        If ListBox1.SelectedItem = "" Then
            MsgBox("You must select the active COM Ports before you can Start Communicating")
            Exit Sub
        End If
        ' Encoding and PortName are set before Open because they apply to the port that Open
        ' creates.
        SerialPort1.Encoding = portEncoding
        SerialPort1.PortName = ListBox1.SelectedItem
        ' A port in use, or unplugged since Detect, can't be opened. The window then stays idle.
        Try
            SerialPort1.Open()
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Sends one character, encoded with portEncoding, as soon as the port opens.
        ' DiscardInBuffer then drops any bytes already received, so reading starts from an empty
        ' buffer.
        SerialPort1.Write(Chr(173))
        SerialPort1.DiscardInBuffer()
        VersionChecked = 0

        ' Start Comm, Detect and Exit are disabled because TimedCode's DoEvents calls still
        ' deliver menu clicks. A second Start Comm would otherwise nest another polling loop
        ' inside this one.
        StartCommCtrlSToolStripMenuItem2.Enabled = False
        FinishCommCtrlFToolStripMenuItem2.Enabled = True
        DetectCommPortToolStripMenuItem2.Enabled = False
        ExitCtrlXToolStripMenuItem1.Enabled = False
        StartLoggingToolStripMenuItem2.Enabled = True
        FinishLoggingToolStripMenuItem2.Enabled = False

        ToolStripStatusLabel1.Text = "Click Finish Comm. to Close the COM Port"
        comIndicator.ForeColor = Color.Green
        comIndicator.Text = "Communicating"

        ' ClosePort must be False here, or TimedCode's first pass would tear the new session down
        ' at once. The other counters and flags are reset so that nothing carries over from an
        ' earlier session.
        ClosePort = False
        CommCount = 0
        SerialIndex = 0
        TimeIndex = 0
        outgoing_command_waiting = 0
        multiple_bytes = 0
        RecordData = False

        ' File numbers 1 to 4 are closed so that no file stays open from a previous session.
        ' Logging is started separately through the menu item enabled above.
        FileClose(1)
        FileClose(2)
        FileClose(3)
        FileClose(4)

        ' Enables the same set of display controls that TimedCode disables when the session ends.
        EngineTemperature.Enabled = True
        EngineTemperatureF.Enabled = True
        AirTemperature.Enabled = True
        AirTemperatureF.Enabled = True
        OilPressureB.Enabled = True
        OilPressure.Enabled = True
        BatteryVoltage.Enabled = True

        Lambda.Enabled = True

        mag_pickup.Enabled = True
        pressure.Enabled = True

        stepperPositionCnt.Enabled = True
        FirmwarePartNum.Enabled = True


        FirmwareMajorRev.Enabled = True
        FirmwareMinorRev.Enabled = True

        lstWarningShutdownRecords.Enabled = True
        btnDisplayWarningShutdownLog.Enabled = True
        btnClearWarningShutdownDisplay.Enabled = True
        btnSaveWarningShutdownLog.Enabled = True
        txtEngineShutdowns.Enabled = True
        txtEngineWarningState.Enabled = True
        txtNumRecordsInLog.Enabled = True
        txtEngineState.Enabled = True

        pw_microsec.Enabled = True
        pw_microsec_2.Enabled = True
        pw_microsec_3.Enabled = True
        pw_microsec_4.Enabled = True
        engineTempComp.Enabled = True
        airTempComp.Enabled = True
        mainFuelComp.Enabled = True
        pterm.Enabled = True
        iterm.Enabled = True
        dterm.Enabled = True
        pidSetPoint.Enabled = True
        DeratedProportional.Enabled = True
        Option60Hz.Enabled = True
        Option50Hz.Enabled = True
        frequencySelected.Enabled = True

        widebandO2States.Enabled = True
        widebandOffset.Enabled = True
        wbLambdaSp.Enabled = True
        LambdaPTerm.Enabled = True
        LambdaITerm.Enabled = True
        LambdaPWTrim.Enabled = True
        IpCurrent.Enabled = True
        wbO2HeaterStatus.Enabled = True
        wbO2HeaterStates.Enabled = True
        HeaterSetPoint.Enabled = True
        CurrentTemp.Enabled = True

        WB_PTerm.Enabled = True
        WB_ITerm.Enabled = True
        WB_DTerm.Enabled = True

        CloseLoop.Enabled = True

        transCompStateMachine.Enabled = True
        accelAmount.Enabled = True
        accelCompPercent.Enabled = True

        obdMilStateMachine.Enabled = True
        lamdaSPNotAchieved.Enabled = True
        curEmsFaultState.Enabled = True
        curTimeStamp.Enabled = True
        curEngineHours.Enabled = True
        modelType.Enabled = True
        ' This call doesn't return until ClosePort becomes True, so the click handler stays on the
        ' stack for the whole session.
        TimedCode()

    End Sub
    ''' <summary>
    ''' Polls the device on the UI thread. Each pass runs CommTick, then spins with DoEvents until
    ''' the pass has lasted 10 timeGetTime counts. For example, with Start = 5000 and Finish = 5010
    ''' the wait continues while the value is between 5000 and 5009. Clicks and other events handled
    ''' during the spin are how ClosePort gets set.
    ''' </summary>
    Public Sub TimedCode()
        Dim Start, Finish As Long

            Do
                Start = timeGetTime()
                Finish = Start + 10

                ' ClosePort is read again below, so a CommTick that sets it leads to teardown in
                ' the same pass rather than the next one.
                If ClosePort = False Then
                    CommTick()
                End If

                If ClosePort = True Then
                    ' Teardown mirrors Start Comm. The menus return to their idle pattern, the
                    ' indicators turn red and the display controls are disabled.
                    If SerialPort1.IsOpen Then SerialPort1.Close()

                    StartCommCtrlSToolStripMenuItem2.Enabled = True
                    FinishCommCtrlFToolStripMenuItem2.Enabled = False
                    DetectCommPortToolStripMenuItem2.Enabled = True
                    ExitCtrlXToolStripMenuItem1.Enabled = True
                    StartLoggingToolStripMenuItem2.Enabled = False
                    FinishLoggingToolStripMenuItem2.Enabled = False

                    ToolStripStatusLabel1.Text = "Select the Active COM port the cable is connected to, then Under Communication Select Start Comm..."
                    comIndicator.ForeColor = Color.Red
                    comIndicator.Text = "Not Communicating"

                    EngineTemperature.Enabled = False
                    EngineTemperatureF.Enabled = False
                    AirTemperature.Enabled = False
                    AirTemperatureF.Enabled = False
                    OilPressureB.Enabled = False
                    OilPressure.Enabled = False
                    BatteryVoltage.Enabled = False
                    Lambda.Enabled = False

                    mag_pickup.Enabled = False
                    pressure.Enabled = False

                    stepperPositionCnt.Enabled = False
                    FirmwarePartNum.Enabled = False
                    FirmwareMajorRev.Enabled = False
                    FirmwareMinorRev.Enabled = False

                    lstWarningShutdownRecords.Enabled = False
                    btnDisplayWarningShutdownLog.Enabled = False
                    btnClearWarningShutdownDisplay.Enabled = False
                    btnSaveWarningShutdownLog.Enabled = False
                    txtEngineShutdowns.Enabled = False
                    txtEngineWarningState.Enabled = False
                    txtNumRecordsInLog.Enabled = False
                    txtEngineState.Enabled = False

                    pw_microsec.Enabled = False
                    pw_microsec_2.Enabled = False
                    pw_microsec_3.Enabled = False
                    pw_microsec_4.Enabled = False
                    engineTempComp.Enabled = False
                    airTempComp.Enabled = False
                    mainFuelComp.Enabled = False
                    pterm.Enabled = False
                    iterm.Enabled = False
                    dterm.Enabled = False
                    pidSetPoint.Enabled = False
                    DeratedProportional.Enabled = False
                    Option60Hz.Enabled = False
                    Option50Hz.Enabled = False
                    frequencySelected.Enabled = False

                    widebandO2States.Enabled = False
                    widebandOffset.Enabled = False
                    wbLambdaSp.Enabled = False
                    LambdaPTerm.Enabled = False
                    LambdaITerm.Enabled = False
                    LambdaPWTrim.Enabled = False
                    IpCurrent.Enabled = False
                    wbO2HeaterStatus.Enabled = False
                    wbO2HeaterStates.Enabled = False
                    HeaterSetPoint.Enabled = False
                    CurrentTemp.Enabled = False

                    WB_PTerm.Enabled = False
                    WB_ITerm.Enabled = False
                    WB_DTerm.Enabled = False

                    CloseLoop.Enabled = False

                    transCompStateMachine.Enabled = False
                    accelAmount.Enabled = False
                    accelCompPercent.Enabled = False

                    obdMilStateMachine.Enabled = False
                    lamdaSPNotAchieved.Enabled = False
                    curEmsFaultState.Enabled = False
                    curTimeStamp.Enabled = False
                    curEngineHours.Enabled = False
                    modelType.Enabled = False
                    ' Leaves the loop, returning to the Start Comm handler, which then finishes.
                    Exit Do
                End If
                ' Processes pending window messages even when a pass has no waiting left to do.
                Application.DoEvents()
                ' The condition timeGetTime >= Start ends the wait early if the counter drops
                ' below Start, as when it wraps, so the loop can't stall.
                Do While timeGetTime < Finish And timeGetTime >= Start
                    Application.DoEvents()
                Loop

            Loop

    End Sub

    ''' <summary>
    ''' SerialPort raises DataReceived on a secondary thread, so sDataReceived runs there and not on
    ''' the UI thread. The bytes are read only when the buffered count equals ReceivedBytesThreshold
    ''' exactly. Any other count, fewer or more, discards the whole buffer, so that batch is dropped
    ''' instead of being parsed at the wrong offset.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        If SerialPort1.BytesToRead = SerialPort1.ReceivedBytesThreshold Then
            SerialPort1.Read(sData, 0, 6)
            sDataReceived(sData)
        Else
            SerialPort1.DiscardInBuffer()
        End If

    End Sub

End Class
