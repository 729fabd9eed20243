Imports System.IO.Ports
Imports System.Net.Sockets
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the radio's end of the stand-in lines on COM3 and COM7 (tests/run starts
''' them), the SDR's frequency, and Form1 started as the program starts it, on a fresh registry.
''' </summary>
Public MustInherit Class RadioTest
    Implements IDisposable

    Private Shared ReadOnly RadioEnds As New Dictionary(Of String, SerialPort)
    Protected ReadOnly Window As Form1

    Shared Sub New()
        For Each port In {"COM3", "COM7"}
            Dim radioEnd As New SerialPort("radio-" & port)
            radioEnd.Open()
            RadioEnds(port) = radioEnd
        Next
    End Sub

    Protected Sub New()
        Registry.CurrentUser.DeleteSubKeyTree("Software\IcomPC", False)
        Window = My.MyProject.Forms.Form1
        Window.Show()
        For Each radioEnd In RadioEnds.Values
            radioEnd.DiscardInBuffer()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Close()
        My.MyProject.Forms.Form1 = Nothing ' so a test that failed midway leaves no form for the next
    End Sub

    ''' <summary>The bytes that reached the radio on the port's line since the last call, in hex.</summary>
    Protected Shared Function Received(Optional port As String = "COM3") As String
        Dim radioEnd = RadioEnds(port)
        Dim bytes As New List(Of String)
        Threading.Thread.Sleep(300)
        While radioEnd.BytesToRead > 0
            While radioEnd.BytesToRead > 0
                bytes.Add(CByte(radioEnd.ReadByte()).ToString("X2"))
            End While
            Threading.Thread.Sleep(100)
        End While
        Return String.Join(" ", bytes)
    End Function

    ''' <summary>Pumps the form's messages, so Timer1 ticks, until bytes reach the radio or time runs out.</summary>
    Protected Shared Function ReceivedWhileRunning(seconds As Double) As String
        Dim until = Date.Now.AddSeconds(seconds)
        While Date.Now < until AndAlso RadioEnds("COM3").BytesToRead = 0
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return Received()
    End Function

    Protected Function Digits() As String
        Return String.Join(" ", {Window.NumericUpDown1, Window.NumericUpDown2, Window.NumericUpDown3,
            Window.NumericUpDown4, Window.NumericUpDown5, Window.NumericUpDown6, Window.NumericUpDown7,
            Window.NumericUpDown8}.Select(Function(digit) digit.Value))
    End Function

    ''' <summary>Tunes the SDR stand-in (rigctld) as its own client would.</summary>
    Protected Shared Sub SetSdrFrequency(hz As Integer)
        Using client As New TcpClient("127.0.0.1", 4533)
            Dim stream = client.GetStream()
            Dim command = Text.Encoding.ASCII.GetBytes("F " & hz & vbLf)
            stream.Write(command, 0, command.Length)
            stream.Read(New Byte(63) {}, 0, 64)
        End Using
    End Sub
End Class
