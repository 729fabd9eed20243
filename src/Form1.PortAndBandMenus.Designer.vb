Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CompONNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud9600ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud19200ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMMWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CB27ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMDirectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMRepeaterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFMToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MHzToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CB3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SerialPort2 As System.IO.Ports.SerialPort
End Class
