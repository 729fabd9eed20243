Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests
    Inherits RadioTest

    <Fact>
    Public Sub TheStartOpensForm1WithPortAndSpeedInItsTitle()
        Dim app As WindowsFormsApplicationBase = My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' Runs the application's own main-form creation, then reads back the form it chose.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim mainForm = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)

        Assert.Same(Window, mainForm)
        ' On a freshly deleted registry key the title shows COM3 at 9600.
        Assert.Equal("IC-706: COM3/Baud: 9600, napsal: pelvelin", Window.Text)
    End Sub

    <Fact>
    Public Sub PortAndSpeedChosenAreKeptForTheNextStart()
        Window.COM7ToolStripMenuItem.PerformClick()
        Window.Baud19200ToolStripMenuItem.PerformClick()
        ' Closing runs SaveSettings, so the next Form1 below loads COM7 and 19200 from the
        ' registry.
        Window.Close()

        Dim nextStart = My.MyProject.Forms.Form1
        nextStart.Show()
        Assert.Equal("IC-706: COM7/Baud: 19200, napsal: pelvelin", nextStart.Text)
    End Sub

    <Fact>
    Public Sub BandSatelliteOpensDialog1()
        ' The menu item is expected to show the My.Forms default Dialog1, titled by its
        ' constructor.
        Window.SatelliteToolStripMenuItem.PerformClick()

        Dim dialog = My.MyProject.Forms.Dialog1
        Assert.True(dialog.Visible)
        Assert.Equal("Satellite", dialog.Text)
        dialog.Close()
    End Sub
End Class
