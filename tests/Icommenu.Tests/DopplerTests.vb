Imports System.Reflection

Public Class DopplerTests
    Inherits RadioTest

    ''' <summary>
    ''' Setting Value alone does not raise Scroll, so the protected OnScroll is invoked as a user
    ''' drag would.
    ''' </summary>
    Private Sub MoveSlider(value As Integer)
        Window.TrackBar1.Value = value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(
            Window.TrackBar1, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TimerTunesTheRadioFromTheSdrAndTheSliderAddsDoppler()
        SetSdrFrequency(435000000)

        Assert.Equal("FE FE 58 E0 00 00 50 60 46 01 FD", ReceivedWhileRunning(4))
        Assert.Equal("1 4 6 6 0 5 0 0", Digits())
        Assert.Equal("Doppler: 0", Window.Text)

        ' Button2 disables Timer1, so no frame may arrive while it is stopped.
        Window.Button2.PerformClick()
        Assert.Equal("", ReceivedWhileRunning(3))
        Window.Button1.PerformClick()
        Assert.Equal("FE FE 58 E0 00 00 50 60 46 01 FD", ReceivedWhileRunning(4))

        MoveSlider(200)
        ' At 200 the digits become 1 4 6 6 1 3 2 0 plus a zero nibble, i.e. 146613200, which is
        ' 8200 above 146605000.
        Assert.Equal("FE FE 58 E0 00 00 32 61 46 01 FD", Received())
        Assert.Equal("Doppler: 8200", Window.Text)
    End Sub

    <Theory>
    <InlineData(700000000, "FE FE 58 E0 00 00 30 40 18 01 FD", "1 1 8 4 0 3 0 0")>
    <InlineData(600000000, "FE FE 58 E0 00 00 00 00 60 00 FD", "0 6 0 0 0 0 0 0")>
    Public Sub SdrAboveTheOffsetGivesTheDifferenceWithDopplerOrBelow100MHzTheSdrsOwnDigits(
            sdr As Integer, frame As String, digitsShown As String)
        SetSdrFrequency(sdr)
        MoveSlider(0)

        ' For 600000000 the difference is not above 100000000, so Posli_FA keeps the SDR string
        ' behind a leading zero.
        Assert.Equal(frame, Received())
        Assert.Equal(digitsShown, Digits())
    End Sub

    <Fact>
    Public Sub AnSdrThatRefusesLeavesNoSocketOpen()
        ' Starting and then stopping the listener leaves a loopback port with nothing listening,
        ' so connections are refused.
        Dim closedPort As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        closedPort.Start()
        closedPort.Stop()
        MoveSlider(0) ' opens the line to the radio, which then stays open
        Dim openBefore = IO.Directory.GetFileSystemEntries("/proc/self/fd").Length
        Module1.SDRport = CType(closedPort.LocalEndpoint, Net.IPEndPoint).Port
        Try
            For attempt = 1 To 5
                MoveSlider(0)
            Next
        Finally
            ' Restored so that later tests reach the SDR on 4533, the port SetSdrFrequency uses.
            Module1.SDRport = 4533
        End Try

        Assert.StartsWith("Failure:", Window.Text)
        Assert.Equal(openBefore, IO.Directory.GetFileSystemEntries("/proc/self/fd").Length)
    End Sub
End Class
