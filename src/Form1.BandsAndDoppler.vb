' Sets up band presets and Doppler tracking for the form's radio control. Most band menu handlers
' first call a fixed set of mode, step, preamp, tone and simplex routines. They then load values
' into NumericUpDown1 to NumericUpDown8, clear b9 and call Nastavuj. Doppler is form state shared
' by three paths: TrackBar1 sets it from its position plus Korekce_OSC, Button7_Click raises it by
' 100, and Timer1, once Button1 starts it, shows it in the title on each tick. Handlers that
' resend the setting call Posli_FA first and then Nastavuj.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub MHzToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem3.Click

        VFO_Asub()
        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        ' The preset writes one value into each of NumericUpDown1 to NumericUpDown8 and zeroes b9.
        ' Nastavuj is called only after every value is in place.
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 8
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub


    ''' <summary>
    ''' Follows the same preset pattern as the other band items: VFO_Asub, USBsub, Step10Hsub,
    ''' PREONsub, ToneOFF_sub and SIMPsub run first, then the eight values, b9 and Nastavuj.
    ''' </summary>
    Private Sub MHzToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem4.Click


        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 1
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem5.Click


        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = 5
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem6.Click


        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 8
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem7.Click


        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 5
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 3
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = 3
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem8.Click


        VFO_Asub()
        USBsub()
        Step10Hsub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 7
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    ''' <summary>
    ''' Uses WFMsub and Step100ksub in place of USBsub and Step10Hsub, as MHzToolStripMenuItem10
    ''' also does.
    ''' </summary>
    Private Sub MHzToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem9.Click


        VFO_Asub()
        WFMsub()
        Step100ksub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 9
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem10.Click


        VFO_Asub()
        WFMsub()
        Step100ksub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()

        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 6
        NumericUpDown4.Value = 4
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    ''' <summary>
    ''' Calls no mode or option routines, so the mode and step already active stay in force; only
    ''' the eight values and b9 change before Nastavuj.
    ''' </summary>
    Private Sub MHzToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem11.Click


        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 5
        NumericUpDown4.Value = 5
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem12.Click


        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 5
        NumericUpDown4.Value = 5
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 5
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0

        Nastavuj()

    End Sub

    Private Sub MHzToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MHzToolStripMenuItem13.Click


        NumericUpDown1.Value = 1
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 5
        NumericUpDown4.Value = 5
        NumericUpDown5.Value = 8
        NumericUpDown6.Value = 7
        NumericUpDown7.Value = 2
        NumericUpDown8.Value = 5
        b9 = 0

        Nastavuj()

    End Sub

    ''' <summary>
    ''' Writes no NumericUpDown values itself; after FMsub, Step5ksub and the other option routines,
    ''' F27M runs last.
    ''' </summary>
    Private Sub CB3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB3ToolStripMenuItem.Click

        VFO_Asub()
        FMsub()
        Step5ksub()
        PREONsub()
        ToneOFF_sub()
        SIMPsub()
        F27M()
    End Sub

    ''' <summary>
    ''' Enabling Timer1 makes Timer1_Tick resend the setting on every tick, and the two button
    ''' colours mark that tracking is running.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True
        Button1.BackColor = Color.LightSlateGray
        Button2.BackColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Has no Handles clause; clicks on Button4 go to Button4_Click_1, which calls LSBsub.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Posli_FA()
        Nastavuj()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Each click adds 100 to Doppler and resends at once, so repeated clicks accumulate until
        ' a TrackBar1 scroll replaces the total.
        Doppler += 100
        Posli_FA()
        Nastavuj()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Posli_FA()
        Nastavuj()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Posli_FA()
        Nastavuj()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Posli_FA()
        Nastavuj()

    End Sub

    ''' <summary>
    ''' Show opens Dialog1 without blocking, so the timer and track bar keep working while it is
    ''' open.
    ''' </summary>
    Private Sub SatelliteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatelliteToolStripMenuItem.Click

        Dialog1.Show()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        ' Shows the current Doppler before resending; it may have changed since the last tick
        ' through TrackBar1 or Button7_Click.
        Me.Text = "Doppler: " & Doppler

        Posli_FA()
        Nastavuj()

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll


        ' Doppler is the track bar position plus Korekce_OSC, which starts at 8000 in Module1. For
        ' example, a position of 250 gives 8250. This replaces the earlier Doppler rather than
        ' adding to it.
        Doppler = (TrackBar1.Value + Korekce_OSC)
        Me.Text = "Doppler: " & Doppler

        Posli_FA()
        Nastavuj()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        RTTYsub()
    End Sub


    ''' <summary>
    ''' Handles Button4's click by calling LSBsub, just as Button3 calls RTTYsub; neither resends
    ''' through Posli_FA or Nastavuj.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        LSBsub()
    End Sub
End Class
