''' <summary>
''' Feed frames into a session and check what the window shows for them. The first test sends seven
''' frames, waits for the shutdown text from the last, then reads the other texts in one call on the
''' window's thread. For example, 71425237 splits into low word 56533 and bytes 65 and 4, and 65496
''' read as a signed 16-bit value is -40. The second test sends ECU version 11, then two frames run
''' together, and expects one message and a closed session.
''' </summary>
Public Class ReadoutTests

    <Fact>
    Public Sub FramesShowTheTextsTheDecoderGives()
        StartSession()
        Send(187, 71425237)
        Send(169, 60)
        Send(166, 1)
        Send(21, 65496)
        Send(23, 138)
        Send(37, 65534)
        Send(182, 9)
        WaitFor(Function() Form.txtEngineShutdowns.Text = "Low Oil Pressure")
        Assert.Equal({"56533", "A", "4", "60 Hz", "6.5 MCG-614", "-40", "-40.0", "13.8", "cooling"},
                     Ui(Function() New String() {Form.FirmwarePartNum.Text, Form.FirmwareMajorRev.Text,
                                                 Form.FirmwareMinorRev.Text, Form.frequencySelected.Text,
                                                 Form.modelType.Text, Form.EngineTemperature.Text,
                                                 Form.EngineTemperatureF.Text, Form.BatteryVoltage.Text,
                                                 Form.Lambda.Text}))
        Assert.Equal(Color.Pink, Ui(Function() Form.txtEngineShutdowns.BackColor))
        FinishSession()
    End Sub

    <Fact>
    Public Sub AnEcuSoftwareVersionOtherThan12ShowsTheMessageOnceAndEndsTheSession()
        StartSession()
        Send(175, 11)
        ' The unit goes on sending while the message is up; the bytes reach the port run together.
        SendRaw(169, 60, 0, 0, 0, 0, 169, 60, 0, 0, 0, 0)
        Assert.Equal("This version of Interface software is not compatable with the loaded version of ECU software",
                     Answer(DialogResult.OK))
        WaitFor(Function() Not Form.SerialPort1.IsOpen)
        Threading.Thread.Sleep(500)
        Assert.Null(Ui(AddressOf ShownMessageBox))
        Assert.Equal("Not Communicating", Ui(Function() Form.comIndicator.Text))
    End Sub

End Class
