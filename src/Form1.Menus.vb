' Drives a serial-attached receiver from the form's menus. Each command routine patches bytes 5
' and 6 of the shared buffer povel_2b, reopens SerialPort1, writes bytes 1 through 11, and records
' a readable echo in Prikaz. The frequency presets fill the eight NumericUpDown digit controls,
' clear b9 and call Nastavuj. The band-preset handlers chain VFO, mode, step, preamp, tone and
' duplex commands before setting the frequency. The COM and baud items store jmenoportu or br1,
' call Nastav_com and show both values in the window title.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the command with 6 in index 5 and 6 in index 6. Every sender in this file follows the
    ''' same close, open, write, log, close pattern on the shared povel_2b buffer, so only the bytes
    ''' a routine sets change between commands.
    ''' </summary>
    Private Sub WFMsub()
        povel_2b(5) = 6
        povel_2b(6) = 6
        ' Calling Close first guarantees the port is shut before Open, because Open fails if the
        ' port is already open. If Open or Write throws, the method exits before Prikaz is updated
        ' and before the final Close; the next sender's leading Close deals with a port left open.
        SerialPort1.Close()
        SerialPort1.Open()
        ' Writes 11 bytes starting at offset 1, so index 0 is never sent. Indices 2 to 4 and 7 to
        ' 11 go out with whatever values other code left in the shared buffer.
        SerialPort1.Write(povel_2b, 1, 11)
        ' Str puts a leading space before non-negative numbers, so each field in the echo reads as
        ' ", " followed by a space and the digits. Only indices 2 to 6 are shown, even though 11
        ' bytes were sent.
        Prikaz = "WFM: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub
    ''' <summary>
    ''' Uses the same index 5 value (6) as WFMsub and differs only in index 6: 4 here, 6 there.
    ''' </summary>
    Private Sub RTTYsub()
        povel_2b(5) = 6
        povel_2b(6) = 4
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "RTTY: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step1ksub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' The step routines all put 16 in index 5 and select the step with index 6. In the shown
        ' code: 10 Hz is 0, 100 Hz is 1, 1 kHz is 2, 5 kHz is 3, 9 kHz is 4, 10 kHz is 5, 12.5 kHz
        ' is 6, 25 kHz is 8 and 100 kHz is 9.
        povel_2b(6) = 2
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "1kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step9ksub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' Same frame as Step1ksub except index 6 is 4. The AM presets use this step.
        povel_2b(6) = 4
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "9kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step12k5sub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' Index 6 is 6. The FM direct and repeater presets send this step before their frequency.
        povel_2b(6) = 6
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "12.5kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step25ksub()
        'volba kroku ladění
        povel_2b(5) = 16
        povel_2b(6) = 8
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "25kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step100ksub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' Index 6 is 9, the highest step code sent in this file. The wide FM preset uses it.
        povel_2b(6) = 9
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "100kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step100Hsub()
        'volba kroku ladění
        povel_2b(5) = 16
        povel_2b(6) = 1
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "100Hz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Step10Hsub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' Index 6 is 0. All the SSB presets send this before their frequency digits.
        povel_2b(6) = 0
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "10Hz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub DUP_plus_sub()
        'Duplex + - posun od běžné kmitočtu (převaděče) - v menu k vysílání , viz. PTT v panelu

        povel_2b(5) = 15 'kod-Plus
        ' The duplex routines share 15 in index 5 and differ only in index 6: 16 turns duplex off
        ' (SIMPsub), 17 is minus and 18 is plus.
        povel_2b(6) = 18 'kod-Plus
        SerialPort1.Close()
        SerialPort1.Open()

        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "Duplex + : " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub Dup_minus_sub()
        'Duplex - - posun od běžné kmitočtu (převaděče)

        povel_2b(5) = 15 'kod-Minus
        ' Used by the FM repeater preset together with Tone_sub.
        povel_2b(6) = 17 'kod-Minus
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "Duplex - : " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub SIMPsub()
        ' Split a DUP off

        povel_2b(5) = 15
        ' Every preset except the repeater sends this, so switching presets clears any offset left
        ' by the repeater preset.
        povel_2b(6) = 16
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "Duplex Off: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub CompON_sub()
        ' COMP ON
        povel_2b(5) = 22
        ' The compressor routines are the only senders here that also set indices 7 and 8. Their
        ' echo therefore includes index 7 as a sixth field.
        povel_2b(6) = 68
        povel_2b(7) = 1
        povel_2b(8) = 253
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "COMP: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6)) & ", " & Str(povel_2b(7))
        SerialPort1.Close()

        ' Restores index 7 to 253, the same value written to index 8. Later commands set only
        ' indices 5 and 6 but still transmit 7 through 11, so they do not carry the compressor
        ' flag forward.
        povel_2b(7) = 253
    End Sub
    Private Sub CompOFF_sub()
        ' COMP OFF
        povel_2b(5) = 22
        povel_2b(6) = 68
        ' Differs from CompON_sub only in index 7: 0 instead of 1. Index 7 is reset to 253
        ' afterwards for the same reason.
        povel_2b(7) = 0
        povel_2b(8) = 253
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "Comp OFF: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6)) & ", " & Str(povel_2b(7))
        SerialPort1.Close()

        povel_2b(7) = 253
    End Sub
    Private Sub Step5ksub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' Index 6 is 3. The CB preset uses this step.
        povel_2b(6) = 3
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "5kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()


    End Sub


    Private Sub Step10ksub()
        'volba kroku ladění
        povel_2b(5) = 16
        ' Index 6 is 5. No preset in this file uses it; only its menu item does.
        povel_2b(6) = 5
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(povel_2b, 1, 11)
        Prikaz = "10kHz: " & Str(povel_2b(2)) & ", " & Str(povel_2b(3)) & ", " & Str(povel_2b(4)) & ", " & Str(povel_2b(5)) & ", " & Str(povel_2b(6))
        SerialPort1.Close()
    End Sub

    Private Sub F145M500()
        ' Controls 1 to 8 hold one digit each, most significant first, matching the method names.
        ' For example, 1,4,5,5,0,0,0,0 reads as 145.50000 in the name F145M500. Every control is
        ' written before Nastavuj runs, so it sees the complete set of digits.
        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 5
        NumericUpDown4.Value = 5
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        ' b9 is cleared on every preset before Nastavuj. Each frequency preset in this file
        ' follows this same order.
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub F145M575()
        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 5
        NumericUpDown4.Value = 5
        ' Only the fifth and sixth digits differ from F145M500: 7 and 5 instead of 0 and 0, giving
        ' 145.575. The repeater preset uses it.
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 5
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub F106M4()
        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 0
        ' The digits read 1,0,6,4, which matches the name 106.4. The wide FM preset uses it.
        NumericUpDown3.Value = 6
        NumericUpDown4.Value = 4
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub F18M1()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 1
        ' The digits read 0,1,8,1, which matches 18.1 in the name.
        NumericUpDown3.Value = 8
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub F954()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 0
        ' The leading three digits are zero, so 0,0,0,9,5,4 places 954 in the lower digit
        ' positions, matching the name F954. The AM presets use these digits.
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 5
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub F27M()
        NumericUpDown1.Value = 0
        ' The digits read 0,2,6,9,8,5, which is 26.985 in the same layout, not exactly the 27 in
        ' the method name.
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 6
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 8
        NumericUpDown6.Value = 5
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub VFOAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VFOAToolStripMenuItem.Click
        ' The VFO, mode and split menu items only delegate to their routines. Those routines live
        ' outside this file and are shared with the presets below.
        VFO_Asub()
    End Sub

    Private Sub VFOBToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VFOBToolStripMenuItem.Click
        VFO_Bsub()
    End Sub

    Private Sub ABToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ABToolStripMenuItem.Click
        A_Bsub()
    End Sub

    Private Sub SplitONToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SplitONToolStripMenuItem.Click
        Split_ON()
    End Sub

    Private Sub SplitOFFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SplitOFFToolStripMenuItem.Click
        Split_OFFsub()
    End Sub

    Private Sub USBToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles USBToolStripMenuItem.Click
        USBsub()
    End Sub

    Private Sub LSBToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LSBToolStripMenuItem.Click
        LSBsub()
    End Sub

    Private Sub FMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FMToolStripMenuItem.Click
        FMsub()
    End Sub

    Private Sub WFMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WFMToolStripMenuItem.Click
        WFMsub()
    End Sub

    Private Sub AMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AMToolStripMenuItem.Click
        AMsub()
    End Sub

    Private Sub RTTYToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RTTYToolStripMenuItem.Click
        RTTYsub()
    End Sub


    Private Sub HzToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HzToolStripMenuItem.Click
        'Kmitočtový krok
        Step10Hsub()
    End Sub

    Private Sub HzToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HzToolStripMenuItem1.Click
        'Kmitočtový krok
        Step100Hsub()
    End Sub

    Private Sub KHzToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem.Click
        'Kmitočtový krok
        Step1ksub()
    End Sub

    Private Sub KHzToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem1.Click
        'Kmitočtový krok
        Step5ksub()
    End Sub

    Private Sub KHzToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem2.Click
        'Kmitočtový krok
        Step9ksub()
    End Sub

    Private Sub KHzToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem3.Click
        'Kmitočtový krok
        Step10ksub()
    End Sub

    Private Sub KHzToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem4.Click
        'Kmitočtový krok
        Step12k5sub()
    End Sub

    Private Sub KHzToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem5.Click
        'Kmitočtový krok
        Step25ksub()
    End Sub

    Private Sub KHzToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem6.Click
        'Kmitočtový krok
        Step100ksub()
    End Sub

    Private Sub ONToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ONToolStripMenuItem.Click
        ' The preamp and attenuator items call routines shared with the presets. The presets send
        ' PREONsub or PREOFFsub in every sequence.
        PREONsub()
    End Sub

    Private Sub OFFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OFFToolStripMenuItem.Click
        PREOFFsub()
    End Sub

    Private Sub ATTONToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ATTONToolStripMenuItem.Click
        'ATT 6 dB - menubar
        ATTONsub()
    End Sub

    Private Sub ATTOFFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ATTOFFToolStripMenuItem.Click
        ATTOFFsub()
    End Sub

    Private Sub CTCSSONToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CTCSSONToolStripMenuItem.Click
        ' Zem ON 
        Tone_sub()
    End Sub

    Private Sub TOFFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TOFFToolStripMenuItem.Click
        ' Zem OFF
        ToneOFF_sub()
    End Sub

    Private Sub DUPToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles DUPToolStripMenuItem1.Click
        'menubar
        Dup_minus_sub()
    End Sub

    Private Sub DUPToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles DUPToolStripMenuItem2.Click
        'menubar
        DUP_plus_sub()
    End Sub

    Private Sub DUPOFFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DUPOFFToolStripMenuItem.Click
        'Menubar
        SIMPsub()
    End Sub

    Private Sub CompOFFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CompOFFToolStripMenuItem.Click
        ' COMP OFF

        CompOFF_sub()
    End Sub

    Private Sub CompONNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CompONNToolStripMenuItem.Click
        'COMP ON
        CompON_sub()
    End Sub

    Private Sub NumericUpDown11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub COMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COMToolStripMenuItem.Click

        ' Only refreshes the title from the stored port name and baud rate. It does not touch the
        ' port.
        Me.Text = jmenoportu & ", Baud: " & br1

    End Sub

    'jmeno portu
    Private Sub COM3ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM3ToolStripMenuItem.Click
        ' Each COM item stores the port name, calls Nastav_com, then rebuilds the title from
        ' jmenoportu and br1. The title therefore always shows the pair just stored, while the
        ' baud rate stays whatever was chosen last.
        jmenoportu = "COM3"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub
    Private Sub COM4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM4ToolStripMenuItem.Click
        jmenoportu = "COM4"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub
    Private Sub COM5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM5ToolStripMenuItem.Click
        jmenoportu = "COM5"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM6ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM6ToolStripMenuItem.Click
        jmenoportu = "COM6"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM7ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM7ToolStripMenuItem.Click
        jmenoportu = "COM7"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM8ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM8ToolStripMenuItem.Click
        jmenoportu = "COM8"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM9ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM9ToolStripMenuItem.Click
        jmenoportu = "COM9"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM10ToolStripMenuItem.Click
        jmenoportu = "COM10"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM11ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM11ToolStripMenuItem.Click
        jmenoportu = "COM11"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub COM12ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COM12ToolStripMenuItem.Click
        jmenoportu = "COM12"
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub


    Private Sub Baud9600ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Baud9600ToolStripMenuItem.Click
        'volba rychlosti 
        br1 = 9600
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub

    Private Sub Baud19200ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Baud19200ToolStripMenuItem.Click
        br1 = 19200
        Nastav_com()
        Me.Text = jmenoportu & ", Baud: " & br1
    End Sub


    Private Sub AMMWToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AMMWToolStripMenuItem.Click
        ' The presets send each setting as its own close-open-write-close cycle in a fixed order:
        ' VFO A, mode, step, preamp, tone, duplex, and the frequency digits last through the
        ' preset routine and Nastavuj.
        VFO_Asub()
        AMsub()
        Step9ksub()
        PREOFFsub()
        ToneOFF_sub()
        SIMPsub()
        F954()
    End Sub

    Private Sub CB27ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CB27ToolStripMenuItem.Click
        ' The CB preset uses FM with a 5 kHz step, the preamp on, tone off and simplex, then the
        ' F27M digits.
        VFO_Asub()
        FMsub()
        Step5ksub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        F27M()
    End Sub

    Private Sub FMDirectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FMDirectToolStripMenuItem.Click
        ' The FM direct preset uses a 12.5 kHz step with tone off and simplex, and ends on the
        ' 145.500 digits.
        VFO_Asub()
        FMsub()
        Step12k5sub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        F145M500()
    End Sub

    Private Sub FMRepeaterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FMRepeaterToolStripMenuItem.Click
        VFO_Asub()
        FMsub()
        Step12k5sub()
        PREONsub()
        ' Differs from the direct FM preset in three places: it turns the tone on, sends duplex
        ' minus instead of simplex, and ends on the 145.575 digits.
        Tone_sub()
        Dup_minus_sub()
        F145M575()
    End Sub

    Private Sub WFMToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles WFMToolStripMenuItem1.Click
        VFO_Asub()
        ' The wide FM preset uses a 100 kHz step, simplex and the 106.4 digits.
        WFMsub()
        Step100ksub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        F106M4()
    End Sub

    Private Sub KHzToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem7.Click
        VFO_Asub()
        AMsub()
        Step9ksub()
        PREOFFsub()
        ToneOFF_sub()
        SIMPsub()
        ' Sends the same command sequence as the AM MW preset and writes the same digits F954 uses
        ' (0,0,0,9,5,4,0,0) inline, then clears b9 and calls Nastavuj the same way.
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 5
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()

    End Sub

    Private Sub KHzToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem8.Click
        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        ' The SSB presets all send USB with a 10 Hz step, the preamp on, tone off and simplex, and
        ' differ only in their digits. Here 0,0,1,8,4,0 reads as 1.840 in the digit layout.
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 1
        NumericUpDown4.Value = 8
        NumericUpDown5.Value = 4
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub KHzToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles KHzToolStripMenuItem9.Click
        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        ' The digits 0,0,3,5,7,3 read as 3.573. The rest of the sequence matches the other USB
        ' presets.
        NumericUpDown3.Value = 3
        NumericUpDown4.Value = 5
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 3
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub


    Private Sub MHzToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MHzToolStripMenuItem.Click
        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        ' The digits 0,0,7,0,7,4 read as 7.074. The command order is the same as the other USB
        ' presets, and the frequency is always set last.
        NumericUpDown3.Value = 7
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub
    Private Sub MHzToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles MHzToolStripMenuItem1.Click
        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        NumericUpDown1.Value = 0
        ' The digits 0,1,0,1,3,6 read as 10.136, with the same USB sequence before them.
        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 3
        NumericUpDown6.Value = 6
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub

    Private Sub MHzToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles MHzToolStripMenuItem2.Click
        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        NumericUpDown1.Value = 0
        ' The digits 0,1,4,0,7,4 read as 14.074. Like every preset here, b9 is cleared before
        ' Nastavuj.
        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0
        Nastavuj()
    End Sub
End Class
