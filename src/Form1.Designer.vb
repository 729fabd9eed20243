Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.COMPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud9600ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Baud19200ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatelliteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MHzToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CB3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VFOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VFOAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VFOBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMMWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CB27ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMDirectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMRepeaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFMToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LSBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreAmpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATTONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATTOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CTCSSONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DUPToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DUPToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DUPOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompONNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SerialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(12, 44)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TabStop = False
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(83, 44)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.TabStop = False
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(154, 44)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown3.TabIndex = 4
        Me.NumericUpDown3.TabStop = False
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(228, 44)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown4.TabIndex = 5
        Me.NumericUpDown4.TabStop = False
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(299, 44)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown5.TabIndex = 6
        Me.NumericUpDown5.TabStop = False
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'SerialPort1
        '
        Me.SerialPort1.PortName = "COM3"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(370, 44)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown6.TabIndex = 23
        Me.NumericUpDown6.TabStop = False
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(444, 44)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown7.TabIndex = 24
        Me.NumericUpDown7.TabStop = False
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(516, 44)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown8.TabIndex = 25
        Me.NumericUpDown8.TabStop = False
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Blue
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(587, 89)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 45)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "OFF"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMPortToolStripMenuItem, Me.BandToolStripMenuItem, Me.VFOToolStripMenuItem, Me.ModeToolStripMenuItem, Me.StepToolStripMenuItem, Me.PreAmpToolStripMenuItem, Me.ToneToolStripMenuItem, Me.DupToolStripMenuItem, Me.CompToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(730, 28)
        Me.MenuStrip1.TabIndex = 89
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'COMPortToolStripMenuItem
        '
        Me.COMPortToolStripMenuItem.BackColor = System.Drawing.Color.DodgerBlue
        Me.COMPortToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COM3ToolStripMenuItem, Me.COM4ToolStripMenuItem, Me.COM5ToolStripMenuItem, Me.COM6ToolStripMenuItem, Me.COM7ToolStripMenuItem, Me.COM8ToolStripMenuItem, Me.COM9ToolStripMenuItem, Me.COM10ToolStripMenuItem, Me.COM11ToolStripMenuItem, Me.COM12ToolStripMenuItem, Me.Baud9600ToolStripMenuItem, Me.Baud19200ToolStripMenuItem, Me.COMToolStripMenuItem})
        Me.COMPortToolStripMenuItem.Name = "COMPortToolStripMenuItem"
        Me.COMPortToolStripMenuItem.Size = New System.Drawing.Size(86, 24)
        Me.COMPortToolStripMenuItem.Text = "COM port"
        '
        'COM3ToolStripMenuItem
        '
        Me.COM3ToolStripMenuItem.Name = "COM3ToolStripMenuItem"
        Me.COM3ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM3ToolStripMenuItem.Text = "COM3"
        '
        'COM4ToolStripMenuItem
        '
        Me.COM4ToolStripMenuItem.Name = "COM4ToolStripMenuItem"
        Me.COM4ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM4ToolStripMenuItem.Text = "COM4"
        '
        'COM5ToolStripMenuItem
        '
        Me.COM5ToolStripMenuItem.Name = "COM5ToolStripMenuItem"
        Me.COM5ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM5ToolStripMenuItem.Text = "COM5"
        '
        'COM6ToolStripMenuItem
        '
        Me.COM6ToolStripMenuItem.Name = "COM6ToolStripMenuItem"
        Me.COM6ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM6ToolStripMenuItem.Text = "COM6"
        '
        'COM7ToolStripMenuItem
        '
        Me.COM7ToolStripMenuItem.Name = "COM7ToolStripMenuItem"
        Me.COM7ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM7ToolStripMenuItem.Text = "COM7"
        '
        'COM8ToolStripMenuItem
        '
        Me.COM8ToolStripMenuItem.Name = "COM8ToolStripMenuItem"
        Me.COM8ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM8ToolStripMenuItem.Text = "COM8"
        '
        'COM9ToolStripMenuItem
        '
        Me.COM9ToolStripMenuItem.Name = "COM9ToolStripMenuItem"
        Me.COM9ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM9ToolStripMenuItem.Text = "COM9"
        '
        'COM10ToolStripMenuItem
        '
        Me.COM10ToolStripMenuItem.Name = "COM10ToolStripMenuItem"
        Me.COM10ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM10ToolStripMenuItem.Text = "COM10"
        '
        'COM11ToolStripMenuItem
        '
        Me.COM11ToolStripMenuItem.Name = "COM11ToolStripMenuItem"
        Me.COM11ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM11ToolStripMenuItem.Text = "COM11"
        '
        'COM12ToolStripMenuItem
        '
        Me.COM12ToolStripMenuItem.Name = "COM12ToolStripMenuItem"
        Me.COM12ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COM12ToolStripMenuItem.Text = "COM12"
        '
        'Baud9600ToolStripMenuItem
        '
        Me.Baud9600ToolStripMenuItem.Name = "Baud9600ToolStripMenuItem"
        Me.Baud9600ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.Baud9600ToolStripMenuItem.Text = "Baud 9600"
        '
        'Baud19200ToolStripMenuItem
        '
        Me.Baud19200ToolStripMenuItem.Name = "Baud19200ToolStripMenuItem"
        Me.Baud19200ToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.Baud19200ToolStripMenuItem.Text = "Baud 19200"
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        Me.COMToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.COMToolStripMenuItem.Text = "COM ???"
        '
        'BandToolStripMenuItem
        '
        Me.BandToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SatelliteToolStripMenuItem, Me.KHzToolStripMenuItem7, Me.KHzToolStripMenuItem8, Me.KHzToolStripMenuItem9, Me.MHzToolStripMenuItem, Me.MHzToolStripMenuItem1, Me.MHzToolStripMenuItem2, Me.MHzToolStripMenuItem3, Me.MHzToolStripMenuItem4, Me.MHzToolStripMenuItem5, Me.MHzToolStripMenuItem6, Me.MHzToolStripMenuItem7, Me.MHzToolStripMenuItem8, Me.MHzToolStripMenuItem9, Me.MHzToolStripMenuItem10, Me.MHzToolStripMenuItem11, Me.MHzToolStripMenuItem12, Me.MHzToolStripMenuItem13, Me.CB3ToolStripMenuItem})
        Me.BandToolStripMenuItem.Name = "BandToolStripMenuItem"
        Me.BandToolStripMenuItem.Size = New System.Drawing.Size(55, 24)
        Me.BandToolStripMenuItem.Text = "Band"
        '
        'SatelliteToolStripMenuItem
        '
        Me.SatelliteToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.SatelliteToolStripMenuItem.Name = "SatelliteToolStripMenuItem"
        Me.SatelliteToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.SatelliteToolStripMenuItem.Text = "Satellite"
        '
        'KHzToolStripMenuItem7
        '
        Me.KHzToolStripMenuItem7.BackColor = System.Drawing.Color.Khaki
        Me.KHzToolStripMenuItem7.Name = "KHzToolStripMenuItem7"
        Me.KHzToolStripMenuItem7.Size = New System.Drawing.Size(180, 24)
        Me.KHzToolStripMenuItem7.Text = "954 kHz"
        '
        'KHzToolStripMenuItem8
        '
        Me.KHzToolStripMenuItem8.Name = "KHzToolStripMenuItem8"
        Me.KHzToolStripMenuItem8.Size = New System.Drawing.Size(180, 24)
        Me.KHzToolStripMenuItem8.Text = "1.840 MHz"
        '
        'KHzToolStripMenuItem9
        '
        Me.KHzToolStripMenuItem9.Name = "KHzToolStripMenuItem9"
        Me.KHzToolStripMenuItem9.Size = New System.Drawing.Size(180, 24)
        Me.KHzToolStripMenuItem9.Text = "3.573 MHz"
        '
        'MHzToolStripMenuItem
        '
        Me.MHzToolStripMenuItem.Name = "MHzToolStripMenuItem"
        Me.MHzToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem.Text = "7.074 MHz"
        '
        'MHzToolStripMenuItem1
        '
        Me.MHzToolStripMenuItem1.Name = "MHzToolStripMenuItem1"
        Me.MHzToolStripMenuItem1.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem1.Text = "10.136 MHz"
        '
        'MHzToolStripMenuItem2
        '
        Me.MHzToolStripMenuItem2.Name = "MHzToolStripMenuItem2"
        Me.MHzToolStripMenuItem2.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem2.Text = "14.074 MHz"
        '
        'MHzToolStripMenuItem3
        '
        Me.MHzToolStripMenuItem3.Name = "MHzToolStripMenuItem3"
        Me.MHzToolStripMenuItem3.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem3.Text = "18.100 MHz"
        '
        'MHzToolStripMenuItem4
        '
        Me.MHzToolStripMenuItem4.Name = "MHzToolStripMenuItem4"
        Me.MHzToolStripMenuItem4.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem4.Text = "21.074 MHz"
        '
        'MHzToolStripMenuItem5
        '
        Me.MHzToolStripMenuItem5.Name = "MHzToolStripMenuItem5"
        Me.MHzToolStripMenuItem5.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem5.Text = "24.915 MHz"
        '
        'MHzToolStripMenuItem6
        '
        Me.MHzToolStripMenuItem6.Name = "MHzToolStripMenuItem6"
        Me.MHzToolStripMenuItem6.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem6.Text = "28.074 MHz"
        '
        'MHzToolStripMenuItem7
        '
        Me.MHzToolStripMenuItem7.Name = "MHzToolStripMenuItem7"
        Me.MHzToolStripMenuItem7.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem7.Text = "50.313 MHz"
        '
        'MHzToolStripMenuItem8
        '
        Me.MHzToolStripMenuItem8.Name = "MHzToolStripMenuItem8"
        Me.MHzToolStripMenuItem8.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem8.Text = "70.100 MHz"
        '
        'MHzToolStripMenuItem9
        '
        Me.MHzToolStripMenuItem9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MHzToolStripMenuItem9.Name = "MHzToolStripMenuItem9"
        Me.MHzToolStripMenuItem9.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem9.Text = "94.1 MHz"
        '
        'MHzToolStripMenuItem10
        '
        Me.MHzToolStripMenuItem10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.MHzToolStripMenuItem10.Name = "MHzToolStripMenuItem10"
        Me.MHzToolStripMenuItem10.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem10.Text = "106.4 MHz"
        '
        'MHzToolStripMenuItem11
        '
        Me.MHzToolStripMenuItem11.BackColor = System.Drawing.Color.Gold
        Me.MHzToolStripMenuItem11.Name = "MHzToolStripMenuItem11"
        Me.MHzToolStripMenuItem11.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem11.Text = "145.5 MHz"
        '
        'MHzToolStripMenuItem12
        '
        Me.MHzToolStripMenuItem12.BackColor = System.Drawing.Color.Goldenrod
        Me.MHzToolStripMenuItem12.Name = "MHzToolStripMenuItem12"
        Me.MHzToolStripMenuItem12.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem12.Text = "145.575 MHz"
        '
        'MHzToolStripMenuItem13
        '
        Me.MHzToolStripMenuItem13.BackColor = System.Drawing.Color.Goldenrod
        Me.MHzToolStripMenuItem13.Name = "MHzToolStripMenuItem13"
        Me.MHzToolStripMenuItem13.Size = New System.Drawing.Size(180, 24)
        Me.MHzToolStripMenuItem13.Text = "145.58725 MHz"
        '
        'CB3ToolStripMenuItem
        '
        Me.CB3ToolStripMenuItem.BackColor = System.Drawing.Color.Peru
        Me.CB3ToolStripMenuItem.Name = "CB3ToolStripMenuItem"
        Me.CB3ToolStripMenuItem.Size = New System.Drawing.Size(180, 24)
        Me.CB3ToolStripMenuItem.Text = "CB 3"
        '
        'VFOToolStripMenuItem
        '
        Me.VFOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VFOAToolStripMenuItem, Me.VFOBToolStripMenuItem, Me.ABToolStripMenuItem, Me.SplitONToolStripMenuItem, Me.SplitOFFToolStripMenuItem, Me.AMMWToolStripMenuItem, Me.CB27ToolStripMenuItem, Me.FMDirectToolStripMenuItem, Me.FMRepeaterToolStripMenuItem, Me.WFMToolStripMenuItem1})
        Me.VFOToolStripMenuItem.Name = "VFOToolStripMenuItem"
        Me.VFOToolStripMenuItem.Size = New System.Drawing.Size(48, 24)
        Me.VFOToolStripMenuItem.Text = "VFO"
        '
        'VFOAToolStripMenuItem
        '
        Me.VFOAToolStripMenuItem.Name = "VFOAToolStripMenuItem"
        Me.VFOAToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.VFOAToolStripMenuItem.Text = "VFO A"
        '
        'VFOBToolStripMenuItem
        '
        Me.VFOBToolStripMenuItem.Name = "VFOBToolStripMenuItem"
        Me.VFOBToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.VFOBToolStripMenuItem.Text = "VFO B"
        '
        'ABToolStripMenuItem
        '
        Me.ABToolStripMenuItem.Name = "ABToolStripMenuItem"
        Me.ABToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.ABToolStripMenuItem.Text = "A=B"
        '
        'SplitONToolStripMenuItem
        '
        Me.SplitONToolStripMenuItem.Name = "SplitONToolStripMenuItem"
        Me.SplitONToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.SplitONToolStripMenuItem.Text = "Split ON"
        '
        'SplitOFFToolStripMenuItem
        '
        Me.SplitOFFToolStripMenuItem.Name = "SplitOFFToolStripMenuItem"
        Me.SplitOFFToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.SplitOFFToolStripMenuItem.Text = "Split OFF"
        '
        'AMMWToolStripMenuItem
        '
        Me.AMMWToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AMMWToolStripMenuItem.Name = "AMMWToolStripMenuItem"
        Me.AMMWToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.AMMWToolStripMenuItem.Text = "AM MW"
        '
        'CB27ToolStripMenuItem
        '
        Me.CB27ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CB27ToolStripMenuItem.Name = "CB27ToolStripMenuItem"
        Me.CB27ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.CB27ToolStripMenuItem.Text = "CB 27 "
        '
        'FMDirectToolStripMenuItem
        '
        Me.FMDirectToolStripMenuItem.BackColor = System.Drawing.Color.Lime
        Me.FMDirectToolStripMenuItem.Name = "FMDirectToolStripMenuItem"
        Me.FMDirectToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.FMDirectToolStripMenuItem.Text = "FM direct"
        '
        'FMRepeaterToolStripMenuItem
        '
        Me.FMRepeaterToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FMRepeaterToolStripMenuItem.Name = "FMRepeaterToolStripMenuItem"
        Me.FMRepeaterToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.FMRepeaterToolStripMenuItem.Text = "FM repeater"
        '
        'WFMToolStripMenuItem1
        '
        Me.WFMToolStripMenuItem1.BackColor = System.Drawing.Color.DodgerBlue
        Me.WFMToolStripMenuItem1.Name = "WFMToolStripMenuItem1"
        Me.WFMToolStripMenuItem1.Size = New System.Drawing.Size(158, 24)
        Me.WFMToolStripMenuItem1.Text = "WFM"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USBToolStripMenuItem, Me.LSBToolStripMenuItem, Me.FMToolStripMenuItem, Me.WFMToolStripMenuItem, Me.AMToolStripMenuItem, Me.RTTYToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.ModeToolStripMenuItem.Text = "Mode"
        '
        'USBToolStripMenuItem
        '
        Me.USBToolStripMenuItem.Name = "USBToolStripMenuItem"
        Me.USBToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.USBToolStripMenuItem.Text = "USB"
        '
        'LSBToolStripMenuItem
        '
        Me.LSBToolStripMenuItem.Name = "LSBToolStripMenuItem"
        Me.LSBToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.LSBToolStripMenuItem.Text = "LSB"
        '
        'FMToolStripMenuItem
        '
        Me.FMToolStripMenuItem.Name = "FMToolStripMenuItem"
        Me.FMToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.FMToolStripMenuItem.Text = "FM"
        '
        'WFMToolStripMenuItem
        '
        Me.WFMToolStripMenuItem.Name = "WFMToolStripMenuItem"
        Me.WFMToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.WFMToolStripMenuItem.Text = "WFM"
        '
        'AMToolStripMenuItem
        '
        Me.AMToolStripMenuItem.Name = "AMToolStripMenuItem"
        Me.AMToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.AMToolStripMenuItem.Text = "AM"
        '
        'RTTYToolStripMenuItem
        '
        Me.RTTYToolStripMenuItem.Name = "RTTYToolStripMenuItem"
        Me.RTTYToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.RTTYToolStripMenuItem.Text = "RTTY"
        '
        'StepToolStripMenuItem
        '
        Me.StepToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HzToolStripMenuItem, Me.HzToolStripMenuItem1, Me.KHzToolStripMenuItem, Me.KHzToolStripMenuItem1, Me.KHzToolStripMenuItem2, Me.KHzToolStripMenuItem3, Me.KHzToolStripMenuItem4, Me.KHzToolStripMenuItem5, Me.KHzToolStripMenuItem6})
        Me.StepToolStripMenuItem.Name = "StepToolStripMenuItem"
        Me.StepToolStripMenuItem.Size = New System.Drawing.Size(51, 24)
        Me.StepToolStripMenuItem.Text = "Step"
        '
        'HzToolStripMenuItem
        '
        Me.HzToolStripMenuItem.Name = "HzToolStripMenuItem"
        Me.HzToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.HzToolStripMenuItem.Text = "10 Hz"
        '
        'HzToolStripMenuItem1
        '
        Me.HzToolStripMenuItem1.Name = "HzToolStripMenuItem1"
        Me.HzToolStripMenuItem1.Size = New System.Drawing.Size(134, 24)
        Me.HzToolStripMenuItem1.Text = "100 Hz"
        '
        'KHzToolStripMenuItem
        '
        Me.KHzToolStripMenuItem.Name = "KHzToolStripMenuItem"
        Me.KHzToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem.Text = "1 kHz"
        '
        'KHzToolStripMenuItem1
        '
        Me.KHzToolStripMenuItem1.Name = "KHzToolStripMenuItem1"
        Me.KHzToolStripMenuItem1.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem1.Text = "5 kHz"
        '
        'KHzToolStripMenuItem2
        '
        Me.KHzToolStripMenuItem2.Name = "KHzToolStripMenuItem2"
        Me.KHzToolStripMenuItem2.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem2.Text = "9 kHz"
        '
        'KHzToolStripMenuItem3
        '
        Me.KHzToolStripMenuItem3.Name = "KHzToolStripMenuItem3"
        Me.KHzToolStripMenuItem3.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem3.Text = "10 kHz"
        '
        'KHzToolStripMenuItem4
        '
        Me.KHzToolStripMenuItem4.Name = "KHzToolStripMenuItem4"
        Me.KHzToolStripMenuItem4.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem4.Text = "12.5 kHz"
        '
        'KHzToolStripMenuItem5
        '
        Me.KHzToolStripMenuItem5.Name = "KHzToolStripMenuItem5"
        Me.KHzToolStripMenuItem5.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem5.Text = "25 kHz"
        '
        'KHzToolStripMenuItem6
        '
        Me.KHzToolStripMenuItem6.Name = "KHzToolStripMenuItem6"
        Me.KHzToolStripMenuItem6.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem6.Text = "100 kHz"
        '
        'PreAmpToolStripMenuItem
        '
        Me.PreAmpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ONToolStripMenuItem, Me.OFFToolStripMenuItem, Me.ATTONToolStripMenuItem, Me.ATTOFFToolStripMenuItem})
        Me.PreAmpToolStripMenuItem.Name = "PreAmpToolStripMenuItem"
        Me.PreAmpToolStripMenuItem.Size = New System.Drawing.Size(76, 24)
        Me.PreAmpToolStripMenuItem.Text = "Pre amp"
        '
        'ONToolStripMenuItem
        '
        Me.ONToolStripMenuItem.Name = "ONToolStripMenuItem"
        Me.ONToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.ONToolStripMenuItem.Text = "ON"
        '
        'OFFToolStripMenuItem
        '
        Me.OFFToolStripMenuItem.Name = "OFFToolStripMenuItem"
        Me.OFFToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.OFFToolStripMenuItem.Text = "OFF"
        '
        'ATTONToolStripMenuItem
        '
        Me.ATTONToolStripMenuItem.Name = "ATTONToolStripMenuItem"
        Me.ATTONToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.ATTONToolStripMenuItem.Text = "ATT ON"
        '
        'ATTOFFToolStripMenuItem
        '
        Me.ATTOFFToolStripMenuItem.Name = "ATTOFFToolStripMenuItem"
        Me.ATTOFFToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.ATTOFFToolStripMenuItem.Text = "ATT OFF"
        '
        'ToneToolStripMenuItem
        '
        Me.ToneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CTCSSONToolStripMenuItem, Me.TOFFToolStripMenuItem})
        Me.ToneToolStripMenuItem.Name = "ToneToolStripMenuItem"
        Me.ToneToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.ToneToolStripMenuItem.Text = "Tone"
        '
        'CTCSSONToolStripMenuItem
        '
        Me.CTCSSONToolStripMenuItem.Name = "CTCSSONToolStripMenuItem"
        Me.CTCSSONToolStripMenuItem.Size = New System.Drawing.Size(145, 24)
        Me.CTCSSONToolStripMenuItem.Text = "CTCSS ON"
        '
        'TOFFToolStripMenuItem
        '
        Me.TOFFToolStripMenuItem.Name = "TOFFToolStripMenuItem"
        Me.TOFFToolStripMenuItem.Size = New System.Drawing.Size(145, 24)
        Me.TOFFToolStripMenuItem.Text = "T-OFF"
        '
        'DupToolStripMenuItem
        '
        Me.DupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DUPToolStripMenuItem1, Me.DUPToolStripMenuItem2, Me.DUPOFFToolStripMenuItem})
        Me.DupToolStripMenuItem.Name = "DupToolStripMenuItem"
        Me.DupToolStripMenuItem.Size = New System.Drawing.Size(49, 24)
        Me.DupToolStripMenuItem.Text = "Dup"
        '
        'DUPToolStripMenuItem1
        '
        Me.DUPToolStripMenuItem1.Name = "DUPToolStripMenuItem1"
        Me.DUPToolStripMenuItem1.Size = New System.Drawing.Size(136, 24)
        Me.DUPToolStripMenuItem1.Text = "DUP --"
        '
        'DUPToolStripMenuItem2
        '
        Me.DUPToolStripMenuItem2.Name = "DUPToolStripMenuItem2"
        Me.DUPToolStripMenuItem2.Size = New System.Drawing.Size(136, 24)
        Me.DUPToolStripMenuItem2.Text = "DUP++"
        '
        'DUPOFFToolStripMenuItem
        '
        Me.DUPOFFToolStripMenuItem.Name = "DUPOFFToolStripMenuItem"
        Me.DUPOFFToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.DUPOFFToolStripMenuItem.Text = "DUP OFF"
        '
        'CompToolStripMenuItem
        '
        Me.CompToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompOFFToolStripMenuItem, Me.CompONNToolStripMenuItem})
        Me.CompToolStripMenuItem.Name = "CompToolStripMenuItem"
        Me.CompToolStripMenuItem.Size = New System.Drawing.Size(61, 24)
        Me.CompToolStripMenuItem.Text = "Comp"
        '
        'CompOFFToolStripMenuItem
        '
        Me.CompOFFToolStripMenuItem.Name = "CompOFFToolStripMenuItem"
        Me.CompOFFToolStripMenuItem.Size = New System.Drawing.Size(155, 24)
        Me.CompOFFToolStripMenuItem.Text = "Comp OFF"
        '
        'CompONNToolStripMenuItem
        '
        Me.CompONNToolStripMenuItem.Name = "CompONNToolStripMenuItem"
        Me.CompONNToolStripMenuItem.Size = New System.Drawing.Size(155, 24)
        Me.CompONNToolStripMenuItem.Text = "Comp ONN"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(587, 44)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown9.TabIndex = 90
        Me.NumericUpDown9.TabStop = False
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(10, 89)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 44)
        Me.Button1.TabIndex = 91
        Me.Button1.Text = "ON"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SerialPort2
        '
        Me.SerialPort2.BaudRate = 57600
        Me.SerialPort2.PortName = "COM12"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.LargeChange = 100
        Me.TrackBar1.Location = New System.Drawing.Point(86, 88)
        Me.TrackBar1.Maximum = 5000
        Me.TrackBar1.Minimum = -5000
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBar1.Size = New System.Drawing.Size(494, 56)
        Me.TrackBar1.SmallChange = 25
        Me.TrackBar1.TabIndex = 94
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickFrequency = 1000
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(654, 44)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(63, 44)
        Me.Button3.TabIndex = 95
        Me.Button3.Text = "TTY"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(654, 89)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(63, 44)
        Me.Button4.TabIndex = 96
        Me.Button4.Text = "LSB"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 142)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NumericUpDown9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.NumericUpDown8)
        Me.Controls.Add(Me.NumericUpDown7)
        Me.Controls.Add(Me.NumericUpDown6)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "IC-706 - N0CALL"
        Me.TopMost = True
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
