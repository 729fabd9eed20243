' Drives a radio over SerialPort1 by building small byte frames in shared form-level arrays and
' writing them out. It also restores the window position, port and offset settings from the
' registry on load and saves them on close. Form1_Load fills the fixed header and closing bytes of
' bajts, vfo_a, vfo_b and povel_2b once, and each command method then rewrites only its variable
' bytes before sending, so that setup must run first. Frequencies travel as decimal digits held in
' NumericUpDown1 to 8: Nastavuj packs them two per byte for sending, Parse1 unpacks received bytes
' back into them, and Posli_FA fills them from text. Each send closes and reopens the port first
' and mirrors the frame into Prikaz.
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes five values under one HKCU key; the SerialPort2 name and rate are not written here.
    ''' </summary>
    Private Sub SaveSettings()
        Dim key As String = "HKEY_CURRENT_USER\Software\IcomPC"
        My.Computer.Registry.SetValue(key, "WindowLeft", Me.Left)
        My.Computer.Registry.SetValue(key, "WindowTop", Me.Top)
        My.Computer.Registry.SetValue(key, "jmeno_portu", jmenoportu)
        My.Computer.Registry.SetValue(key, "Baud_Rate", br1)
        My.Computer.Registry.SetValue(key, "Transponder", OffsetTX)
    End Sub

    Private Sub LoadSettings()
        Dim key As String = "HKEY_CURRENT_USER\Software\IcomPC"
        ' GetValue returns the given default when the value is missing (under Mono also when the
        ' whole key is missing), so each passes its current value.
        Me.Left = CInt(My.Computer.Registry.GetValue(key, "WindowLeft", Me.Left))
        Me.Top = CInt(My.Computer.Registry.GetValue(key, "WindowTop", Me.Top))
        ' The port name falls back to an empty string rather than its current value, and an empty
        ' name makes the PortName assignment in Form1_Load throw, which sends it to its fixed
        ' defaults.
        jmenoportu = CStr(My.Computer.Registry.GetValue(key, "jmeno_portu", ""))
        br1 = CInt(My.Computer.Registry.GetValue(key, "Baud_Rate", br1))
        OffsetTX = CInt(My.Computer.Registry.GetValue(key, "Transponder", OffsetTX))
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs before the form is disposed, so Left and Top still hold the final position.
        SaveSettings()
    End Sub


    Private Sub Posli_FA()
        Dim citac As Integer
        Dim pozice As Integer
        Dim znak As Char
        ' FA is taken from OdpovedTCP after SendSDR returns, and an empty reply is replaced by a
        ' fixed nine-digit value.
        SendSDR()
        FA = OdpovedTCP
        If FA.Length = 0 Then
            FA = "435000000"
        End If
        ' CInt throws for text that is not a whole number or exceeds the Integer range, and the
        ' exception leaves the method before any control changes.
        citac = CInt(FA)
        ' citac becomes the distance between the value and OffsetTX; equal values take the Else
        ' branch and give 0.
        If citac > OffsetTX Then
            citac = citac - OffsetTX
        Else
            citac = OffsetTX - citac
        End If
        ' Only a result above 100000000 gets Doppler added and replaces FA; otherwise the
        ' unadjusted FA text is left-padded with one "0", so "14200000" with OffsetTX 0 becomes
        ' "014200000" and the controls get 0,1,4,2,0,0,0,0.
        If citac > 100000000 Then
            FA = CStr(citac + Doppler)
        Else
            FA = "0" + FA
        End If
        znak = FA.Chars(pozice)
        pozice = 0
        ' Only the first eight characters are shown, so with OffsetTX and Doppler both 0 the
        ' default "435000000" gives 4,3,5,0,0,0,0,0 and the ninth digit is dropped; text shorter
        ' than eight characters makes Chars throw.
        znak = FA.Chars(pozice)
        NumericUpDown1.Value = CInt(Char.GetNumericValue(znak))
        pozice = 1
        znak = FA.Chars(pozice)
        NumericUpDown2.Value = CInt(Char.GetNumericValue(znak))
        pozice = 2
        znak = FA.Chars(pozice)
        NumericUpDown3.Value = CInt(Char.GetNumericValue(znak))
        pozice = 3
        znak = FA.Chars(pozice)
        NumericUpDown4.Value = CInt(Char.GetNumericValue(znak))
        pozice = 4
        znak = FA.Chars(pozice)
        NumericUpDown5.Value = CInt(Char.GetNumericValue(znak))
        pozice = 5
        znak = FA.Chars(pozice)
        NumericUpDown6.Value = CInt(Char.GetNumericValue(znak))
        pozice = 6
        znak = FA.Chars(pozice)
        NumericUpDown7.Value = CInt(Char.GetNumericValue(znak))
        pozice = 7
        znak = FA.Chars(pozice)
        NumericUpDown8.Value = CInt(Char.GetNumericValue(znak))
    End Sub

    ''' <summary>
    ''' The zeros pad the request after its closing 253 up to the eleven bytes Cti_serial writes.
    ''' </summary>
    Private Sub Povel_Read_F()
        dbajts(1) = 254
        dbajts(2) = 254
        dbajts(3) = IcomAdr
        dbajts(4) = 224
        dbajts(5) = 3
        dbajts(6) = 253
        dbajts(7) = 0
        dbajts(8) = 0
        dbajts(9) = 0
        dbajts(10) = 0
        dbajts(11) = 0
    End Sub

    Private Sub Sync()
        ' dbajts is both request and reply buffer, so the request must be rebuilt here because the
        ' previous Cti_serial overwrote it.
        Povel_Read_F()
        Cti_serial()
    End Sub

    Private Sub Cti_serial()
        ' Closing first lets Open succeed whether or not an earlier call left the port open; this
        ' method and Posli_bajty leave it open afterwards.
        SerialPort1.Close()
        SerialPort1.Open()
        ' Offset 1 sends indices 1 to 11, so index 0 is never sent.
        SerialPort1.Write(dbajts, 1, 11)
        ' A fixed 100 ms wait is the only allowance for the reply; nothing checks its length.
        Threading.Thread.Sleep(100)
        ' A position takes a byte only if one is waiting at that moment; a skipped position keeps
        ' its old value, and a byte arriving later lands at a later position.
        For pozice As Integer = 1 To 24
            If SerialPort1.BytesToRead > 0 Then
                dbajts(pozice) = CByte(SerialPort1.ReadByte)
            End If
        Next
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
        ' An empty port name or a non-positive baud rate makes a setter throw; the Catch replaces
        ' all four values with defaults, but only SerialPort1 receives them, through Nastav_com.
        Try
            SerialPort1.PortName = jmenoportu
            SerialPort2.PortName = jmenoportuSDRC

            SerialPort1.BaudRate = br1
            SerialPort2.BaudRate = br2
        Catch
            jmenoportu = "COM3"
            jmenoportuSDRC = "COM12"
            br1 = 9600
            br2 = 57600
        End Try


        Nastav_com()
        Me.Text = "IC-706: " & jmenoportu & "/Baud: " & br1 & ", napsal: pelvelin"
        ' IcomAdr is copied into the headers only here, apart from Nastavuj refreshing bajts(3).
        bajts(1) = 254
        vfo_a(1) = 254
        vfo_b(1) = 254
        povel_2b(1) = 254

        bajts(2) = 254
        vfo_a(2) = 254
        vfo_b(2) = 254
        povel_2b(2) = 254
        bajts(3) = IcomAdr
        vfo_a(3) = IcomAdr
        vfo_b(3) = IcomAdr
        povel_2b(3) = IcomAdr
        bajts(4) = 224
        vfo_a(4) = 224
        vfo_b(4) = 224
        povel_2b(4) = 224
        bajts(5) = 0
        vfo_a(5) = 7
        vfo_a(6) = 0
        vfo_b(5) = 7
        vfo_b(6) = 1
        povel_2b(5) = 15
        povel_2b(6) = 1
        ' bajts closes at 11 after data bytes 6 to 10, the VFO frames close at 7, and povel_2b
        ' holds 253 at both 7 and 8 so one 11-byte write ends correctly with or without a third
        ' data byte.
        bajts(11) = 253
        vfo_a(7) = 253
        vfo_b(7) = 253
        povel_2b(7) = 253
        povel_2b(8) = 253
    End Sub

    ''' <summary>
    ''' Moves the digits b2, b4, b6 and b8 into the high half of their byte through the shared b0,
    ''' which Zaklad rewrites in place.
    ''' </summary>
    Private Sub Vyssi_rad()
        b0 = b2
        Zaklad()
        b2 = b0
        b0 = b4
        Zaklad()
        b4 = b0
        b0 = b6
        Zaklad()
        b6 = b0
        b0 = b8
        Zaklad()
        b8 = b0
    End Sub

    ''' <summary>
    ''' Maps a digit 0 to 9 to digit times 16 (7 gives 112); no result matches a later test, so
    ''' nothing maps twice, and values above 9 pass through unchanged.
    ''' </summary>
    Private Sub Zaklad()
        If b0 = 0 Then b0 = 0
        If b0 = 1 Then b0 = 16
        If b0 = 2 Then b0 = 32
        If b0 = 3 Then b0 = 48
        If b0 = 4 Then b0 = 64
        If b0 = 5 Then b0 = 80
        If b0 = 6 Then b0 = 96
        If b0 = 7 Then b0 = 112
        If b0 = 8 Then b0 = 128
        If b0 = 9 Then b0 = 144
    End Sub

    ''' <summary>
    ''' Closing first is needed because PortName cannot be changed while the port is open.
    ''' </summary>
    Private Sub Nastav_com()
        SerialPort1.Close()
        SerialPort1.PortName = jmenoportu
        SerialPort1.BaudRate = br1
    End Sub

    Private Sub Posli_bajty()
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(bajts, 1, 11)
    End Sub

    Private Sub Nastavuj()

        bajts(3) = IcomAdr

        ' CByte throws for values outside 0 to 255, and all eight digits must be read before
        ' Vyssi_rad replaces the even ones with shifted forms.
        b1 = CByte(NumericUpDown1.Value)
        b2 = CByte(NumericUpDown2.Value)
        b3 = CByte(NumericUpDown3.Value)
        b4 = CByte(NumericUpDown4.Value)
        b5 = CByte(NumericUpDown5.Value)
        b6 = CByte(NumericUpDown6.Value)
        b7 = CByte(NumericUpDown7.Value)
        b8 = CByte(NumericUpDown8.Value)
        b9 = 0

        Vyssi_rad()

        ' Digits pack two per byte, last pair first: controls 1,4,5,2,3,0,0,0 give b2=64 and
        ' b4=32, so bajts(6 to 10) = 0,0,35,69,1; b9 is always 0, leaving the low half of bajts(6)
        ' empty.
        bajts(6) = b8 + b9
        bajts(7) = b6 + b7
        bajts(8) = b4 + b5
        bajts(9) = b2 + b3
        bajts(10) = b1
        ' Str puts a leading space before each positive number.
        Prikaz = "Set F (MHz): " & Str(bajts(10)) & ", " & Str(bajts(9)) & ", " & Str(bajts(8)) & ", " & Str(bajts(7)) & ", " & Str(bajts(6))
        Posli_bajty()
    End Sub

    Private Sub Parse1()
        'KONTROLA SŘÍZENÍ
        Try
            ' Reverses the Nastavuj packing on bytes 17 to 21: Int(x/16) gives the high digit and
            ' x minus 16 times it the low one, so dbajts(19)=35 gives a4=2 and a5=3, while
            ' dbajts(21) goes to NumericUpDown1 whole.
            a1 = dbajts(21)
            a2 = Int(dbajts(20) / 16)
            a3 = dbajts(20) - (16 * a2)

            a4 = Int(dbajts(19) / 16)
            a5 = dbajts(19) - (16 * a4)

            a6 = Int(dbajts(18) / 16)
            a7 = dbajts(18) - (16 * a6)

            a8 = Int(dbajts(17) / 16)
            a9 = dbajts(17) - (16 * a8)

            ' Any failure, such as a value beyond a control's Maximum, is swallowed by the Catch,
            ' leaving the controls already assigned changed and the rest untouched.
            NumericUpDown1.Value = a1
            NumericUpDown2.Value = a2
            NumericUpDown3.Value = a3
            NumericUpDown4.Value = a4
            NumericUpDown5.Value = a5
            NumericUpDown6.Value = a6
            NumericUpDown7.Value = a7
            NumericUpDown8.Value = a8
            NumericUpDown9.Value = 0

        Catch
        End Try

    End Sub

    Private Sub Split_ON()
        '2 bajty
        povel_2b(5) = 15
        povel_2b(6) = 1
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        ' Two-byte commands end at position 7, so this relies on that position still holding 253.
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "SPLIT ON: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only stops Timer1 and recolours the buttons; no port traffic.
        Timer1.Enabled = False
        Button1.BackColor = Color.Blue
        Button2.BackColor = Color.LightSlateGray
    End Sub


    Private Sub VFO_Asub()
        ' Both VFO frames are rewritten because A_Bsub leaves vfo_a(6) changed; the 7-byte write
        ' covers header, two command bytes and the closing 253.
        vfo_a(5) = 7
        vfo_a(6) = 0
        vfo_b(5) = 7
        vfo_b(6) = 1
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        Prikaz = "VFO A: " & Str(vfo_a(2)) & ", " & Str(vfo_a(3)) & ", " & Str(vfo_a(4)) & ", " & Str(vfo_a(5)) & ", " & Str(vfo_a(6))
        SerialPort1.Write(vfo_a, 1, 7)

        SerialPort1.Close()
    End Sub

    Private Sub VFO_Bsub()

        vfo_a(5) = 7
        vfo_a(6) = 0
        vfo_b(5) = 7
        vfo_b(6) = 1
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        Prikaz = "VFO B: " & Str(vfo_b(2)) & ", " & Str(vfo_b(3)) & ", " & Str(vfo_b(4)) & ", " & Str(vfo_b(5)) & ", " & Str(vfo_b(6))
        SerialPort1.Write(vfo_b, 1, 7)

        SerialPort1.Close()
    End Sub

    Private Sub Split_ONsub()
        '2 bajty
        povel_2b(5) = 15
        povel_2b(6) = 1
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "SPLIT ON: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub A_Bsub()
        vfo_a(5) = 7
        ' vfo_a(6) keeps 160 afterwards until VFO_Asub or VFO_Bsub restores it.
        vfo_a(6) = 160
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        Prikaz = "A=B: " & Str(vfo_a(2)) & ", " & Str(vfo_a(3)) & ", " & Str(vfo_a(4)) & ", " & Str(vfo_a(5)) & ", " & Str(vfo_a(6))
        SerialPort1.Write(vfo_a, 1, 7)

        SerialPort1.Close()
    End Sub


    Private Sub Split_OFFsub()
        '2 bajty
        povel_2b(5) = 15
        povel_2b(6) = 0
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "SPLIT OFF: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub USBsub()
        povel_2b(5) = 6
        povel_2b(6) = 1
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "USB: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub LSBsub()
        povel_2b(5) = 6
        povel_2b(6) = 0
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "LSB: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub ATTONsub()
        povel_2b(5) = 17
        povel_2b(6) = 32
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "ATT ON: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub ATTOFFsub()
        povel_2b(5) = 17
        povel_2b(6) = 0
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "ATT OFF: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub


    Private Sub PREONsub()
        '3 bajty
        povel_2b(5) = 22
        ' In the three-byte form position 7 carries the data byte and position 8 closes the frame.
        povel_2b(6) = 2
        povel_2b(7) = 1
        povel_2b(8) = 253
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "PRE ON: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6)) & ", " & Str(povel_2b(7))
        SerialPort1.Close()
        ' Restores 253 at position 7 so later two-byte commands, which set only positions 5 and 6,
        ' still end there.
        povel_2b(7) = 253
    End Sub

    Private Sub PREOFFsub()
        '3 bajty
        povel_2b(5) = 22
        povel_2b(6) = 2
        povel_2b(7) = 0
        povel_2b(8) = 253
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "PRE OFF: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6)) & ", " & Str(povel_2b(7))
        SerialPort1.Close()
        povel_2b(7) = 253
    End Sub

    '--------------------------------------------------------------------------------------------------------
    Private Sub Tone_sub()
        povel_2b(5) = 22
        povel_2b(6) = 66
        ' Follows the same three-byte pattern and restore as the PRE commands.
        povel_2b(7) = 1
        povel_2b(8) = 253
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "TONE: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6)) & ", " & Str(povel_2b(7))
        SerialPort1.Close()
        povel_2b(7) = 253
    End Sub

    Private Sub ToneOFF_sub()
        povel_2b(5) = 22
        povel_2b(6) = 66
        povel_2b(7) = 0
        povel_2b(8) = 253
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "TONE OFF: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6)) & ", " & Str(povel_2b(7))
        SerialPort1.Close()
        povel_2b(7) = 253
    End Sub

    Private Sub FMsub()
        ' Differs from AMsub, USBsub and LSBsub only in the byte at position 6.
        povel_2b(5) = 6
        povel_2b(6) = 5
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "FM: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub AMsub()
        povel_2b(5) = 6
        povel_2b(6) = 2
        '-------------------------------EXEC-------------------------------------
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "AM: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

End Class
