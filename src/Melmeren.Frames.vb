' Decodes telemetry frames from the engine controller and shows them on this form. Byte 0 picks
' the quantity. For IDs in 1–63, 160–191 and 224–254, bytes 1 to 4 carry a little-endian unsigned
' value, and a Select Case turns it into text, colors, radio-button choices or list entries. The
' method first re-enters itself on the UI thread through Invoke, so every control update runs on
' the thread that owns the form. Some cases depend on earlier frames: the part number from ID 187
' and the 50/60 Hz choice from ID 169 decide how ID 166 is labelled and which log row layout is
' written after each frame.
Partial Public Class Melmeren
    Inherits System.Windows.Forms.Form

    ' Process data based on ID
    Private Sub sDataReceived(ByVal [sData] As Byte())
        ' Any runtime error, such as a frame shorter than the bytes read below or a write to a log
        ' file that is not open, jumps to ErrHandler at the end. That handler leaves the method
        ' without reporting anything, and controls already changed before the error keep their new
        ' values.
        On Error GoTo ErrHandler

        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.InvokeRequired Then
            ' Wraps this same method in a delegate so it can be replayed on the UI thread. The
            ' replayed call sees InvokeRequired as False and takes the Else branch with the same
            ' byte array.
            Dim callback As New SetByteCallBack(AddressOf sDataReceived)
            ' Invoke waits until the UI thread has run the call, so the receiving thread returns
            ' only after the controls have been updated. The array is passed as the single element
            ' of the argument array.
            Me.Invoke(callback, New Object() {[sData]})
        Else
            Dim gCmd As Byte
            ' A Double holds every 32-bit unsigned value exactly, so the later sign corrections by
            ' 2^15, 2^16, 2^31 and 2^32 and the divisions for scaling lose nothing before
            ' formatting.
            Dim dataValue As Double
            ' Byte-sized; Case 225 and Case 231 fill it with Mod 256, so only the lowest byte of
            ' the received value selects the state text.
            Dim faultState As Byte
            Dim warningState As Byte
            ' Every frame clears CommCount, whatever its ID, before any decoding. That includes
            ' IDs that match no Case and frames that later raise an error.
            CommCount = 0

            ' ID 0 matches no range below and no Case, so it only resets CommCount and may write a
            ' log row.
            gCmd = [sData](0)
            ' And binds tighter than Or, so this reads as three ranges: 1–63, 160–191 and 224–254.
            ' IDs outside them, such as 79 and 255, leave dataValue at 0. Example: bytes {5, 232,
            ' 3, 0, 0} give ((0·256+0)·256+3)·256+232 = 1000.
            If gCmd >= 1 And gCmd < 64 Or gCmd >= 160 And gCmd < 192 Or gCmd >= 224 And gCmd < 255 Then
                'four byte data value
                dataValue = [sData](4)
                ' Horner form. Byte 4 is most significant and byte 1 least; each multiply by 256
                ' shifts the running total one byte left before the next lower byte is added. The
                ' largest result is 4294967295.
                dataValue = dataValue * 256
                dataValue = dataValue + [sData](3)
                dataValue = dataValue * 256
                dataValue = dataValue + [sData](2)
                dataValue = dataValue * 256
                dataValue = dataValue + [sData](1)
            End If
            'it this engine warning or shutdown, get the timestamp
            If gCmd = 79 Then
                ' Byte 1 is not used.
                ' Byte 2 is the record's state code, decoded into text under Case 79 below.
                warningShutdownState = [sData](2)
                ' The record time is three bytes with byte 5 most significant, so it can count up
                ' to 16777215 minutes. It is kept in class fields rather than locals because Case
                ' 79 reads it after the Select starts.
                warning_shutdown_timestamp = [sData](5)
                warning_shutdown_timestamp = warning_shutdown_timestamp * 256 + [sData](4)
                warning_shutdown_timestamp = warning_shutdown_timestamp * 256 + [sData](3)
                'now convert into HH:MM
                warning_shutdown_hours = warning_shutdown_timestamp \ 60
                ' Example: bytes 3, 4 and 5 equal to 225, 5 and 0 give 5·256+225 = 1505 minutes.
                ' Integer division by 60 gives 25 hours, and Mod 60 leaves 5 minutes.
                warning_shutdown_minutes = warning_shutdown_timestamp Mod 60
            End If

            ' Each Case updates only its own controls. An ID with no Case changes nothing here,
            ' but it still reaches the logging steps after End Select.
            Select Case gCmd

                Case 1   'magpickup for frequency
                    'make sure the data is only modified if it changes
                    'this keeps it from flashing on the screen
                    If IsNumeric(mag_pickup) = True Then
                        ' When the displayed value passes the IsNumeric test, the text is
                        ' rewritten only if Val of it differs from the new reading. The Else
                        ' branch writes it unconditionally.
                        If Val(mag_pickup) <> dataValue Then
                            ' The "0" format rounds to a whole number for display, so the pickup
                            ' value is always shown without decimals.
                            mag_pickup.Text = Format(dataValue, "0")
                        End If
                    Else
                        mag_pickup.Text = Format(dataValue, "0")
                    End If

                Case 2    'd_term
                    ' Signed 32-bit decoding: values from 2^31 up are negative. Example:
                    ' 4294967286 − 4294967296 = −10. The Double is assigned straight to Text, so
                    ' VB's default number-to-string conversion is used, with no fixed format.
                    If dataValue >= 2 ^ 31 Then dterm.Text = dataValue - (2 ^ 32) Else dterm.Text = dataValue

                Case 3    'p_term
                    ' Same two's-complement decoding as the D term: 4294967295 shows as −1 and 100
                    ' shows as 100.
                    If dataValue >= 2 ^ 31 Then pterm.Text = dataValue - (2 ^ 32) Else pterm.Text = dataValue

                Case 4    'i_term
                    ' Same 32-bit signed decoding. The three PID terms are written on every frame,
                    ' with no unchanged-value check.
                    If dataValue >= 2 ^ 31 Then iterm.Text = dataValue - (2 ^ 32) Else iterm.Text = dataValue

                Case 5    'pressure
                    If IsNumeric(pressure) = True Then
                        ' The device sends tenths. The comparison uses the scaled value, so a raw
                        ' 1000 is compared with the displayed number as 100 and shown as "100.0".
                        If Val(pressure) <> dataValue / 10 Then
                            pressure.Text = Format(dataValue / 10, "0.0")
                        End If
                    Else
                        pressure.Text = Format(dataValue / 10, "0.0")
                    End If

                Case 6    'pw_microsec
                    ' Shown raw, with no scaling, sign handling or change check.
                    pw_microsec.Text = dataValue
                Case 7    'stepper position
                    ' 16-bit signed decoding: 65526 becomes 65526 − 65536 = −10, and values below
                    ' 32768 are shown as they are.
                    If dataValue >= 2 ^ 15 Then stepperPositionCnt.Text = dataValue - (2 ^ 16) Else stepperPositionCnt.Text = dataValue 'Format to handle neg numbers
                Case 20
                    ' Raw value, shown unscaled through the default conversion.
                    DeratedProportional.Text = dataValue
                Case 21   'actual engine temp
                    ' The low 16 bits are made signed before both displays, so the Fahrenheit text
                    ' comes from the corrected number. Example: 65526 gives −10 °C and −10·1.8+32
                    ' = "14.0".
                    If dataValue >= 32768 Then dataValue = dataValue - 65536
                    If IsNumeric(EngineTemperature) = True Then
                        If Val(EngineTemperature) <> dataValue Then
                            EngineTemperature.Text = dataValue
                            ' 9 / 5 is floating-point division in VB, giving 1.8, so the
                            ' conversion keeps its fraction before being formatted to one decimal.
                            EngineTemperatureF.Text = Format(dataValue * (9 / 5) + 32, "0.0")
                        End If
                    Else
                        EngineTemperature.Text = dataValue
                        EngineTemperatureF.Text = Format(dataValue * (9 / 5) + 32, "0.0")
                    End If
                Case 22   'air temp
                    ' Same 16-bit sign step as the engine temperature. Example: 25 shows 25 and
                    ' "77.0" in Fahrenheit.
                    If dataValue >= 32768 Then dataValue = dataValue - 65536
                    If IsNumeric(AirTemperature) = True Then
                        If Val(AirTemperature) <> dataValue Then
                            AirTemperature.Text = dataValue
                            AirTemperatureF.Text = Format(dataValue * (9 / 5) + 32, "0.0")
                        End If
                    Else
                        AirTemperature.Text = dataValue
                        AirTemperatureF.Text = Format(dataValue * (9 / 5) + 32, "0.0")
                    End If

                Case 23   'battery
                    If IsNumeric(BatteryVoltage) = True Then
                        ' Battery voltage arrives in tenths: 138 is compared as 13.8 and shown as
                        ' "13.8".
                        If Val(BatteryVoltage) <> dataValue / 10 Then
                            BatteryVoltage.Text = Format(dataValue / 10, "0.0")
                        End If
                    Else
                        BatteryVoltage.Text = Format(dataValue / 10, "0.0")
                    End If
                Case 27   'oil pressure
                    If IsNumeric(OilPressure) = True Then
                        ' The check compares the unscaled value only. When it differs, both
                        ' displays are rewritten together, so they stay in step.
                        If Val(OilPressure) <> dataValue Then
                            OilPressure.Text = dataValue
                            ' The second display multiplies the raw value by 0.069 and rounds to
                            ' one decimal. Example: 100 gives "6.9".
                            OilPressureB.Text = Format(dataValue * 0.069, "0.0")
                        End If
                    Else
                        OilPressure.Text = dataValue
                        OilPressureB.Text = Format(dataValue * 0.069, "0.0")
                    End If

                Case 30    'wideband p_term
                    ' Same signed 32-bit decoding as the engine PID terms, written without a
                    ' change check.
                    If dataValue >= 2 ^ 31 Then WB_PTerm.Text = dataValue - (2 ^ 32) Else WB_PTerm.Text = dataValue
                Case 31    'wideband i_term
                    ' Same signed 32-bit decoding. 4294967196 shows as −100.
                    If dataValue >= 2 ^ 31 Then WB_ITerm.Text = dataValue - (2 ^ 32) Else WB_ITerm.Text = dataValue
                Case 32    'wideband d_term
                    ' Same signed 32-bit decoding for the third wideband term.
                    If dataValue >= 2 ^ 31 Then WB_DTerm.Text = dataValue - (2 ^ 32) Else WB_DTerm.Text = dataValue
                Case 33    'No. of Warning Shutdown Records
                    ' Kept in the warningShutdownRecordCount field as well as displayed, so the
                    ' last count received survives beyond this frame.
                    warningShutdownRecordCount = dataValue
                    txtNumRecordsInLog.Text = warningShutdownRecordCount 'Display Data
                Case 37    'Calculated System Lambda Value
                    If IsNumeric(Lambda) = True Then
                        ' The display holds thousandths, so the displayed value is scaled by 1000
                        ' to compare it with the raw reading before anything is rewritten.
                        If Val(Lambda) * 1000 <> dataValue Then
                            ' Codes 65532 to 65535 are status markers and are tested before any
                            ' scaling. Every other value is shown in thousandths.
                            If dataValue = 65535 Then
                                Lambda.Text = "invalid"
                            ElseIf dataValue = 65534 Then
                                Lambda.Text = "cooling"
                            ElseIf dataValue = 65533 Then
                                Lambda.Text = "warming"
                            ElseIf dataValue = 65532 Then
                                Lambda.Text = "ramping"
                            Else
                                ' Three decimals: 1234 becomes "1.234" and 850 becomes "0.850".
                                Lambda.Text = Format(dataValue / 1000, "0.000")
                            End If
                        End If
                    Else
                        ' Same marker mapping as above, applied without the unchanged-value check.
                        If dataValue = 65535 Then
                            Lambda.Text = "invalid"
                        ElseIf dataValue = 65534 Then
                            Lambda.Text = "cooling"
                        ElseIf dataValue = 65533 Then
                            Lambda.Text = "warming"
                        ElseIf dataValue = 65532 Then
                            Lambda.Text = "ramping"
                        Else
                            Lambda.Text = Format(dataValue / 1000, "0.000")
                        End If
                    End If
                Case 38    'Lambda SetPoint in Temp of 0-1023.
                    ' Raw set point, shown without scaling.
                    HeaterSetPoint.Text = dataValue
                Case 39    'Current Sensor on WB02 Heater
                    ' Raw heater reading, shown without scaling.
                    CurrentTemp.Text = dataValue
                Case 40    'Ip current
                    ' 16-bit signed decoding: 65535 shows as −1.
                    If dataValue >= 2 ^ 15 Then IpCurrent.Text = dataValue - (2 ^ 16) Else IpCurrent.Text = dataValue
                Case 42    'lambda p_term
                    ' Signed 32-bit decoding, as for the other PID terms.
                    If dataValue >= 2 ^ 31 Then LambdaPTerm.Text = dataValue - (2 ^ 32) Else LambdaPTerm.Text = dataValue
                Case 43    'lambda i_term
                    ' Signed 32-bit decoding.
                    If dataValue >= 2 ^ 31 Then LambdaITerm.Text = dataValue - (2 ^ 32) Else LambdaITerm.Text = dataValue
                Case 44    'pw_microsec 4
                    ' Raw pulse width for the fourth output. Its visibility is controlled in Case
                    ' 187.
                    pw_microsec_4.Text = dataValue
                Case 47 'Feedback to Actual PW Trim amount to be used
                    ' 16-bit signed in hundredths: 250 gives "2.50", and 65436 gives (65436 −
                    ' 65536)/100 = "-1.00".
                    If dataValue >= 2 ^ 15 Then LambdaPWTrim.Text = Format((dataValue - 65536) / 100, "0.00") Else LambdaPWTrim.Text = (Format(dataValue / 100, "0.00"))
                Case 48 'Simple Open Loop PI Control 0=Open other=Closed
                    ' In a single-line If, both colon-joined statements after Then form the Then
                    ' part, and both after Else form the Else part. Color and text therefore
                    ' always change together. Any nonzero value counts as closed loop.
                    If dataValue = 0 Then CloseLoop.ForeColor = Color.Red : CloseLoop.Text = "Running Open Loop PI Control" Else CloseLoop.ForeColor = Color.Green : CloseLoop.Text = "Running Closed Loop PI Control"
                Case 49 'air temp comp value
                    ' 16-bit signed decoding, shown through the default conversion.
                    If dataValue >= 2 ^ 15 Then airTempComp.Text = dataValue - (2 ^ 16) Else airTempComp.Text = dataValue
                Case 50 'engine temp comp value
                    ' 16-bit signed decoding, as for the air temperature compensation.
                    If dataValue >= 2 ^ 15 Then engineTempComp.Text = dataValue - (2 ^ 16) Else engineTempComp.Text = dataValue
                Case 51 'main fuel comp value
                    ' 16-bit signed in tenths: 65526 gives (65526 − 65536)/10 = "-1.0", and 125
                    ' gives "12.5".
                    If dataValue >= 2 ^ 15 Then mainFuelComp.Text = Format((dataValue - 65536) / 10, "0.0") Else mainFuelComp.Text = (Format(dataValue / 10, "0.0"))
                Case 61    'pw_microsec 3
                    ' Raw pulse width for the third output. Its visibility is also handled in Case
                    ' 187.
                    pw_microsec_3.Text = dataValue
                Case 161    'pw_microsec 2
                    ' Raw pulse width for the second output, always shown.
                    pw_microsec_2.Text = dataValue
                Case 166   'Engine Type
                    ' Everything in Case 166 depends on FirmwarePartNum, which Case 187 fills.
                    ' Until that frame has set one of the listed part numbers, this Case changes
                    ' nothing.
                    If FirmwarePartNum.Text = "56533" Or FirmwarePartNum.Text = "58081" Or FirmwarePartNum.Text = "58342" Then
                        ' This visibility test reads the radio buttons before the block below
                        ' applies this frame's code. It therefore reflects the type chosen by an
                        ' earlier ID 166 frame or by the user. Example: a change from code 3 to
                        ' code 1 still leaves the selector hidden on this frame.
                        If Option_35SBCG.Checked = True Or _
                        Option_35MCGA.Checked = True Then
                            FrameFrequencySelector.Visible = False
                        ElseIf Option_65MCG.Checked = True Or _
                        Option_50MCG.Checked = True Or _
                        Option_230MEG.Checked = True Or _
                        Option_200MEG.Checked = True Or _
                        Option_75MCGA.Checked = True Or _
                        Option_50MCGA.Checked = True Or _
                        Option_95MCGA.Checked = True Or _
                        Option_15MEG.Checked = True Then
                            FrameFrequencySelector.Visible = True
                        End If
                    End If

                    If FirmwarePartNum.Text = "56533" Or FirmwarePartNum.Text = "58081" Or FirmwarePartNum.Text = "58342" Then
                        ' Codes 1 to 10 check the matching engine option. Fractions cannot occur,
                        ' because dataValue is built from whole bytes.
                        If dataValue = 1 Then
                            Option_65MCG.Checked = True
                        ElseIf dataValue = 2 Then
                            Option_50MCG.Checked = True
                        ElseIf dataValue = 3 Then
                            Option_35SBCG.Checked = True
                        ElseIf dataValue = 4 Then
                            Option_230MEG.Checked = True
                        ElseIf dataValue = 5 Then
                            Option_200MEG.Checked = True
                        ElseIf dataValue = 6 Then
                            Option_75MCGA.Checked = True
                        ElseIf dataValue = 7 Then
                            Option_50MCGA.Checked = True
                        ElseIf dataValue = 8 Then
                            Option_95MCGA.Checked = True
                        ElseIf dataValue = 9 Then
                            Option_35MCGA.Checked = True
                        ElseIf dataValue = 10 Then
                            Option_15MEG.Checked = True
                        ElseIf dataValue > 10 Or dataValue = 0 Then
                            ' A code of 0 or above 10 clears all ten options one by one, leaving
                            ' no engine type selected. The frame-frequency test and the log
                            ' layouts below then see no option checked.
                            Option_65MCG.Checked = False
                            Option_50MCG.Checked = False
                            Option_35SBCG.Checked = False
                            Option_230MEG.Checked = False
                            Option_200MEG.Checked = False
                            Option_75MCGA.Checked = False
                            Option_50MCGA.Checked = False
                            Option_95MCGA.Checked = False
                            Option_35MCGA.Checked = False
                            Option_15MEG.Checked = False
                        End If

                    End If


                    ' Parts 56533 and 58081 use the MCGA names for codes 6 to 9, and part 58342
                    ' uses MCGB names. Codes 1, 2, 4, 5, 6, 7, 8 and 10 also need a 50 or 60 Hz
                    ' option checked.
                    If FirmwarePartNum.Text = "56533" Or FirmwarePartNum.Text = "58081" Then


                        ' Code 0 is the only one shown in red. Every matched model name sets the
                        ' color back to black.
                        If dataValue = 0 Then
                            modelType.Text = "No Engine Type Selected"
                            modelType.ForeColor = Color.Red

                        ElseIf dataValue = 1 And Option60Hz.Checked = True Then
                            modelType.Text = "6.5 MCG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 1 And Option50Hz.Checked = True Then
                            modelType.Text = "5.2 MCG-514"
                            modelType.ForeColor = Color.Black


                        ElseIf dataValue = 2 And Option60Hz.Checked = True Then
                            modelType.Text = "5.0 MCG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 2 And Option50Hz.Checked = True Then
                            modelType.Text = "4.2 MCG-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 3 Then
                            modelType.Text = "3.5 SBCG"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 4 And Option60Hz.Checked = True Then
                            modelType.Text = "23.0 MEG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 4 And Option50Hz.Checked = True Then
                            modelType.Text = "18.0 MEG-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 5 And Option60Hz.Checked = True Then
                            modelType.Text = "20.0 MEG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 5 And Option50Hz.Checked = True Then
                            modelType.Text = "16.0 MEG-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 6 And Option60Hz.Checked = True Then
                            modelType.Text = "7.5 MCGA-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 6 And Option50Hz.Checked = True Then
                            modelType.Text = "6.2 MCGA-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 7 And Option60Hz.Checked = True Then
                            modelType.Text = "5.0 MCGA-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 7 And Option50Hz.Checked = True Then
                            modelType.Text = "4.2 MCGA-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 8 And Option60Hz.Checked = True Then
                            modelType.Text = "9.5 MCGA-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 8 And Option50Hz.Checked = True Then
                            modelType.Text = "7.6 MCGA-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 9 Then
                            modelType.Text = "3.5 MCGA"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 10 And Option60Hz.Checked = True Then
                            modelType.Text = "15.0 MEG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 10 And Option50Hz.Checked = True Then
                            modelType.Text = "12.0 MEG-514"
                            modelType.ForeColor = Color.Black

                        Else
                            ' Reached for codes above 10, or for a frequency-dependent code when
                            ' neither frequency option is checked. Example: code 4 with both
                            ' unchecked shows "4". ForeColor is left unchanged, so red from an
                            ' earlier code 0 stays.
                            modelType.Text = dataValue
                        End If
                    ElseIf FirmwarePartNum.Text = "58342" Then

                        ' Same code-to-name table as the 56533/58081 branch except for codes 6 to
                        ' 9.
                        If dataValue = 0 Then
                            modelType.Text = "No Engine Type Selected"
                            modelType.ForeColor = Color.Red

                        ElseIf dataValue = 1 And Option60Hz.Checked = True Then
                            modelType.Text = "6.5 MCG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 1 And Option50Hz.Checked = True Then
                            modelType.Text = "5.2 MCG-514"
                            modelType.ForeColor = Color.Black


                        ElseIf dataValue = 2 And Option60Hz.Checked = True Then
                            modelType.Text = "5.0 MCG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 2 And Option50Hz.Checked = True Then
                            modelType.Text = "4.2 MCG-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 3 Then
                            modelType.Text = "3.5 SBCG"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 4 And Option60Hz.Checked = True Then
                            modelType.Text = "23.0 MEG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 4 And Option50Hz.Checked = True Then
                            modelType.Text = "18.0 MEG-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 5 And Option60Hz.Checked = True Then
                            modelType.Text = "20.0 MEG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 5 And Option50Hz.Checked = True Then
                            modelType.Text = "16.0 MEG-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 6 And Option60Hz.Checked = True Then
                            ' Codes 6 to 9 differ from the other table only in the MCGB spelling.
                            ' The 60 Hz and 50 Hz pairs keep the same numbers.
                            modelType.Text = "7.5 MCGB-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 6 And Option50Hz.Checked = True Then
                            modelType.Text = "6.2 MCGB-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 7 And Option60Hz.Checked = True Then
                            modelType.Text = "5.0 MCGB-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 7 And Option50Hz.Checked = True Then
                            modelType.Text = "4.2 MCGB-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 8 And Option60Hz.Checked = True Then
                            modelType.Text = "9.5 MCGB-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 8 And Option50Hz.Checked = True Then
                            modelType.Text = "7.6 MCGB-514"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 9 Then
                            modelType.Text = "3.5 MCGB"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 10 And Option60Hz.Checked = True Then
                            modelType.Text = "15.0 MEG-614"
                            modelType.ForeColor = Color.Black

                        ElseIf dataValue = 10 And Option50Hz.Checked = True Then
                            modelType.Text = "12.0 MEG-514"
                            modelType.ForeColor = Color.Black

                        Else
                            ' Same numeric fallback as above: an unmatched code is shown as its
                            ' number, and the color is not changed.
                            modelType.Text = dataValue
                        End If
                    ElseIf FirmwarePartNum.Text = "55564" Then
                        ' Part 55564 always shows the frequency selector. It uses a two-code table
                        ' in which 0 and 1 mean different engines from the other parts, and it
                        ' never sets a color.
                        FrameFrequencySelector.Visible = True

                        ' Any other code, or no frequency option checked, matches nothing, so
                        ' modelType keeps its previous text.
                        If dataValue = 0 And Option60Hz.Checked = True Then
                            modelType.Text = "6.5 MCG-614"

                        ElseIf dataValue = 0 And Option50Hz.Checked = True Then
                            modelType.Text = "5.2 MCG-514"

                        ElseIf dataValue = 1 And Option60Hz.Checked = True Then
                            modelType.Text = "5.0 MCG-614"

                        ElseIf dataValue = 1 And Option50Hz.Checked = True Then
                            modelType.Text = "4.2 MCG-514"

                        End If

                    ElseIf FirmwarePartNum.Text = "55172" Or FirmwarePartNum.Text = "55869" Then
                        ' Parts 55172 and 55869 ignore the received code. They always show the
                        ' same fixed name with the selector hidden.
                        FrameFrequencySelector.Visible = False
                        modelType.Text = "3.5 SBCG"
                    End If
                Case 169   'Frequency
                    ' Only exactly 50 or 60 checks a frequency option.
                    If dataValue = 60 Then
                        frequencySelected.Text = "60 Hz"
                        ' These options are read by later ID 166 frames to choose between the -614
                        ' and -514 model names.
                        Option60Hz.Checked = True
                    ElseIf dataValue = 50 Then
                        frequencySelected.Text = "50 Hz"
                        Option50Hz.Checked = True
                    Else
                        ' Any other value unchecks both options. Later frequency-dependent engine
                        ' codes in Case 166 then fall through to the numeric fallback.
                        frequencySelected.Text = "Unknown"
                        Option60Hz.Checked = False
                        Option50Hz.Checked = False
                    End If
                Case 172   'Engine State
                    ' Codes above 4 match no branch and leave the previous state text in place.
                    If dataValue = 0 Then
                        txtEngineState.Text = "Idle"
                    ElseIf dataValue = 1 Then
                        txtEngineState.Text = "Crank"
                    ElseIf dataValue = 2 Then
                        txtEngineState.Text = "Run"
                    ElseIf dataValue = 3 Then
                        txtEngineState.Text = "Shutdown"
                    ElseIf dataValue = 4 Then
                        txtEngineState.Text = "Idle Wait"
                    End If
                Case 175   'ECU software version
                    ' ECU_VERSION is compared with the whole 32-bit value. On a mismatch, the
                    ' modal box blocks the UI thread until it is dismissed, and then ClosePort and
                    ' VersionChecked are set. This method reads neither flag.
                    If dataValue <> ECU_VERSION Then
                        MsgBox("This version of Interface software is not compatable with the loaded version of ECU software", MsgBoxStyle.OkOnly)
                        ClosePort = True
                        VersionChecked = 0
                    Else
                        ' A matching version sets VersionChecked to 1 and leaves ClosePort
                        ' untouched.
                        VersionChecked = 1
                    End If
                Case 177   'Lambda set point
                    ' 16-bit signed in thousandths: 1000 gives "1.000", and 65036 gives (65036 −
                    ' 65536)/1000 = "-0.500".
                    If dataValue >= 2 ^ 15 Then wbLambdaSp.Text = Format((dataValue - 65536) / 1000, "0.000") Else wbLambdaSp.Text = Format(dataValue / 1000, "0.000")
                Case 180   'PID set point
                    ' Raw set point, shown without scaling.
                    pidSetPoint.Text = dataValue
                Case 182   'Engine Shutdown State
                    ' Code 0 shows white. Each listed fault and any code above 29 shows pink, and
                    ' codes above 29 are shown as their number.
                    If dataValue = 0 Then
                        txtEngineShutdowns.Text = "Normal Conditions"
                        txtEngineShutdowns.BackColor = Color.White
                    ElseIf dataValue = 1 Then
                        txtEngineShutdowns.Text = "Low Battery Level on Crank"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 2 Then
                        txtEngineShutdowns.Text = "Over Crank Timeout"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 3 Then
                        txtEngineShutdowns.Text = "High Engine Coolant Temperature"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 4 Then
                        txtEngineShutdowns.Text = "Shorted Engine Coolant Sensor"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 5 Then
                        txtEngineShutdowns.Text = "Opened Engine Coolant Sensor"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 6 Then
                        txtEngineShutdowns.Text = "Over Speed"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 7 Then
                        txtEngineShutdowns.Text = "Under Speed"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 8 Then
                        txtEngineShutdowns.Text = "High Exhaust Temperature"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 9 Then
                        txtEngineShutdowns.Text = "Low Oil Pressure"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 10 Then
                        txtEngineShutdowns.Text = "Shorted Oil Pressure Sensor"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 11 Then
                        txtEngineShutdowns.Text = "Opened Oil Pressure Sensor"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 12 Then
                        txtEngineShutdowns.Text = "External Shutdown Device"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 13 Then
                        txtEngineShutdowns.Text = "Loss of Speed Signal"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 14 Then
                        txtEngineShutdowns.Text = "Loss of CAM Sensor Signal"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 15 Then
                        txtEngineShutdowns.Text = "Low Battery Level"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 16 Then
                        txtEngineShutdowns.Text = "Loss of Home Position"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 17 Then
                        txtEngineShutdowns.Text = "Faulty Speed Signal"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 18 Then
                        txtEngineShutdowns.Text = "No Speed Signal On Crank"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 19 Then
                        txtEngineShutdowns.Text = "Wideband Out Of Range"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 20 Then
                        txtEngineShutdowns.Text = "Wideband Not Crossing Stoich"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 21 Then
                        txtEngineShutdowns.Text = "Wideband Heater Fault"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 22 Then
                        txtEngineShutdowns.Text = "Faulty Map Sensor"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 23 Then
                        txtEngineShutdowns.Text = "Lambda SP Never Achieved"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 24 Then
                        txtEngineShutdowns.Text = "High Battery Voltage"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 25 Then
                        txtEngineShutdowns.Text = "Low Battery On Stepper Init"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 26 Then
                        txtEngineShutdowns.Text = "Wideband Open"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 27 Then
                        txtEngineShutdowns.Text = "Oil Pressure Connector Issue"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 28 Then
                        txtEngineShutdowns.Text = "Oil Pressure Corrupt EEPROM"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue = 29 Then
                        txtEngineShutdowns.Text = "ECU Corrupt EEPROM"
                        txtEngineShutdowns.BackColor = Color.Pink
                    ElseIf dataValue > 29 Then
                        ' Unnamed codes still turn the box pink, so a new shutdown code stays
                        ' visible as a fault.
                        txtEngineShutdowns.Text = dataValue
                        txtEngineShutdowns.BackColor = Color.Pink
                    End If
                Case 183   'Lambda set point not achieved
                    ' Codes above 5 match no branch and keep the previous text.
                    If dataValue = 0 Then
                        lamdaSPNotAchieved.Text = "NORMAL OPERATION"
                    ElseIf dataValue = 1 Then
                        lamdaSPNotAchieved.Text = "CLOSED LOOP DISABLED"
                    ElseIf dataValue = 2 Then
                        lamdaSPNotAchieved.Text = "SENSOR OUT OF RANGE"
                    ElseIf dataValue = 3 Then
                        lamdaSPNotAchieved.Text = "NOT CROSSING STOICH"
                    ElseIf dataValue = 4 Then
                        lamdaSPNotAchieved.Text = "HEATER MALFUNCTION"
                    ElseIf dataValue = 5 Then
                        lamdaSPNotAchieved.Text = "LAMBDA SP NEVER ACHIEVED"
                    End If
                Case 187   'Firmware part number and revision
                    ' The value is packed with the part number in the low 16 bits, a revision
                    ' character in bits 16–23 and the minor revision in the top byte. Example:
                    ' 2·16777216 + 66·65536 + 56533 = 37936341 gives part "56533", major Chr(66) =
                    ' "B" and minor "2".
                    FirmwarePartNum.Text = dataValue Mod 65536
                    ' Mod 16777216 drops the top byte, and \ 65536 then isolates byte 3. Chr turns
                    ' that byte into a single character.
                    FirmwareMajorRev.Text = Chr((dataValue Mod 16777216) \ 65536)
                    ' Integer division by 2^24 leaves only the top byte, a number from 0 to 255.
                    FirmwareMinorRev.Text = dataValue \ 16777216
                    ' The part number is stored as text and compared as a string here, in Case 166
                    ' and in the logging. The first matching branch wins, so parts 55172 and 55869
                    ' hide the selector whatever engine option is checked.
                    If FirmwarePartNum.Text = "55172" Or FirmwarePartNum.Text = "55869" Or _
                    Option_35SBCG.Checked = True Or _
                    Option_35MCGA.Checked = True Then
                        FrameFrequencySelector.Visible = False
                    ElseIf FirmwarePartNum.Text = "55564" Or _
                    Option_65MCG.Checked = True Or _
                    Option_50MCG.Checked = True Or _
                    Option_230MEG.Checked = True Or _
                    Option_200MEG.Checked = True Or _
                    Option_15MEG.Checked = True Or _
                    Option_75MCGA.Checked = True Or _
                    Option_50MCGA.Checked = True Or _
                    Option_95MCGA.Checked = True Then
                        FrameFrequencySelector.Visible = True
                    Else
                        ' Reached when no listed part number or engine option matches, for example
                        ' before any engine type has been received.
                        FrameFrequencySelector.Visible = False
                    End If
                    If FirmwarePartNum.Text = "55172" Or FirmwarePartNum.Text = "55869" Or _
                    Option_35SBCG.Checked = True Or _
                    Option_35MCGA.Checked = True Then
                        ' This group hides both the third and fourth pulse-width fields together
                        ' with their labels.
                        Label52.Visible = False
                        pw_microsec_3.Visible = False
                        Label67.Visible = False
                        Label8.Visible = False
                        pw_microsec_4.Visible = False
                        Label7.Visible = False
                    ElseIf FirmwarePartNum.Text = "55564" Or _
                    Option_65MCG.Checked = True Or _
                    Option_50MCG.Checked = True Or _
                    Option_75MCGA.Checked = True Or _
                    Option_50MCGA.Checked = True Then
                        ' Only the fourth pulse-width field and its labels are hidden. The
                        ' third-field controls keep whatever visibility they already had.
                        Label8.Visible = False
                        pw_microsec_4.Visible = False
                        Label7.Visible = False
                    Else
                        ' All other cases show the fourth field. Label52, pw_microsec_3 and
                        ' Label67 are not touched here, so they keep the visibility set by an
                        ' earlier frame.
                        Label8.Visible = True
                        pw_microsec_4.Visible = True
                        Label7.Visible = True
                    End If
                Case 188   'Engine hours
                    ' The device counts minutes, and dividing by 60 gives hours: 90 shows as
                    ' "1.5".
                    curEngineHours.Text = Format(dataValue / 60, "0.0")
                Case 189   'OBD MIL state
                    If dataValue = 0 Then
                        ' Codes above 3 match no branch and leave the text unchanged.
                        obdMilStateMachine.Text = "INTITIAL EMISSION CHECK"
                    ElseIf dataValue = 1 Then
                        obdMilStateMachine.Text = "NO EMISSION FAULT"
                    ElseIf dataValue = 2 Then
                        obdMilStateMachine.Text = "EMISSION FAULT"
                    ElseIf dataValue = 3 Then
                        obdMilStateMachine.Text = "FAULT RECOVERY"
                    End If
                Case 190   'Wideband O2 states
                    If dataValue = 0 Then
                        ' Codes above 8 match no branch and keep the previous text.
                        widebandO2States.Text = "WB TIME STAMP"
                    ElseIf dataValue = 1 Then
                        widebandO2States.Text = "WB HEATER WARMUP"
                    ElseIf dataValue = 2 Then
                        widebandO2States.Text = "ECT WARMUP PERIOD"
                    ElseIf dataValue = 3 Then
                        widebandO2States.Text = "CL START COMP"
                    ElseIf dataValue = 4 Then
                        widebandO2States.Text = "WB CL NO FAULT CHECKS"
                    ElseIf dataValue = 5 Then
                        widebandO2States.Text = "WB OPEN LOOP"
                    ElseIf dataValue = 6 Then
                        widebandO2States.Text = "WB CLOSED LOOP"
                    ElseIf dataValue = 7 Then
                        widebandO2States.Text = "WB POWER STATE"
                    ElseIf dataValue = 8 Then
                        widebandO2States.Text = "WB TRANSIENT STATE"
                    End If
                Case 191   'Wideband O2 heater status
                    If dataValue = 0 Then
                        ' Codes above 6 keep the previous text.
                        wbO2HeaterStatus.Text = "INITIALIZE"
                    ElseIf dataValue = 1 Then
                        wbO2HeaterStatus.Text = "DELAY FOR CHECKS"
                    ElseIf dataValue = 2 Then
                        wbO2HeaterStatus.Text = "NORMAL TEMPERATURE"
                    ElseIf dataValue = 3 Then
                        wbO2HeaterStatus.Text = "LOW TEMP WARNING"
                    ElseIf dataValue = 4 Then
                        wbO2HeaterStatus.Text = "HIGH TEMP WARNING"
                    ElseIf dataValue = 5 Then
                        wbO2HeaterStatus.Text = "LOW TEMP FAILURE"
                    ElseIf dataValue = 6 Then
                        wbO2HeaterStatus.Text = "HIGH TEMP FAILURE"
                    End If

                Case 79   'Warning / shutdown record
                    ' This Case uses the fields set before the Select, not dataValue, which stays
                    ' 0 for ID 79. Each frame appends one line, so a record sent twice appears
                    ' twice. Example: state 9 at 1505 minutes adds " SHUTDOWN LOW OIL PRESSURE -
                    ' at: 25 Hours and 5 Minutes".
                    If warningShutdownState = 0 Then
                        ' Every branch builds the same " - at: H Hours and M Minutes" suffix from
                        ' the decoded record time. Only the state text in front of it changes.
                        lstWarningShutdownRecords.Items.Add(" NORMAL OPERATION - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 1 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOW BATTERY ON CRANK - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 2 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN OVERCRANK TIMEOUT - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 3 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN HIGH ENGINE COOLANT TEMPERATURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 4 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN SHORTED ENGINE COOLANT SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 5 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN OPEN ENGINE COOLANT SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 6 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN OVERSPEED - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 7 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN UNDERSPEED - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 8 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN HIGH EXHAUST TEMPERATURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 9 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOW OIL PRESSURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 10 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN SHORTED OIL PRESSURE SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 11 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN OPEN OIL PRESSURE SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 12 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN EXTERNAL SHUTDOWN DEVICE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 13 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOSS OF SPEED SIGNAL - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 14 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOSS OF CAM SENSOR SIGNAL - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 15 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING LOW BATTERY VOLTAGE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 16 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING HIGH BATTERY VOLTAGE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 17 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING POSSIBLE FAULTY MAP SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 18 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING HIGH ENGINE COOLANT TEMPERATURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 19 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING LOW ENGINE COOLANT TEMPERATUE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 20 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING HIGH AIR TEMPERATURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 21 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING LOW AIR TEMPERATURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 22 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING SHORTED AIR TEMPERATURE SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 23 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING OPEN AIR TEMPERATURE SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 24 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING OVERSPEED - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 25 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING UNDERSPEED - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 26 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING HIGH EXHAUST TEMPERATURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 27 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING LOW OIL PRESSURE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 28 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING OPEN OIL PRESSURE SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 29 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING SHORTED OIL PRESSURE SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 30 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING AC VOLTAGE TOO HIGH - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 31 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING AC VOLTAGE TOO LOW - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 32 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING AC CURRENT TOO HIGH - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 33 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING CRANK SENSOR ISSUE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 34 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING SHORTED ENGINE COOLANT SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 35 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING OPEN ENGINE COOLANT SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 36 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING EXTERNAL SHUTDOWN DEVICE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 37 Then
                        lstWarningShutdownRecords.Items.Add(" WARNING OVERLOAD CONDITION - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 38 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOW BATTERY LEVEL - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 39 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOSS OF HOME POS. - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 40 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN FAULTY SPEED SIGNAL - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 41 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN NO SPEED SIGNAL ON CRANK - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 42 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN WIDEBAND OUT OF RANGE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 43 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN WIDEBAND NOT CROSSING STOICH - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 44 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN WIDEBAND HEATER FAULT - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 45 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN FAULTY MAP SENSOR - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 46 Then
                        lstWarningShutdownRecords.Items.Add(" WBO2 NORMAL CONDITION - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 47 Then
                        lstWarningShutdownRecords.Items.Add(" LAMBDA SP NEVER ACHIEVED - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 48 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN HIGH BATTERY VOLTAGE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 49 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN LOW BATTERY ON STEPPER INIT - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 50 Then
                        lstWarningShutdownRecords.Items.Add(" SHUTDOWN WIDEBAND OPEN - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 51 Then
                        lstWarningShutdownRecords.Items.Add(" HIGH BATTERY TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 52 Then
                        lstWarningShutdownRecords.Items.Add(" LOW BATTERY TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 53 Then
                        lstWarningShutdownRecords.Items.Add(" NO CAM SIGNAL TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 54 Then
                        lstWarningShutdownRecords.Items.Add(" ECT HIGH TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 55 Then
                        lstWarningShutdownRecords.Items.Add(" ECT OPEN TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 56 Then
                        lstWarningShutdownRecords.Items.Add(" ECT SHORTED TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 57 Then
                        lstWarningShutdownRecords.Items.Add(" OVERSPEED TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 58 Then
                        lstWarningShutdownRecords.Items.Add(" UNDERSPEED TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 59 Then
                        lstWarningShutdownRecords.Items.Add(" NO CRANK SIGNAL TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 60 Then
                        lstWarningShutdownRecords.Items.Add(" FAULTY CRANK SIGNAL TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 61 Then
                        lstWarningShutdownRecords.Items.Add(" STEPPER LOSS OF HOME TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 62 Then
                        lstWarningShutdownRecords.Items.Add(" LOSS OF SPEED SIGNAL TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 63 Then
                        lstWarningShutdownRecords.Items.Add(" OVERCRANK TIMEOUT TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 64 Then
                        lstWarningShutdownRecords.Items.Add(" LOW BAT ON STEP INIT TRANS. TO IDLE - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 65 Then
                        ' From state 65 on, the names are in mixed case rather than capitals, so
                        ' log text for these states does not match the earlier style.
                        lstWarningShutdownRecords.Items.Add(" Oil Pressure Connector Issue - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 66 Then
                        lstWarningShutdownRecords.Items.Add(" Oil Pressure Corrupt EEPROM - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 67 Then
                        lstWarningShutdownRecords.Items.Add(" ECU Corrupt EEPROM - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    ElseIf warningShutdownState = 68 Then
                        lstWarningShutdownRecords.Items.Add(" Warning Low Bat. On Crank Trans. To Idle - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")

                    ElseIf warningShutdownState < 0 Or warningShutdownState > 68 Then
                        ' States above 68 are listed by their number, with the same time suffix,
                        ' so new codes still produce an entry.
                        lstWarningShutdownRecords.Items.Add(" " + warningShutdownState.ToString + " - at: " + warning_shutdown_hours.ToString + " Hours and " + warning_shutdown_minutes.ToString + " Minutes")
                    End If
                Case 225   'EMS fault state
                    ' The low byte is the fault code and the upper three bytes hold a minute
                    ' count. Example: 15362 = 60·256 + 2 gives "WIDEBAND 02 SENSOR" and 60/60 =
                    ' "1.0".
                    faultState = dataValue Mod 256
                    If faultState = 0 Then
                        curEmsFaultState.Text = "NORMAL OPERATION"
                    ElseIf faultState = 1 Then
                        curEmsFaultState.Text = "CLOSED LOOP DISABLED"
                    ElseIf faultState = 2 Then
                        curEmsFaultState.Text = "WIDEBAND 02 SENSOR"
                    ElseIf faultState = 3 Then
                        curEmsFaultState.Text = "NOT CROSSING STOICH"
                    ElseIf faultState = 4 Then
                        curEmsFaultState.Text = "HEATER MALFUNCTION"
                    End If
                    ' \ 256 removes the fault byte before the minutes are turned into hours. This
                    ' runs even when the fault code matched no text above.
                    curTimeStamp.Text = Format((dataValue \ 256) / 60, "0.0")
                Case 227   'Wideband offset
                    ' Signed 32-bit decoding: 4294967291 shows as −5.
                    If dataValue >= 2 ^ 31 Then widebandOffset.Text = dataValue - (2 ^ 32) Else widebandOffset.Text = dataValue

                Case 229   'Wideband O2 heater states
                    ' Codes above 6 keep the previous text.
                    If dataValue = 0 Then
                        wbO2HeaterStates.Text = "INITIALIZATION"
                    ElseIf dataValue = 1 Then
                        wbO2HeaterStates.Text = "LIGHTOFF DELAY"
                    ElseIf dataValue = 2 Then
                        wbO2HeaterStates.Text = "RAMPING"
                    ElseIf dataValue = 3 Then
                        wbO2HeaterStates.Text = "MAX LIGHTOFF VOLTS"
                    ElseIf dataValue = 4 Then
                        wbO2HeaterStates.Text = "HEATER ON FULL"
                    ElseIf dataValue = 5 Then
                        wbO2HeaterStates.Text = "PID CONTROL"
                    ElseIf dataValue = 6 Then
                        wbO2HeaterStates.Text = "HEATER FAULT"
                    End If

                Case 231   'Engine Warning State
                    ' Only the low byte is used; 261 = 256 + 5 shows state 5. Code 0 is white,
                    ' every other code is light yellow, and codes above 45 are shown as their
                    ' number.
                    warningState = dataValue Mod 256
                    If warningState = 0 Then
                        txtEngineWarningState.Text = "Normal Conditions"
                        txtEngineWarningState.BackColor = Color.White
                    ElseIf warningState = 1 Then
                        txtEngineWarningState.Text = "Low Battery Voltage"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 2 Then
                        txtEngineWarningState.Text = "High Battery Voltage"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 3 Then
                        txtEngineWarningState.Text = "Possible Faulty MAP Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 4 Then
                        txtEngineWarningState.Text = "High Engine Coolant Temperature"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 5 Then
                        txtEngineWarningState.Text = "Low Engine Coolant Temperature"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 6 Then
                        txtEngineWarningState.Text = "High Air Temperature"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 7 Then
                        txtEngineWarningState.Text = "Low Air Temperature"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 8 Then
                        txtEngineWarningState.Text = "Shorted Air Temperature Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 9 Then
                        txtEngineWarningState.Text = "Opened Air Temperature Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 10 Then
                        txtEngineWarningState.Text = "Overspeen Warning"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 11 Then
                        txtEngineWarningState.Text = "Underspeen Warning"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 12 Then
                        txtEngineWarningState.Text = "High Exhaust Temperature"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 13 Then
                        txtEngineWarningState.Text = "Low Oil Pressure"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 14 Then
                        txtEngineWarningState.Text = "Opened Oil Pressure Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 15 Then
                        txtEngineWarningState.Text = "Shorted Oil Pressure Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow

                    ElseIf warningState = 16 Then
                        txtEngineWarningState.Text = "AC Voltage is too High"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 17 Then
                        txtEngineWarningState.Text = "AC Voltage is too Low"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 18 Then
                        txtEngineWarningState.Text = "AC Current is too High"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 19 Then
                        txtEngineWarningState.Text = "Possible Faulty Speed Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 20 Then
                        txtEngineWarningState.Text = "Shorted Engine Coolant Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 21 Then
                        txtEngineWarningState.Text = "Opened Engine Coolant Sensor Sensor"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 22 Then
                        txtEngineWarningState.Text = "External Shutdown Device"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 23 Then
                        txtEngineWarningState.Text = "Warning Overload Condition"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 24 Then
                        txtEngineWarningState.Text = "Overload Condition"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 25 Then
                        txtEngineWarningState.Text = "Possible Underspeed Warning"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 26 Then
                        txtEngineWarningState.Text = "Possible Underspeed Shutdown"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 27 Then
                        txtEngineWarningState.Text = "Warning Wideband Open"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 28 Then
                        txtEngineWarningState.Text = "High Battery Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 29 Then
                        txtEngineWarningState.Text = "Low Battery Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 30 Then
                        txtEngineWarningState.Text = "Cam No Signal Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 31 Then
                        txtEngineWarningState.Text = "High ECT Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 32 Then
                        txtEngineWarningState.Text = "Open ECT Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 33 Then
                        txtEngineWarningState.Text = "Shorted ECT Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 34 Then
                        txtEngineWarningState.Text = "Overspeed Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 35 Then
                        txtEngineWarningState.Text = "Underspeed Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 36 Then
                        txtEngineWarningState.Text = "No Crank Signal Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 37 Then
                        txtEngineWarningState.Text = "Faulty Crank Signal Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 38 Then
                        txtEngineWarningState.Text = "Stepper Loss of Home Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 39 Then
                        txtEngineWarningState.Text = "Loss of Speed Signal Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 40 Then
                        txtEngineWarningState.Text = "Overcrank Timeout Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 41 Then
                        txtEngineWarningState.Text = "Low Bat on Step Init Trans. to Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 42 Then
                        txtEngineWarningState.Text = "Oil Pressure Connector Issue"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 43 Then
                        txtEngineWarningState.Text = "Oil Pressure Corrupt EEProm"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 44 Then
                        txtEngineWarningState.Text = "ECU Corrupt EEProm"
                        txtEngineWarningState.BackColor = Color.LightYellow
                    ElseIf warningState = 45 Then
                        txtEngineWarningState.Text = "Low Bat. On Run Trans. To Idle"
                        txtEngineWarningState.BackColor = Color.LightYellow

                    ElseIf warningState > 45 Then
                        txtEngineWarningState.Text = warningState
                        txtEngineWarningState.BackColor = Color.LightYellow
                    End If


                Case 234   'transCompStateMachine
                    ' Codes above 7 match no branch and keep the previous state name.
                    If dataValue = 0 Then
                        transCompStateMachine.Text = "COMP_INIT"
                    ElseIf dataValue = 1 Then
                        transCompStateMachine.Text = "STEADY_STATE"
                    ElseIf dataValue = 2 Then
                        transCompStateMachine.Text = "POSS_ACCEL"
                    ElseIf dataValue = 3 Then
                        transCompStateMachine.Text = "POSS_DECEL"
                    ElseIf dataValue = 4 Then
                        transCompStateMachine.Text = "DECEL"
                    ElseIf dataValue = 5 Then
                        transCompStateMachine.Text = "DECEL_DELAY"
                    ElseIf dataValue = 6 Then
                        transCompStateMachine.Text = "ACCEL"
                    ElseIf dataValue = 7 Then
                        transCompStateMachine.Text = "ACCEL_DELAY"
                    End If
                Case 241   'accel amount
                    ' 16-bit signed decoding: 65535 shows as −1.
                    If dataValue >= 2 ^ 15 Then accelAmount.Text = dataValue - (2 ^ 16) Else accelAmount.Text = dataValue
                Case 242   'accel comp percent
                    ' 16-bit signed decoding, as for the accel amount.
                    If dataValue >= 2 ^ 15 Then accelCompPercent.Text = dataValue - (2 ^ 16) Else accelCompPercent.Text = dataValue

            End Select
            ' Logging runs after every frame, whatever its ID. Each row therefore holds the values
            ' currently displayed, not only the one just received. SerialIndex must be 1 as well
            ' as RecordData True.
            If RecordData = True And SerialIndex = 1 Then
                'Spreadsheet rows
                If Option_65MCG.Checked = True Or _
                    Option_50MCG.Checked = True Or _
                    FirmwarePartNum.Text = "55564" Or _
                    Option_75MCGA.Checked = True Or _
                    Option_50MCGA.Checked = True _
                Then

                    ' This layout includes pw_microsec through pw_microsec_3. The first column is
                    ' the elapsed time, CurrentTime() minus StartLogTime, and the rest are control
                    ' texts, so a field never updated logs its initial text. File number 3 must
                    ' already be open.
                    WriteLine(3, CurrentTime() - StartLogTime, mag_pickup.Text, pidSetPoint.Text, _
            pressure.Text, pw_microsec.Text, pw_microsec_2.Text, pw_microsec_3.Text, _
            stepperPositionCnt.Text, DeratedProportional.Text, pterm.Text, iterm.Text, dterm.Text, _
            EngineTemperature.Text, AirTemperature.Text, BatteryVoltage.Text, OilPressure.Text, widebandO2States.Text, wbLambdaSp.Text, _
            Lambda.Text, LambdaPTerm.Text, LambdaITerm.Text, LambdaPWTrim.Text, CurrentTemp.Text, wbO2HeaterStates.Text, wbO2HeaterStatus.Text, transCompStateMachine.Text, accelAmount.Text, accelCompPercent.Text, lamdaSPNotAchieved.Text, txtEngineShutdowns.Text, _
           txtEngineWarningState.Text, txtEngineState.Text, obdMilStateMachine.Text, curEmsFaultState.Text, IpCurrent.Text)

                ElseIf Option_35SBCG.Checked = True Or _
                    Option_35MCGA.Checked = True Or _
                    FirmwarePartNum.Text = "55172" Or _
                    FirmwarePartNum.Text = "55869" _
                Then

                    ' Same columns as the first layout minus pw_microsec_3, which matches the
                    ' controls hidden in Case 187 for this group.
                    WriteLine(3, CurrentTime() - StartLogTime, mag_pickup.Text, pidSetPoint.Text, _
            pressure.Text, pw_microsec.Text, pw_microsec_2.Text, _
            stepperPositionCnt.Text, DeratedProportional.Text, pterm.Text, iterm.Text, dterm.Text, _
            EngineTemperature.Text, AirTemperature.Text, BatteryVoltage.Text, OilPressure.Text, widebandO2States.Text, wbLambdaSp.Text, _
            Lambda.Text, LambdaPTerm.Text, LambdaITerm.Text, LambdaPWTrim.Text, CurrentTemp.Text, wbO2HeaterStates.Text, wbO2HeaterStatus.Text, transCompStateMachine.Text, accelAmount.Text, accelCompPercent.Text, lamdaSPNotAchieved.Text, txtEngineShutdowns.Text, _
           txtEngineWarningState.Text, txtEngineState.Text, obdMilStateMachine.Text, curEmsFaultState.Text, IpCurrent.Text)

                ElseIf Option_230MEG.Checked = True Or _
                    Option_200MEG.Checked = True Or _
                    Option_95MCGA.Checked = True Or _
                    Option_15MEG.Checked = True _
                Then

                    ' Adds pw_microsec_4. If no branch matches, for example with no engine option
                    ' checked and no listed part number, no row is written for this frame.
                    WriteLine(3, CurrentTime() - StartLogTime, mag_pickup.Text, pidSetPoint.Text, _
            pressure.Text, pw_microsec.Text, pw_microsec_2.Text, pw_microsec_3.Text, pw_microsec_4.Text, _
            stepperPositionCnt.Text, DeratedProportional.Text, pterm.Text, iterm.Text, dterm.Text, _
            EngineTemperature.Text, AirTemperature.Text, BatteryVoltage.Text, OilPressure.Text, widebandO2States.Text, wbLambdaSp.Text, _
            Lambda.Text, LambdaPTerm.Text, LambdaITerm.Text, LambdaPWTrim.Text, CurrentTemp.Text, wbO2HeaterStates.Text, wbO2HeaterStatus.Text, transCompStateMachine.Text, accelAmount.Text, accelCompPercent.Text, lamdaSPNotAchieved.Text, txtEngineShutdowns.Text, _
           txtEngineWarningState.Text, txtEngineState.Text, obdMilStateMachine.Text, curEmsFaultState.Text, IpCurrent.Text)

                End If

            End If
            ' While saveWarningShutdownLog is True, each frame writes every list entry again to
            ' file 4. The file therefore receives the whole list once per frame.
            If saveWarningShutdownLog = True And SerialIndex = 1 Then
                For Each record In lstWarningShutdownRecords.Items
                    ' WriteLine puts each entry on its own line as a quoted field.
                    WriteLine(4, record)
                Next
            End If

        End If
        ' Keeps the normal path from running into the handler label below.
        Exit Sub
' The handler is empty, so an error ends this frame's processing silently. The next frame starts
' afresh.
ErrHandler:
    End Sub
End Class
