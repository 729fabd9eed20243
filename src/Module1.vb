Imports System.Net.Sockets
Imports System.Text
Module Module1

    Public FvfoSDR, OdpovedTCP As String
    Public OffsetTX As Integer = 581605000
    Public Korekce_OSC As Integer = 8000
    Public PovelSDR As String = "f "
    Public SDRport As Integer = 4533

    ''' <summary>
    ''' Opens a new connection for each command and sends PovelSDR ended by a line feed.
    ''' </summary>
    Public Sub SendSDR()

        ' Create a TcpClient.
        Dim server As New TcpClient()
        Try
            Dim Poceto As Integer

            server.Connect("127.0.0.1", SDRport)

            ' Send data to the SDR
            Dim streamsdr As NetworkStream = server.GetStream()
            Dim bytesdr As Byte() = Encoding.ASCII.GetBytes(PovelSDR & vbLf)
            streamsdr.Write(bytesdr, 0, bytesdr.Length)

            ' 0 To 1024 makes 1025 bytes. Only what the first Read returns is kept, and a 0-byte
            ' read stores an empty reply.
            Dim Odpoved(0 To 1024) As Byte
            Poceto = streamsdr.Read(Odpoved, 0, Odpoved.Length)
            OdpovedTCP = Encoding.ASCII.GetString(Odpoved, 0, Poceto)

        Catch ee As Exception
            ' On any failure OdpovedTCP keeps its previous value.
            Form1.Text = "Failure:" & ee.Message

        Finally
            ' Closes the client and the stream it handed out, whether the exchange worked or failed.
            server.Close()
        End Try

    End Sub


End Module
