<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UsingMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read-only multiline box that fills the form and shows the fixed usage steps.
    ''' </summary>
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHelp = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtHelp
        '
        Me.txtHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.TabIndex = 0
        Me.txtHelp.Text = "Using the EC11 Monitor Program" & vbCrLf & vbCrLf & _
    "1. Plug in the Melmeren Communications Cable into any available USB Port in your Computer." & vbCrLf & vbCrLf & _
    "2. Under Communication select Detect Comm Port, then select the Active COM port the cable is connected to in the list." & vbCrLf & vbCrLf & _
    "3. Under Communication select Start Comm. The indicator turns green and reads Communicating." & vbCrLf & vbCrLf & _
    "4. The Engine Conditions, Wideband Status, Speed Control and Warnings/Shutdowns tabs show what the Engine Control reports." & vbCrLf & vbCrLf & _
    "5. Under Data Logging select Start Logging and choose the file. Data Logging is in Process until you click Finish Logging to Save the File." & vbCrLf & vbCrLf & _
    "6. On the Warnings/Shutdowns tab, click ""Display the Log"" to read the Warning and Shutdown Log, ""Clear the Display"" to clear it, and ""Save Log to a File"" to save the displayed log. Engine Control must be in the Idle State or Shutdown State to Display or Save the Warning and Shutdown Log." & vbCrLf & vbCrLf & _
    "7. Click Finish Comm. to Close the COM Port." & vbCrLf & vbCrLf & _
    "8. Under File select Exit to close the program."
        '
        'UsingMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 320)
        Me.Controls.Add(Me.txtHelp)
        Me.Name = "UsingMonitor"
        Me.Text = "Using the EC11 Monitor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
