Module Main_Diagnostics

    ''' <summary>
    ''' The program's entry point. The main window runs as the form's default instance, so code
    ''' working through Melmeren (CommTick) reaches the window that is open.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(Melmeren)
    End Sub

End Module
