Imports System.IO

Public Class LogTests

    ''' <summary>
    ''' A new GUID names each file in the temp folder, so no test or run reuses another's log.
    ''' </summary>
    Private Shared Function NewCsvPath() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
    End Function

    <Fact>
    Public Sub DataLogWritesTheEngineGroupHeaderAndARowAFrame()
        Dim log As String = NewCsvPath()
        StartSession()
        ' ReadoutTests shows that version 11 ends the session, so 12 is sent here to keep it going
        ' while the log runs.
        Send(175, 12)
        Send(187, 71425237)
        Send(166, 1)
        ' Post, because this click waits on the modal save dialog; SaveAs then types the path and
        ' presses Save.
        Post(AddressOf Form.StartLoggingToolStripMenuItem2.PerformClick)
        SaveAs(log)
        ' The log must be open before frame 23 is sent, or that frame makes no row.
        WaitFor(Function() Form.datalogIndicator.Text = "Data Logging")
        Send(23, 139)
        Ui(Sub() Form.FinishLoggingToolStripMenuItem2.PerformClick())

        Dim lines As String() = File.ReadAllLines(log)
        ' The header is found by its first column, not by its position, so any lines written above
        ' it don't matter.
        Dim header As Integer = Array.FindIndex(lines, Function(line) line.StartsWith("""Log Time (ms)"""))
        Assert.Contains("""Pulse Width 3 (us)"",""Current Stepper Pos.""", lines(header))
        ' Frame 23 with 139 gives "13.9" in column index 14 of the last row, just as 138 shows
        ' 13.8 in BatteryVoltage.
        Assert.Equal("""13.9""", lines.Last().Split(","c)(14))
        Assert.Equal("Not Data Logging", Ui(Function() Form.datalogIndicator.Text))

        ' A disk that fills while logging, a small tmpfs with 4 KiB free: Finish Logging still
        ' closes the log.
        Dim disk As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        ' Mounting a tmpfs needs rights to mount; the 8 KiB mount with a 4096-byte filler leaves
        ' about 4 KiB for the log.
        Directory.CreateDirectory(disk)
        Process.Start("mount", "-t tmpfs -o size=8k tmpfs " & disk).WaitForExit()
        File.WriteAllBytes(Path.Combine(disk, "filler"), New Byte(4095) {})
        Post(AddressOf Form.StartLoggingToolStripMenuItem2.PerformClick)
        SaveAs(Path.Combine(disk, "filled.csv"))
        WaitFor(Function() Form.datalogIndicator.Text = "Data Logging")
        ' Thirty rows are more than the space left, so writes fail before Finish Logging is
        ' clicked.
        For row As Integer = 1 To 30
            Send(23, 139)
        Next
        Ui(Sub() Form.FinishLoggingToolStripMenuItem2.PerformClick())
        Assert.Equal("Not Data Logging", Ui(Function() Form.datalogIndicator.Text))
        ' A lazy unmount detaches the tmpfs even if the log file is still held open.
        Process.Start("umount", "-l " & disk).WaitForExit()
        FinishSession()
    End Sub

    <Fact>
    Public Sub DisplayRefusesOutsideIdleOrShutdownElseShowsTheNoRecordsLine()
        StartSession()
        ShowWarningsTab()
        ' With 172 at 2, Display refuses with the message; the 3 sent later lets it through.
        Send(172, 2)
        Post(AddressOf Form.btnDisplayWarningShutdownLog.PerformClick)
        Assert.Equal("Engine Control must be in the Idle State or Shutdown State to Display the Warning and Shutdown Log",
                     Answer(DialogResult.OK))
        Send(172, 3)
        ' With 33 at 0, Display lists the one no-records line.
        Send(33, 0)
        Ui(Sub() Form.btnDisplayWarningShutdownLog.PerformClick())
        Assert.Equal({" There are no Warning and Shutdown Records to Display"}, ListLines())
        FinishSession()
    End Sub

    <Fact>
    Public Sub ClearAsksFirstThenEmptiesTheList()
        StartSession()
        ShowWarningsTab()
        Send(172, 0)
        Send(33, 0)
        Ui(Sub() Form.btnDisplayWarningShutdownLog.PerformClick())
        ' Post, because the confirm box is modal; answering Cancel must leave the single line in
        ' place.
        Post(AddressOf Form.btnClearWarningShutdownDisplay.PerformClick)
        Assert.Equal("Are you sure you want to clear the Warning and Shutdown Log Display?", Answer(DialogResult.Cancel))
        Assert.Single(ListLines())
        Post(AddressOf Form.btnClearWarningShutdownDisplay.PerformClick)
        Answer(DialogResult.OK)
        ' The click clears the list once the box has closed, after Answer has returned.
        WaitFor(Function() ListLines().Length = 0)
        FinishSession()
    End Sub

    <Fact>
    Public Sub SaveNeedsTheLogDisplayedThenWritesTheHeaderAndTheLines()
        Dim saved As String = NewCsvPath()
        StartSession()
        ShowWarningsTab()
        ' The list is emptied first, so a display left by an earlier test on the shared window
        ' can't pass the save check.
        Ui(Sub() Form.lstWarningShutdownRecords.Items.Clear())
        Send(172, 0)
        Post(AddressOf Form.btnSaveWarningShutdownLog.PerformClick)
        Assert.Equal("You must populate the Warnings and Shutdowns Log by Clicking on the Display the Log Button before saving.",
                     Answer(DialogResult.OK))
        Send(33, 0)
        Ui(Sub() Form.btnDisplayWarningShutdownLog.PerformClick())
        Post(AddressOf Form.btnSaveWarningShutdownLog.PerformClick)
        ' SaveAs returns when Save is clicked, before the program writes the file, hence the wait
        ' below.
        SaveAs(saved)

        WaitFor(Function() File.Exists(saved))
        Dim lines As String() = File.ReadAllLines(saved)
        ' The file opens with the title line and ends with the list's line, each in quotes.
        Assert.Equal(""" Melmeren Corporation - EC11 Diagnostics""", lines.First())
        Assert.Equal(""" There are no Warning and Shutdown Records to Display""", lines.Last())
        FinishSession()
    End Sub

End Class
