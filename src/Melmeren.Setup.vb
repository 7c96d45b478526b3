Imports System.IO.Ports

Partial Public Class Melmeren
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is still disposed if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

#Region "Private variables"

    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds 11 bytes, 0 to 10.
    ''' </summary>
    Public outgoing_command_bytes(10) As Byte

    Private sData() As Byte = {0, 1, 2, 3, 4, 5}

    Dim portEncoding As System.Text.Encoding = _
System.Text.Encoding.Default

#End Region

End Class
