' A Windows form that holds default serial port names, baud rates, a Doppler value, frequency
' command strings and byte buffers, and declares its timer, trackbar, buttons and menu item; the
' constructor builds the controls and Dispose releases them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim jmenoportu As String = "COM3"
    Dim jmenoportuSDRC As String = "COM12"
    Dim br1 As Integer = 9600
    Dim br2 As Integer = 57600
    Dim Doppler As Integer = 0
    ''' <summary>
    ''' FA and FAinit start with the same command text.
    ''' </summary>
    Dim FA As String = "FA00435670000;"
    Dim FAinit As String = "FA00435670000;"
    Dim Prikaz, Kmitocet As String
    Dim b0, b1, b2, b3, b4, b5, b6, b7, b8, b9, colapse As Byte
    Dim a0, a1, a2, a3, a4, a5, a6, a7, a8, a9 As Integer
    ''' <summary>
    ''' A Visual Basic bound of 24 gives 25 elements, indices 0 through 24.
    ''' </summary>
    Dim bajts(24) As Byte
    Dim dbajts(24) As Byte
    Dim IcomAdr As Byte = 88
    ''' <summary>
    ''' A bound of 11 gives 12 bytes per buffer.
    ''' </summary>
    Dim vfo_a(11) As Byte
    Dim vfo_b(11) As Byte
    Dim povel_2b(11) As Byte

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws, and
        ' components stays Nothing when no component needed a container.
        Try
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
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
