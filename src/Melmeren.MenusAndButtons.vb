' Menu and button handlers of the main form. They start and stop a comma-delimited data log on
' file number 3, save the warning and shutdown list to a CSV on file number 4, prepare a log
' display and queue a one-byte line-frequency command. Most handlers set shared fields
' (RecordData, saveWarningShutdownLog, ClosePort, SerialIndex, the outgoing_command_* group)
' rather than doing the work themselves. Start Logging must come before Finish Logging, and the
' two menu items are enabled in turn so that file 3 is opened once per run. The log display and
' save work only while txtEngineState shows Idle or Shutdown, and the save also needs the list to
' have been filled first.
Imports System.Threading
Imports System.Timers

Partial Public Class Melmeren
  Inherits System.Windows.Forms.Form

  Private Const ECU_VERSION As Integer = 12
  Public Delegate Sub SetByteCallBack(ByVal sData() As Byte)

  'Variables for the warning and shutdown log

  '-------------------------------------------------------------
  '               CREATED FOR HIGH RES TIMER
  '-------------------------------------------------------------
  '-------------------------------------------------------------

  Public Function CurrentTime() As Long
    ' Returns the timeGetTime tick count widened to Long. Start Logging reads timeGetTime directly
    ' rather than through this function.
    Return timeGetTime
  End Function

  '-------------------------------------------------------------
  '               FINISH COMM
  '-------------------------------------------------------------
  Private Sub FinishCommCtrlFToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishCommCtrlFToolStripMenuItem2.Click
    ' Only raises the ClosePort flag; the port is not closed inside this handler.
    ClosePort = True
  End Sub

  '-------------------------------------------------------------
  '                       TIME BASE
  '-------------------------------------------------------------
  Private Sub SecondTimer_Timer()
    ' Each call advances TimeIndex by one. There is no Handles clause, so it runs only when it is
    ' called directly.
    TimeIndex = TimeIndex + 1
  End Sub

  '-------------------------------------------------------------
  '          Display the Warning and Shutdown Log
  '-------------------------------------------------------------
  Private Sub btnDisplayWarningShutdownLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayWarningShutdownLog.Click
    'This button only works when the Engine Control is in either the Idle or Shutdown states.
    If Me.txtEngineState.Text <> "Idle" And
      Me.txtEngineState.Text <> "Shutdown" Then

      ' The test compares the text shown in txtEngineState, so any other text, including an empty
      ' box, blocks the display.
      MsgBox _
