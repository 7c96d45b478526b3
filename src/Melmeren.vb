' Declares the form's designer controls, its public and private state fields, and two Windows API
' entry points; the form's behaviour lives in the other parts of this partial class. Public fields
' can be read and written by any code holding the form, while private fields are visible only
' within the class's own parts. The API declarations give access to serial line control and a
' millisecond clock.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic.FileIO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Melmeren
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the partial class attach to these controls
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Option_95MCGA As System.Windows.Forms.RadioButton
    Friend WithEvents Option_35MCGA As System.Windows.Forms.RadioButton
    Friend WithEvents Option_15MEG As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents modelType As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents FirmwareMinorRev As System.Windows.Forms.TextBox
    Friend WithEvents FirmwareMajorRev As System.Windows.Forms.TextBox
    Friend WithEvents FirmwarePartNum As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' These fields sit inside the designer region but are not created by the designer, so they
    ''' keep their values across calls on the same form instance.
    ''' </summary>
    Public VersionChecked As Byte
    Public CommCount As Long
    Public SerialIndex As Long
    Public ClosePort As Boolean
    Public multiple_bytes As Int32
    Public NumberConfigParameters As Integer
    Public EmissionsRecordsCount As Integer
    Public recordCntr As Integer
    '=====================OBD Com
    Public outgoing_command_waiting As Byte
    Public outgoing_command_type As Byte
    Public outgoing_command_num_bytes As Byte
    Public warningShutdownRecordCount As Integer
    Public warningShutdownRecordCntr As Integer
    Public saveWarningShutdownLog As Boolean
#End Region

#Region "Local Variables"
    ''' <summary>
    ''' A Long spans the full UInteger range, so a timeGetTime result stored here cannot overflow.
    ''' </summary>
    Private TimeIndex As Long
    Private StartLogTime As Long
    Private Lambda_3_decimal_places As Byte
    Private emissionState As Byte
    Private timestamp As Double
    Private RecordData As Boolean
    Private TabCurFrame2 As Integer
    Private enrichmentPercent As Long
    Private enrichmentTime As Long
    Private warningShutdownState As Byte
    Private warning_shutdown_timestamp As Long
    Private warning_shutdown_hours As Long
    Private warning_shutdown_minutes As Long
#End Region

#Region "Windows APIs"
    ''' <summary>
    ''' EscapeCommFunction sends an extended function code to the communications device whose handle
    ''' is passed, and returns nonzero on success.
    ''' </summary>
    Private Declare Function EscapeCommFunction Lib "kernel32" (ByVal nCid As IntPtr, ByVal nFunc As Integer) As Integer
    ''' <summary>
    ''' Returns milliseconds since Windows started, wrapping to zero after 2^32 ms, about 49.7 days.
    ''' </summary>
    Private Declare Function timeGetTime Lib "winmm.dll" () As UInteger

#End Region

End Class
