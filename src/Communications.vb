Module Communications

    ''' <summary>
    ''' One polling tick of the session, called by Melmeren.TimedCode about every 10 ms. It works
    ''' on the open window through the form's default instance and its Public fields.
    ''' </summary>
    Public Sub CommTick()
        With Melmeren
            ' sDataReceived zeroes CommCount on every frame. After 100 ticks (about a second)
            ' with no frame the start byte is sent again, as Start Comm sends it.
            .CommCount = .CommCount + 1
            If .CommCount > 100 Then
                .SerialPort1.Write(Chr(173))
                .CommCount = 0
            End If

            If .outgoing_command_waiting = 1 Then
                ' Slot 0 is left free for the command type; the data bytes follow it.
                .outgoing_command_bytes(0) = .outgoing_command_type
                .SerialPort1.Write(.outgoing_command_bytes, 0, .outgoing_command_num_bytes + 1)
                .outgoing_command_waiting = 0
            ElseIf .SerialIndex = 0 Then
                ' Monitoring starts once an ID 175 frame has accepted the ECU software.
                If .VersionChecked = 1 Then .SerialIndex = 1
            ElseIf .SerialIndex = 148 Then
                ' Display set this: ask for each record, from the count down to 1.
                .outgoing_command_type = 148
                .outgoing_command_num_bytes = 1
                .outgoing_command_bytes(1) = .warningShutdownRecordCntr
                .outgoing_command_waiting = 1
                .warningShutdownRecordCntr = .warningShutdownRecordCntr - 1
                If .warningShutdownRecordCntr = 0 Then .SerialIndex = 1
            End If
        End With
    End Sub

End Module
