''' <summary>
''' Open About and Help from the menu and find each one among Application.OpenForms. About must show
''' the main window's caption and be disposed once OK is clicked. Help opens UsingMonitor, whose
''' text mentions Start Comm, and the test closes it itself.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub AboutAndHelpOpenTheirForms()
        Ui(Sub() Form.AboutCtrlAToolStripMenuItem2.PerformClick())
        Dim about As About = WaitFor(Function() Application.OpenForms.OfType(Of About)().FirstOrDefault())
        Assert.Equal(Ui(Function() Form.Text), Ui(Function() about.lblProgram.Text))
        Ui(Sub() about.btnOK.PerformClick())
        Assert.True(Ui(Function() about.IsDisposed))

        Ui(Sub() Form.HelpToolStripMenuItem3.PerformClick())
        Dim help As UsingMonitor = WaitFor(Function() Application.OpenForms.OfType(Of UsingMonitor)().FirstOrDefault())
        Assert.Contains("Start Comm", Ui(Function() help.txtHelp.Text))
        Ui(Sub() help.Close())
    End Sub

End Class
