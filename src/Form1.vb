<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim jmenoportu As String = "COM3"
    Dim jmenoportuSDRC As String = "COM12"
    ''' <summary>
    ''' br2 starts at 57600, which no baud menu item offers, since those list only 9600 and 19200.
    ''' </summary>
    Dim br1 As Integer = 9600
    Dim br2 As Integer = 57600
    Dim Doppler As Integer = 0
    ''' <summary>
    ''' The text is "FA", then eleven zero-padded digits, then ";", 14 characters in all. FAinit
    ''' starts with the same text, and both should keep this layout.
    ''' </summary>
    Dim FA As String = "FA00435670000;"
    Dim FAinit As String = "FA00435670000;"
    ''' <summary>
    ''' Both names are String, because in VB.NET one As clause types the whole list.
    ''' </summary>
    Dim Prikaz, Kmitocet As String
    ''' <summary>
    ''' All eleven are Byte, range 0 to 255, and storing a larger result here throws
    ''' OverflowException under default overflow checking.
    ''' </summary>
    Dim b0, b1, b2, b3, b4, b5, b6, b7, b8, b9, colapse As Byte
    ''' <summary>
    ''' All ten are Integer, because the single As clause covers the whole list.
    ''' </summary>
    Dim a0, a1, a2, a3, a4, a5, a6, a7, a8, a9 As Integer
    ''' <summary>
    ''' VB array declarations give the upper bound, so bajts and dbajts each hold 25 bytes, indices
    ''' 0 to 24.
    ''' </summary>
    Dim bajts(24) As Byte
    Dim dbajts(24) As Byte
    ''' <summary>
    ''' The value is kept in decimal, and 88 equals &amp;H58.
    ''' </summary>
    Dim IcomAdr As Byte = 88
    ''' <summary>
    ''' Each of these three arrays holds 12 bytes, indices 0 to 11.
    ''' </summary>
    Dim vfo_a(11) As Byte
    Dim vfo_b(11) As Byte
    Dim povel_2b(11) As Byte

    ''' <summary>
    ''' The field initializers above have already run by this point, and the controls declared below
    ''' stay Nothing until InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the components throws.
        Try
            ' components is touched only when disposing is True, since on the finalizer path other
            ' managed objects may already be gone, and the Nothing check avoids a
            ' NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SatelliteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly, but a slow tick stalls the whole form.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
