''' <summary>
''' Drive sessions through the Harness and check the bytes the played unit hears back. Each test
''' opens with StartSession and ends with FinishSession. In between, Send and SendRaw feed frames,
''' and Forget clears what was heard, so WaitToHear matches only later bytes. The 50 Hz click must
''' bring 196 then 50. Display asks for records 2 and 1 with 148, and 2-byte minute counts 300 and
''' 125 become 5 h 0 min and 2 h 5 min. A silent unit gets the start byte again.
''' </summary>
Public Class CommunicationsTests

    <Fact>
    Public Sub FiftyHertzDuringASessionSendsTheFrequencyCommand()
        StartSession()
        Send(169, 0)
        WaitFor(Function() Form.frequencySelected.Text = "Unknown")
        Forget()
        Ui(Sub() Form.Option50Hz.PerformClick())
        WaitToHear(196, 50)
        FinishSession()
    End Sub

    <Fact>
    Public Sub DisplayAsksForEachRecordAndListsTheAnswers()
        StartSession()
        Send(172, 0)
        Send(33, 2)
        Ui(Sub()
               Form.TabControl1.SelectedTab = Form.TabPage5
               Form.btnDisplayWarningShutdownLog.PerformClick()
           End Sub)
        WaitToHear(148, 2)
        SendRaw(79, 2, 6, 44, 1, 0)
        WaitToHear(148, 1)
        SendRaw(79, 1, 2, 125, 0, 0)
        WaitFor(Function() Form.lstWarningShutdownRecords.Items.Count = 2)
        Assert.Equal({" SHUTDOWN OVERSPEED - at: 5 Hours and 0 Minutes",
                      " SHUTDOWN OVERCRANK TIMEOUT - at: 2 Hours and 5 Minutes"},
                     ListLines())
        FinishSession()
    End Sub

    <Fact>
    Public Sub ASilentUnitGetsTheStartByteAgain()
        StartSession()
        Forget()
        WaitToHear(StartByte())
        FinishSession()
    End Sub

End Class