("Engine Control must be in the Idle State or Shutdown State to Display the Warning and Shutdown Log")

      Exit Sub

    End If

    If Me.txtEngineState.Text = "Idle" Or
     Me.txtEngineState.Text = "Shutdown" Then

      ' Any earlier display is cleared first. With zero records the list ends up holding just the
      ' notice line, and the save handler then accepts that line as one entry.
      lstWarningShutdownRecords.Items.Clear()

      If warningShutdownRecordCount = 0 Then

        lstWarningShutdownRecords.Items.Add _
        (" There are no Warning and Shutdown Records to Display")

        Exit Sub

      Else
        ' With records, the list stays empty here: the handler only loads
        ' warningShutdownRecordCntr from the record count and sets SerialIndex to 148.
        warningShutdownRecordCntr = warningShutdownRecordCount
        SerialIndex = 148

      End If

    End If

  End Sub
  '----------------------------------------------------------------
  '     Clear the Warning and Shutdown Log Display
  '----------------------------------------------------------------
  Private Sub btnClearWarningShutdownDisplay_Click _
                              (ByVal sender As System.Object,
                              ByVal e As System.EventArgs) _
                              Handles btnClearWarningShutdownDisplay.Click

    Dim wngShtdwnResponse As MsgBoxResult

    wngShtdwnResponse = MsgBox _
    ("Are you sure you want to clear the Warning and Shutdown Log Display?",
    MsgBoxStyle.OkCancel, "EC11 Monitor Program")

    ' Only the on-screen list is cleared. warningShutdownRecordCount is untouched, so Display the
    ' Log can rebuild the list.
    If wngShtdwnResponse = MsgBoxResult.Ok Then

      lstWarningShutdownRecords.Items.Clear()

    End If

  End Sub
  '----------------------------------------------------------------
  '             Store the Warning and Shutdown Log as CSV
  '----------------------------------------------------------------
  Private Sub btnSaveWarningShutdownLog_Click _
      (ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles btnSaveWarningShutdownLog.Click

    'This function only works when the Engine Control is in either the Idle or Shutdown states.
    If Me.txtEngineState.Text <> "Idle" And
      Me.txtEngineState.Text <> "Shutdown" Then

      MsgBox _
        ("Engine Control must be in the Idle State or Shutdown State to Save the Warning and Shutdown Log")

      Exit Sub

    End If

    If Me.txtEngineState.Text = "Idle" Or
     Me.txtEngineState.Text = "Shutdown" Then

      ' OrElse keeps Items(0) from being read when the list is empty. A list holding only the
      ' no-records notice has one item and passes.
      If lstWarningShutdownRecords.Items.Count = 0 OrElse lstWarningShutdownRecords.Items(0) = "" Then
        MsgBox _
    ("You must populate the Warnings and Shutdowns Log by Clicking on the Display the Log Button before saving.")

        Exit Sub
      End If

    End If

    'First Initialize all the common dialog parameters.
    SaveCommonDialog.Title = "Save Log Data"
    ' FilterIndex is one-based, so 2 selects the csv entry rather than All Files.
    SaveCommonDialog.Filter = "All Files (*.*)|*.*|Comma Delimited Files (*.csv)|*.csv"
    SaveCommonDialog.FilterIndex = 2
    SaveCommonDialog.OverwritePrompt = True
    SaveCommonDialog.CheckPathExists = True
    SaveCommonDialog.FileName = "WarningsAndShutdowns.csv"

    ' From here on, errors from the dialog, FileOpen and every WriteLine jump to FileError.
    On Error GoTo FileError

    ' Cancel leaves before any file is opened or any flag is changed.
    If SaveCommonDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

    If SaveCommonDialog.FileName <> "" Then

      ' OpenMode.Output truncates an existing file; OverwritePrompt has already asked the user
      ' about it.
      FileOpen(4, SaveCommonDialog.FileName, OpenMode.Output)

      ' saveWarningShutdownLog is True only while the header and records are being written.
      saveWarningShutdownLog = True

      ' WriteLine puts each string in double quotes and ends the line, so each header line becomes
      ' one quoted CSV field.
      WriteLine(4, " Melmeren Corporation - EC11 Diagnostics")
      WriteLine(4, " ")
      WriteLine(4, " PC Interface Version = " & Me.Text)
      WriteLine(4, " Firmware Revision Number = " & FirmwarePartNum.Text &
                                         "_" & FirmwareMajorRev.Text &
                                         "_" & FirmwareMinorRev.Text)


      WriteLine(4, "Model Name = " & modelType.Text)

      WriteLine(4, " Engine Hours = " & curEngineHours.Text & " Hours")
      ' The count is written unquoted as a number and includes the notice line when that is the
      ' only item. For example, three records give 3.
      WriteLine(4, lstWarningShutdownRecords.Items.Count)
      WriteLine(4, " ")

      WriteLine(4, " * * * Warnings and Shutdowns Log * * *")
      WriteLine(4, " ")

      Dim x As Integer

      ' Items are written in list order, one per line.
      For x = 0 To lstWarningShutdownRecords.Items.Count - 1
        WriteLine(4, lstWarningShutdownRecords.Items(x))
      Next

    End If

    ' The flag is cleared before the close, the same order as in FileError.
    saveWarningShutdownLog = False
    FileClose(4)

    Exit Sub

FileError:
    ' Error 32755 ends the save quietly. Any other error shows a generic message. Either way the
    ' flag is cleared and file 4 closed, so a later save can open it again.
    saveWarningShutdownLog = False
    If Err.Number <> 32755 Then MsgBox("File Error")
    CloseAfterFailedWrite(4)

  End Sub

  '-------------------------------------------------------------
  '                       DATA LOG
  '-------------------------------------------------------------
  Private Sub StartLoggingToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartLoggingToolStripMenuItem2.Click

    'First Initialize all the common dialog parameters.
    SaveCommonDialog.Title = "EC11 Data Log"
    SaveCommonDialog.Filter = "All Files (*.*)|*.*|Comma Delimited Files (*.csv)|*.csv"
    SaveCommonDialog.FilterIndex = 2
    SaveCommonDialog.OverwritePrompt = True
    SaveCommonDialog.CheckPathExists = True
    SaveCommonDialog.FileName = "EC11 Data Log.csv"


    On Error GoTo FileError

    If SaveCommonDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

    If SaveCommonDialog.FileName <> "" Then

      ' File 3 stays open after this handler returns. RecordData marks it as open for logging, and
      ' Finish Logging closes it.
      FileOpen(3, SaveCommonDialog.FileName, OpenMode.Output)
      RecordData = True
      ' The preamble takes the form title, the firmware part and revisions joined by underscores,
      ' the model, the heater setpoint and the engine hours, each as the form shows it now.
      WriteLine(3, " * * * * Melmeren Corporation - EC11 Diagnostics Data Log * * * *")
      WriteLine(3, " ")
      WriteLine(3, " PC Interface Version = " & Me.Text)
      WriteLine(3, "Firmware Revision Number = " & FirmwarePartNum.Text &
                                               "_" & FirmwareMajorRev.Text &
                                               "_" & FirmwareMinorRev.Text)
      WriteLine(3, "Model Name = " & modelType.Text)
      WriteLine(3, "Wideband Heater Setpoint = " & Me.HeaterSetPoint.Text & " mv")
      WriteLine(3, "Engine Hours = " & Me.curEngineHours.Text & " Hours")
      WriteLine(3, " ")

      ' The column header is chosen by model option or firmware part number, tested in this order.
      ' For example, part 55564 gets the 35-column set with three pulse widths even when no option
      ' is checked.
      If Option_65MCG.Checked = True Or
         Option_50MCG.Checked = True Or
         FirmwarePartNum.Text = "55564" Or
         Option_75MCGA.Checked = True Or
         Option_50MCGA.Checked = True Then

        ' Given several arguments, WriteLine writes them on one line, comma separated and each
        ' quoted, forming the CSV header row.
        WriteLine(3, "Log Time (ms)",
                  "Speed (rpm)",
                  "PID Setpoint",
                  "Pressure (kPa)",
                  "Pulse Width 1 (us)",
                  "Pulse Width 2 (us)",
                  "Pulse Width 3 (us)",
                  "Current Stepper Pos.",
                  "Derated Proportional",
                  "Proportional Term",
                  "Integral Term",
                  "Differential Term",
                  "Engine Temperature (C)",
                  "Air Temperature (C)",
                  "Battery Voltage (vdc)",
                  "Oil Pressure (psi)",
                  "WBO2 State",
                  "Lambda Setpoint",
                  "Lambda",
                  "Lambda P Term",
                  "Lambda I Term",
                  "Short Term Trim (%)",
                  "Wideband Heater Temp. (mv)",
                  "Wideband Heater State",
                  "Wideband Heater Status",
                  "Transient Comp. State",
                  "Acceleration",
                  "Accel Comp.",
                  "Emission Conditions",
                  "Engine Shutdowns",
                  "Engine Warnings",
                  "Engine State",
                  "OBD MIL State",
                  "Current EMS Fault",
                  "WBO2 IpCurrent")
      Else
        ' This test is reached only when no option in the first group is checked and the part is
        ' not 55564. Part 55172 or 55869 gets 34 columns with two pulse widths.
        If Option_35SBCG.Checked = True Or
           Option_35MCGA.Checked = True Or
           FirmwarePartNum.Text = "55172" Or
           FirmwarePartNum.Text = "55869" Then

          WriteLine(3, "Log Time (ms)",
                      "Speed (rpm)",
                      "PID Setpoint",
                      "Pressure (kPa)",
                      "Pulse Width 1 (us)",
                      "Pulse Width 2 (us)",
                      "Current Stepper Pos.",
                      "Derated Proportional",
                      "Proportional Term",
                      "Integral Term",
                      "Differential Term",
                      "Engine Temperature (C)",
                      "Air Temperature (C)",
                      "Battery Voltage (vdc)",
                      "Oil Pressure (psi)",
                      "WBO2 State",
                      "Lambda Setpoint",
                      "Lambda",
                      "Lambda P Term",
                      "Lambda I Term",
                      "Short Term Trim (%)",
                      "Wideband Heater Temp. (mv)",
                      "Wideband Heater State",
                      "Wideband Heater Status",
                      "Transient Comp. State",
                      "Acceleration",
                      "Accel Comp.",
                      "Emission Conditions",
                      "Engine Shutdowns",
                      "Engine Warnings",
                      "Engine State",
                      "OBD MIL State",
                      "Current EMS Fault",
                      "WBO2 IpCurrent")
        Else
          ' The four-pulse-width set has 36 columns. If no test matches, no column header row is
          ' written, yet logging still starts below.
          If Option_230MEG.Checked = True Or
             Option_200MEG.Checked = True Or
             Option_95MCGA.Checked = True Or
             Option_15MEG.Checked = True Then

            WriteLine(3, "Log Time (ms)",
                      "Speed (rpm)",
                      "PID Setpoint",
                      "Pressure (kPa)",
                      "Pulse Width 1 (us)",
                      "Pulse Width 2 (us)",
                      "Pulse Width 3 (us)",
                      "Pulse Width 4 (us)",
                      "Current Stepper Pos.",
                      "Derated Proportional",
                      "Proportional Term",
                      "Integral Term",
                      "Differential Term",
                      "Engine Temperature (C)",
                      "Air Temperature (C)",
                      "Battery Voltage (vdc)",
                      "Oil Pressure (psi)",
                      "WBO2 State",
                      "Lambda Setpoint",
                      "Lambda",
                      "Lambda P Term",
                      "Lambda I Term",
                      "Short Term Trim (%)",
                      "Wideband Heater Temp. (mv)",
                      "Wideband Heater State",
                      "Wideband Heater Status",
                      "Transient Comp. State",
                      "Acceleration",
                      "Accel Comp.",
                      "Emission Conditions",
                      "Engine Shutdowns",
                      "Engine Warnings",
                      "Engine State",
                      "OBD MIL State",
                      "Current EMS Fault",
                      "WBO2 IpCurrent")
          End If
        End If
      End If

      ' Disabling Start and enabling Finish keeps file 3 from being opened twice while a log is
      ' running.
      Me.StartLoggingToolStripMenuItem2.Enabled = False
      Me.FinishLoggingToolStripMenuItem2.Enabled = True
      datalogIndicator.ForeColor = Color.Green
      datalogIndicator.Text = "Data Logging"
      ToolStripStatusLabel1.Text = "Data Logging in Process. Click Finish Logging to Save the File"
      ' Records the tick at which logging began.
      StartLogTime = timeGetTime

    End If

    Exit Sub

FileError:
    ' Error 32755 is ignored as in the log save. Any other error shows a generic message. Either
    ' way logging is off and file 3 closed, so Start Logging can open it again.
    RecordData = False
    If Err.Number <> 32755 Then MsgBox("File Error")
    CloseAfterFailedWrite(3)

  End Sub

  ''' <summary>
  ''' Closes a file whose last write failed. What that write left is still buffered, so the first
  ''' close fails as well, and under Mono the file number stays taken until a second close.
  ''' </summary>
  Private Sub CloseAfterFailedWrite(ByVal fileNumber As Integer)
    ' Resume Next lets the second close run even when the first throws, and keeps any error from
    ' reaching the caller.
    On Error Resume Next
    FileClose(fileNumber)
    FileClose(fileNumber)
  End Sub

  Private Sub FinishLoggingToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishLoggingToolStripMenuItem2.Click

    ' Finish Logging is enabled only after Start Logging has written its header, so file 3 is open
    ' when this runs from the menu.
    RecordData = False
    ' On a full disk the last row can't be written out, so the log is closed as after a failed
    ' write.
    CloseAfterFailedWrite(3)

    ' The menu items and indicator go back to their idle state, so a new log can be started into a
    ' fresh file.
    Me.StartLoggingToolStripMenuItem2.Enabled = True
    Me.FinishLoggingToolStripMenuItem2.Enabled = False
    datalogIndicator.ForeColor = Color.Red
    datalogIndicator.Text = "Not Data Logging"
    ToolStripStatusLabel1.Text = "Click Finish Comm. To Close the COM Port"

  End Sub

  '-------------------------------------------------------------
  '               ABOUT
  '-------------------------------------------------------------
  Private Sub AboutCtrlAToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutCtrlAToolStripMenuItem2.Click
    About.Show()
  End Sub

  '-------------------------------------------------------------
  '               HELP
  '-------------------------------------------------------------
  Private Sub HelpToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem3.Click
    UsingMonitor.Show()
  End Sub

  '-------------------------------------------------------------
  '                       60Hz and 50Hz
  '-------------------------------------------------------------
  Private Sub Option60Hz_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option60Hz.CheckedChanged
    ' CheckedChanged also fires when the button is unchecked; this test ignores that case.
    If Option60Hz.Checked = True Then
      ' A command is queued only when none is pending. Otherwise this selection is not sent, and
      ' nothing here retries it.
      If outgoing_command_waiting = 0 Then
        ' Command type 196 with one payload byte, 60 here, the number in the option's name. The
        ' payload array is indexed from 1.
        outgoing_command_type = 196
        outgoing_command_num_bytes = 1
        outgoing_command_bytes(1) = 60
        ' The waiting flag is raised last, after the type, length and payload are in place.
        outgoing_command_waiting = 1
      End If

    End If
  End Sub

    Private Sub Option50Hz_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option50Hz.CheckedChanged
        If Option50Hz.Checked = True Then
            ' Same queuing as the 60 Hz handler, with payload 50. A pending command likewise means
            ' this selection is not sent.
            If outgoing_command_waiting = 0 Then
                outgoing_command_type = 196
                outgoing_command_num_bytes = 1
                outgoing_command_bytes(1) = 50
                outgoing_command_waiting = 1
            End If
        End If
    End Sub
End Class
