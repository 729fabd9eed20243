''' <summary>
''' Clicks menu items and buttons on Form1 and checks the exact bytes that reach the radio's end of
''' the line. Each Received call drains everything sent since the last one, so a test clicks several
''' items and expects their frames joined by spaces, in click order. Two- and three-byte commands
''' arrive as 11 bytes padded with zeros, VFO commands as 7, and frequency frames end after five BCD
''' bytes.
''' </summary>
Public Class CommandTests
    Inherits RadioTest

    ''' <summary>
    ''' FE FE are 254 and 254, and E0 is 224, as Form1_Load sets them, with the address byte between
    ''' them.
    ''' </summary>
    Private Const Head As String = "FE FE 58 E0 "

    Private Shared Sub Click(ParamArray items As ToolStripItem())
        For Each item In items
            item.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub ChosenPortAndSpeedCarryTheNextFrames()
        Click(Window.COM7ToolStripMenuItem)
        Assert.Equal("COM7, Baud: 9600", Window.Text)
        Click(Window.Baud19200ToolStripMenuItem, Window.COMToolStripMenuItem, Window.VFOAToolStripMenuItem)

        Assert.Equal("COM7, Baud: 19200", Window.Text)
        ' The VFO A frame must reach only the newly chosen port, and stty then confirms that the
        ' line itself runs at 19200.
        Assert.Equal(Head & "07 00 FD", Received("COM7"))
        Assert.Equal("", Received("COM3"))
        Dim stty = Process.Start(New ProcessStartInfo("stty", "-F COM7 speed") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Equal("19200", stty.StandardOutput.ReadToEnd().Trim())
    End Sub

    <Fact>
    Public Sub VfoMenuSendsOneFrameEach()
        Click(Window.ABToolStripMenuItem, Window.VFOAToolStripMenuItem, Window.VFOBToolStripMenuItem,
              Window.SplitONToolStripMenuItem, Window.SplitOFFToolStripMenuItem)

        ' A=B goes out as 07 A0, yet the VFO A frame after it is 07 00 again, because VFO_Asub
        ' resets the byte that A_Bsub left at 160.
        Assert.Equal(Head & "07 A0 FD " & Head & "07 00 FD " & Head & "07 01 FD " &
                     Head & "0F 01 FD FD 00 00 00 " & Head & "0F 00 FD FD 00 00 00", Received())
    End Sub

    <Fact>
    Public Sub ModeMenuAndButtonsSendOneFrameEach()
        Click(Window.USBToolStripMenuItem, Window.LSBToolStripMenuItem, Window.FMToolStripMenuItem,
              Window.WFMToolStripMenuItem, Window.AMToolStripMenuItem, Window.RTTYToolStripMenuItem)
        Window.Button3.PerformClick()
        Window.Button4.PerformClick()

        ' The last two frames come from Button3 and Button4.
        Assert.Equal(String.Join(" ", {"01", "00", "05", "06", "02", "04", "04", "00"}.Select(
                     Function(mode) Head & "06 " & mode & " FD FD 00 00 00")), Received())
    End Sub

    <Fact>
    Public Sub StepMenuSendsOneFrameEach()
        Click(Window.HzToolStripMenuItem, Window.HzToolStripMenuItem1, Window.KHzToolStripMenuItem,
              Window.KHzToolStripMenuItem1, Window.KHzToolStripMenuItem2, Window.KHzToolStripMenuItem3,
              Window.KHzToolStripMenuItem4, Window.KHzToolStripMenuItem5, Window.KHzToolStripMenuItem6)

        Assert.Equal(String.Join(" ", {"00", "01", "02", "03", "04", "05", "06", "08", "09"}.Select(
                     Function(tuningStep) Head & "10 " & tuningStep & " FD FD 00 00 00")), Received())
    End Sub

    <Fact>
    Public Sub PreAmpAndAttenuatorEndEachFrameAfterAThreeByteCommand()
        Click(Window.ONToolStripMenuItem, Window.ATTONToolStripMenuItem, Window.OFFToolStripMenuItem,
              Window.ATTOFFToolStripMenuItem)

        ' Each 11 frame after a 16 02 frame still has FD as its seventh byte, because PREONsub and
        ' PREOFFsub put 253 back at index 7.
        Assert.Equal(Head & "16 02 01 FD 00 00 00 " & Head & "11 20 FD FD 00 00 00 " &
                     Head & "16 02 00 FD 00 00 00 " & Head & "11 00 FD FD 00 00 00", Received())
    End Sub

    <Fact>
    Public Sub ToneMenuSendsOneFrameEach()
        Click(Window.CTCSSONToolStripMenuItem, Window.TOFFToolStripMenuItem)

        Assert.Equal(Head & "16 42 01 FD 00 00 00 " & Head & "16 42 00 FD 00 00 00", Received())
    End Sub

    <Fact>
    Public Sub DupMenuSendsOneFrameEach()
        Click(Window.DUPToolStripMenuItem1, Window.DUPToolStripMenuItem2, Window.DUPOFFToolStripMenuItem)

        Assert.Equal(Head & "0F 11 FD FD 00 00 00 " & Head & "0F 12 FD FD 00 00 00 " &
                     Head & "0F 10 FD FD 00 00 00", Received())
    End Sub

    <Fact>
    Public Sub CompMenuSendsOneFrameEach()
        Click(Window.CompOFFToolStripMenuItem, Window.CompONNToolStripMenuItem)

        Assert.Equal(Head & "16 44 00 FD 00 00 00 " & Head & "16 44 01 FD 00 00 00", Received())
    End Sub

    <Fact>
    Public Sub BandPresetsSendTheirCommandsThenEveryDigitInBcd()
        Click(Window.CB27ToolStripMenuItem)
        Assert.Equal(Head & "07 00 FD " & Head & "06 05 FD FD 00 00 00 " & Head & "10 03 FD FD 00 00 00 " &
                     Head & "16 02 01 FD 00 00 00 " & Head & "16 42 00 FD 00 00 00 " &
                     Head & "0F 10 FD FD 00 00 00 " & Head & "00 00 50 98 26 00 FD", Received())
        ' Reading the five bytes after 00 from the last back gives 00, 26, 98, 50, 00: digits
        ' 0,2,6,9,8,5,0,0, then the ninth nibble, which is always 0.
        Assert.Equal("0 2 6 9 8 5 0 0", Digits())

        Click(Window.MHzToolStripMenuItem13)
        ' Only the frequency frame is sent this time; e.g. digits 4 and 5 become byte 45.
        Assert.Equal(Head & "00 50 72 58 45 01 FD", Received())
        Assert.Equal("1 4 5 5 8 7 2 5", Digits())
    End Sub
End Class
