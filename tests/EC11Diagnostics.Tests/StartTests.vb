''' <summary>
''' Check the port list and the Start Comm and Exit menu items. The first test reads the list as the
''' form's load gave it, and the socat link should be in it. Detect Comm Port rebuilds the list from
''' the ports present, dropping a name added by hand. Start Comm refuses in three cases: nothing
''' selected, an empty list, and a listed port that isn't there. Each refusal leaves the item
''' enabled and the port closed, and Detect then restores the list for later tests on the shared
''' window. Start and Finish turn the indicator green and red, and Exit answered No keeps the
''' window. Clicks that raise a box go through Post so Answer can reply.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheWindowWithThePortsListed()
        Assert.True(Ui(Function() Form.Visible))
        Assert.Contains(PortName, ListedAtStart)
    End Sub

    <Fact>
    Public Sub DetectCommPortRebuildsTheList()
        Ui(Sub()
               Form.ListBox1.Items.Add("/dev/ttyUSB_unplugged")
               Form.DetectCommPortToolStripMenuItem2.PerformClick()
           End Sub)
        Dim ports As List(Of String) = Ui(Function() Form.ListBox1.Items.Cast(Of String).ToList())
        Assert.Contains(PortName, ports)
        Assert.DoesNotContain("/dev/ttyUSB_unplugged", ports)
    End Sub

    <Fact>
    Public Sub StartCommRefusesWithNoPortSelectedOrListed()
        Ui(Sub() Form.ListBox1.ClearSelected())
        Post(AddressOf Form.StartCommCtrlSToolStripMenuItem2.PerformClick)
        Assert.Equal("You must select the active COM Ports before you can Start Communicating", Answer(DialogResult.OK))
        Ui(Sub() Form.ListBox1.Items.Clear())
        Post(AddressOf Form.StartCommCtrlSToolStripMenuItem2.PerformClick)
        Assert.Equal("You must detect the active COM Ports before you can Start Communicating", Answer(DialogResult.OK))
        ' A port listed by Detect and unplugged since.
        Ui(Sub() Form.ListBox1.SelectedIndex = Form.ListBox1.Items.Add("/dev/ttyUSB_unplugged"))
        Post(AddressOf Form.StartCommCtrlSToolStripMenuItem2.PerformClick)
        Assert.Contains("/dev/ttyUSB_unplugged", Answer(DialogResult.OK))
        Assert.True(Ui(Function() Form.StartCommCtrlSToolStripMenuItem2.Enabled))
        Assert.False(Ui(Function() Form.SerialPort1.IsOpen))
        Ui(Sub() Form.DetectCommPortToolStripMenuItem2.PerformClick())
    End Sub

    <Fact>
    Public Sub StartCommTurnsTheIndicatorGreenAndFinishCommBackRed()
        StartSession()
        Assert.Equal(Color.Green, Ui(Function() Form.comIndicator.ForeColor))
        FinishSession()
        Assert.Equal(Color.Red, Ui(Function() Form.comIndicator.ForeColor))
        Assert.Equal("Not Communicating", Ui(Function() Form.comIndicator.Text))
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoLeavesTheProgramRunning()
        Post(AddressOf Form.ExitCtrlXToolStripMenuItem1.PerformClick)
        Assert.Equal("Are you sure that you want to close the program?", Answer(DialogResult.No))
        Assert.True(Ui(Function() Form.Visible AndAlso Not Form.IsDisposed))
    End Sub

End Class
