Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Reset_Button = New System.Windows.Forms.Button
        Me.Auto_Exec = New System.Windows.Forms.CheckBox
        Me.Hex_File_Name = New System.Windows.Forms.TextBox
        Me.Upload_Button = New System.Windows.Forms.Button
        Me.Browse_Button = New System.Windows.Forms.Button
        Me.Compare = New System.Windows.Forms.Button
        Me.DTR_RTS_Box = New System.Windows.Forms.CheckBox
        Me.Com_Number = New System.Windows.Forms.ComboBox
        Me.Comm_Speed = New System.Windows.Forms.ComboBox
        Me.EndSector = New System.Windows.Forms.TextBox
        Me.StartSector = New System.Windows.Forms.TextBox
        Me._DeviceSectorOption_1 = New System.Windows.Forms.RadioButton
        Me._DeviceSectorOption_0 = New System.Windows.Forms.RadioButton
        Me.Erase_Renamed = New System.Windows.Forms.Button
        Me.Blank_Check = New System.Windows.Forms.Button
        Me.XTAL_Freq = New System.Windows.Forms.TextBox
        Me.Device = New System.Windows.Forms.ComboBox
        Me.Device_ID = New System.Windows.Forms.Button
        Me.ResetTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Exec_Mode = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Sleep = New System.Windows.Forms.TextBox
        Me.MinNetwork = New System.Windows.Forms.CheckBox
        Me.Port_Address = New System.Windows.Forms.MaskedTextBox
        Me.Port_Source = New System.Windows.Forms.MaskedTextBox
        Me.DstPort = New System.Windows.Forms.Label
        Me.Network = New System.Windows.Forms.RadioButton
        Me.IP_Address = New System.Windows.Forms.TextBox
        Me.MAC_ADDRESS = New System.Windows.Forms.TextBox
        Me.InitNetworkTest = New System.Windows.Forms.Button
        Me.Logging = New System.Windows.Forms.CheckBox
        Me.Serial = New System.Windows.Forms.RadioButton
        Me.TimeOutTime = New System.Windows.Forms.TextBox
        Me.IPLabel = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.SrcPort = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DEBUG_MODE = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.PartID = New System.Windows.Forms.TextBox
        Me.Loader_ID = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1b = New System.Windows.Forms.ProgressBar
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DeviceSectorOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.BufferMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FlashBufferMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RAMBufferMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.Version_label = New System.Windows.Forms.Label
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.DeWin = New System.Windows.Forms.TextBox
        Me.Frame5.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.StatusBar1.SuspendLayout()
        CType(Me.DeviceSectorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Reset_Button
        '
        Me.Reset_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Reset_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Reset_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Reset_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Reset_Button.Location = New System.Drawing.Point(175, 106)
        Me.Reset_Button.Name = "Reset_Button"
        Me.Reset_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reset_Button.Size = New System.Drawing.Size(128, 39)
        Me.Reset_Button.TabIndex = 5
        Me.Reset_Button.Text = "Manual Reset"
        Me.ToolTip1.SetToolTip(Me.Reset_Button, "send a reset signal to the target device")
        Me.Reset_Button.UseVisualStyleBackColor = False
        '
        'Auto_Exec
        '
        Me.Auto_Exec.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Auto_Exec.BackColor = System.Drawing.SystemColors.Control
        Me.Auto_Exec.Cursor = System.Windows.Forms.Cursors.Default
        Me.Auto_Exec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto_Exec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Auto_Exec.Location = New System.Drawing.Point(156, 60)
        Me.Auto_Exec.Name = "Auto_Exec"
        Me.Auto_Exec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Auto_Exec.Size = New System.Drawing.Size(147, 39)
        Me.Auto_Exec.TabIndex = 4
        Me.Auto_Exec.Text = "Execute Code after Upload"
        Me.ToolTip1.SetToolTip(Me.Auto_Exec, "automatically start code execution (by reset) after upload")
        Me.Auto_Exec.UseVisualStyleBackColor = False
        '
        'Hex_File_Name
        '
        Me.Hex_File_Name.AcceptsReturn = True
        Me.Hex_File_Name.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Hex_File_Name.BackColor = System.Drawing.SystemColors.Window
        Me.Hex_File_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Hex_File_Name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hex_File_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Hex_File_Name.Location = New System.Drawing.Point(8, 34)
        Me.Hex_File_Name.MaxLength = 0
        Me.Hex_File_Name.Name = "Hex_File_Name"
        Me.Hex_File_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Hex_File_Name.Size = New System.Drawing.Size(246, 20)
        Me.Hex_File_Name.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Hex_File_Name, "enter the file name of the hex file to be upload")
        '
        'Upload_Button
        '
        Me.Upload_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Upload_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Upload_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Upload_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Upload_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Upload_Button.Location = New System.Drawing.Point(8, 60)
        Me.Upload_Button.Name = "Upload_Button"
        Me.Upload_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Upload_Button.Size = New System.Drawing.Size(128, 39)
        Me.Upload_Button.TabIndex = 2
        Me.Upload_Button.Text = "Upload to Flash"
        Me.ToolTip1.SetToolTip(Me.Upload_Button, "start the upload of the hex file to device flash memory")
        Me.Upload_Button.UseVisualStyleBackColor = False
        '
        'Browse_Button
        '
        Me.Browse_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Browse_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Browse_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Browse_Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Browse_Button.Location = New System.Drawing.Point(260, 33)
        Me.Browse_Button.Name = "Browse_Button"
        Me.Browse_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Browse_Button.Size = New System.Drawing.Size(43, 20)
        Me.Browse_Button.TabIndex = 1
        Me.Browse_Button.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Browse_Button, "press button to browse for a file name")
        Me.Browse_Button.UseVisualStyleBackColor = False
        '
        'Compare
        '
        Me.Compare.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Compare.BackColor = System.Drawing.SystemColors.Control
        Me.Compare.Cursor = System.Windows.Forms.Cursors.Default
        Me.Compare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Compare.Location = New System.Drawing.Point(8, 106)
        Me.Compare.Name = "Compare"
        Me.Compare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Compare.Size = New System.Drawing.Size(128, 39)
        Me.Compare.TabIndex = 3
        Me.Compare.Text = "Compare Flash"
        Me.ToolTip1.SetToolTip(Me.Compare, "compare the flash memory to the hex file")
        Me.Compare.UseVisualStyleBackColor = False
        '
        'DTR_RTS_Box
        '
        Me.DTR_RTS_Box.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DTR_RTS_Box.BackColor = System.Drawing.SystemColors.Control
        Me.DTR_RTS_Box.Cursor = System.Windows.Forms.Cursors.Default
        Me.DTR_RTS_Box.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTR_RTS_Box.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DTR_RTS_Box.Location = New System.Drawing.Point(39, 122)
        Me.DTR_RTS_Box.Name = "DTR_RTS_Box"
        Me.DTR_RTS_Box.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTR_RTS_Box.Size = New System.Drawing.Size(97, 48)
        Me.DTR_RTS_Box.TabIndex = 7
        Me.DTR_RTS_Box.Text = "Use DTR/RTS for Reset and Boot Loader Selection"
        Me.ToolTip1.SetToolTip(Me.DTR_RTS_Box, "use the DTR and RTS signal of the com port to reset the device and to generate the" & _
                " P0.14 signal that selects the boot loader entry")
        Me.DTR_RTS_Box.UseVisualStyleBackColor = False
        '
        'Com_Number
        '
        Me.Com_Number.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Com_Number.BackColor = System.Drawing.SystemColors.Window
        Me.Com_Number.Cursor = System.Windows.Forms.Cursors.Default
        Me.Com_Number.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_Number.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Com_Number.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Com_Number.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5"})
        Me.Com_Number.Location = New System.Drawing.Point(31, 55)
        Me.Com_Number.Name = "Com_Number"
        Me.Com_Number.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Com_Number.Size = New System.Drawing.Size(105, 22)
        Me.Com_Number.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Com_Number, "select the communication port to which the target device is connected")
        '
        'Comm_Speed
        '
        Me.Comm_Speed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Comm_Speed.BackColor = System.Drawing.SystemColors.Window
        Me.Comm_Speed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comm_Speed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comm_Speed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comm_Speed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comm_Speed.Items.AddRange(New Object() {"115200", "57600", "38400", "19200", "9600", "4800", "2400", "1200", "300", "110"})
        Me.Comm_Speed.Location = New System.Drawing.Point(31, 99)
        Me.Comm_Speed.Name = "Comm_Speed"
        Me.Comm_Speed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comm_Speed.Size = New System.Drawing.Size(105, 22)
        Me.Comm_Speed.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Comm_Speed, "select the speed of the communication with the target device")
        '
        'EndSector
        '
        Me.EndSector.AcceptsReturn = True
        Me.EndSector.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EndSector.BackColor = System.Drawing.SystemColors.Window
        Me.EndSector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EndSector.Enabled = False
        Me.EndSector.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EndSector.Location = New System.Drawing.Point(209, 106)
        Me.EndSector.MaxLength = 0
        Me.EndSector.Name = "EndSector"
        Me.EndSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndSector.Size = New System.Drawing.Size(33, 20)
        Me.EndSector.TabIndex = 7
        Me.EndSector.Text = "14"
        Me.EndSector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.EndSector, "enter the last flash sector for blank check or erase")
        '
        'StartSector
        '
        Me.StartSector.AcceptsReturn = True
        Me.StartSector.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StartSector.BackColor = System.Drawing.SystemColors.Window
        Me.StartSector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StartSector.Enabled = False
        Me.StartSector.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.StartSector.Location = New System.Drawing.Point(209, 82)
        Me.StartSector.MaxLength = 0
        Me.StartSector.Name = "StartSector"
        Me.StartSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartSector.Size = New System.Drawing.Size(33, 20)
        Me.StartSector.TabIndex = 6
        Me.StartSector.Text = "0"
        Me.StartSector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.StartSector, "enter the first flash sector for blank check or erase")
        '
        '_DeviceSectorOption_1
        '
        Me._DeviceSectorOption_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me._DeviceSectorOption_1.BackColor = System.Drawing.SystemColors.Control
        Me._DeviceSectorOption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeviceSectorOption_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeviceSectorOption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeviceSectorOption.SetIndex(Me._DeviceSectorOption_1, CType(1, Short))
        Me._DeviceSectorOption_1.Location = New System.Drawing.Point(140, 54)
        Me._DeviceSectorOption_1.Name = "_DeviceSectorOption_1"
        Me._DeviceSectorOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeviceSectorOption_1.Size = New System.Drawing.Size(102, 17)
        Me._DeviceSectorOption_1.TabIndex = 3
        Me._DeviceSectorOption_1.TabStop = True
        Me._DeviceSectorOption_1.Text = "Selected Sectors"
        Me.ToolTip1.SetToolTip(Me._DeviceSectorOption_1, "select if blank check or erase is applied to the selected flash sectors only")
        Me._DeviceSectorOption_1.UseVisualStyleBackColor = False
        '
        '_DeviceSectorOption_0
        '
        Me._DeviceSectorOption_0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me._DeviceSectorOption_0.BackColor = System.Drawing.SystemColors.Control
        Me._DeviceSectorOption_0.Checked = True
        Me._DeviceSectorOption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._DeviceSectorOption_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DeviceSectorOption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeviceSectorOption.SetIndex(Me._DeviceSectorOption_0, CType(0, Short))
        Me._DeviceSectorOption_0.Location = New System.Drawing.Point(140, 31)
        Me._DeviceSectorOption_0.Name = "_DeviceSectorOption_0"
        Me._DeviceSectorOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DeviceSectorOption_0.Size = New System.Drawing.Size(102, 17)
        Me._DeviceSectorOption_0.TabIndex = 2
        Me._DeviceSectorOption_0.TabStop = True
        Me._DeviceSectorOption_0.Text = "Entire Device"
        Me.ToolTip1.SetToolTip(Me._DeviceSectorOption_0, "select if blank check or erase is applied to the entire flash memory")
        Me._DeviceSectorOption_0.UseVisualStyleBackColor = False
        '
        'Erase_Renamed
        '
        Me.Erase_Renamed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Erase_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Erase_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Erase_Renamed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Erase_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Erase_Renamed.Location = New System.Drawing.Point(6, 87)
        Me.Erase_Renamed.Name = "Erase_Renamed"
        Me.Erase_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Erase_Renamed.Size = New System.Drawing.Size(128, 39)
        Me.Erase_Renamed.TabIndex = 1
        Me.Erase_Renamed.Text = "Erase "
        Me.ToolTip1.SetToolTip(Me.Erase_Renamed, "erase the device flash memory")
        Me.Erase_Renamed.UseVisualStyleBackColor = False
        '
        'Blank_Check
        '
        Me.Blank_Check.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Blank_Check.BackColor = System.Drawing.SystemColors.Control
        Me.Blank_Check.Cursor = System.Windows.Forms.Cursors.Default
        Me.Blank_Check.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blank_Check.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Blank_Check.Location = New System.Drawing.Point(6, 33)
        Me.Blank_Check.Name = "Blank_Check"
        Me.Blank_Check.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Blank_Check.Size = New System.Drawing.Size(128, 39)
        Me.Blank_Check.TabIndex = 0
        Me.Blank_Check.Text = "Blank Check"
        Me.ToolTip1.SetToolTip(Me.Blank_Check, "check if the device flash memory is empty")
        Me.Blank_Check.UseVisualStyleBackColor = False
        '
        'XTAL_Freq
        '
        Me.XTAL_Freq.AcceptsReturn = True
        Me.XTAL_Freq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.XTAL_Freq.BackColor = System.Drawing.SystemColors.Window
        Me.XTAL_Freq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XTAL_Freq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTAL_Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XTAL_Freq.Location = New System.Drawing.Point(104, 55)
        Me.XTAL_Freq.MaxLength = 0
        Me.XTAL_Freq.Name = "XTAL_Freq"
        Me.XTAL_Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XTAL_Freq.Size = New System.Drawing.Size(105, 20)
        Me.XTAL_Freq.TabIndex = 1
        Me.XTAL_Freq.Text = "14745"
        Me.ToolTip1.SetToolTip(Me.XTAL_Freq, "enter oscillator frequency of the target device")
        '
        'Device
        '
        Me.Device.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Device.BackColor = System.Drawing.SystemColors.Window
        Me.Device.Cursor = System.Windows.Forms.Cursors.Default
        Me.Device.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Device.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Device.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Device.Items.AddRange(New Object() {"LPC2104", "LPC2105", "LPC2106", "LPC2114", "LPC2119", "LPC2124", "LPC2129", "LPC2131", "LPC2132", "LPC2134", "LPC2136", "LPC2138", "LPC2194", "LPC2212", "LPC2214", "LPC2292", "LPC2294", "LPC2141", "LPC2142", "LPC2144", "LPC2146", "LPC2148", "LPC2103/2/1", "LPC2109", "LPC2362", "LPC2364", "LPC2366", "LPC2365", "LPC2367", "LPC2368", "LPC2377", "LPC2378", "LPC2387", "LPC2388", "LPC2458", "LPC2460", "LPC2468", "LPC2470", "LPC2478"})
        Me.Device.Location = New System.Drawing.Point(104, 31)
        Me.Device.Name = "Device"
        Me.Device.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Device.Size = New System.Drawing.Size(105, 22)
        Me.Device.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Device, "select the target device")
        '
        'Device_ID
        '
        Me.Device_ID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Device_ID.BackColor = System.Drawing.SystemColors.Control
        Me.Device_ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.Device_ID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Device_ID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Device_ID.Location = New System.Drawing.Point(220, 36)
        Me.Device_ID.Name = "Device_ID"
        Me.Device_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Device_ID.Size = New System.Drawing.Size(128, 39)
        Me.Device_ID.TabIndex = 2
        Me.Device_ID.Text = "Read Device ID"
        Me.ToolTip1.SetToolTip(Me.Device_ID, "read out the part ID and boot loader ID of the target device")
        Me.Device_ID.UseVisualStyleBackColor = False
        '
        'ResetTimer
        '
        Me.ResetTimer.Enabled = True
        Me.ResetTimer.Interval = 25
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.Exec_Mode)
        Me.Frame5.Controls.Add(Me.Label14)
        Me.Frame5.Controls.Add(Me.Reset_Button)
        Me.Frame5.Controls.Add(Me.Auto_Exec)
        Me.Frame5.Controls.Add(Me.Hex_File_Name)
        Me.Frame5.Controls.Add(Me.Upload_Button)
        Me.Frame5.Controls.Add(Me.Browse_Button)
        Me.Frame5.Controls.Add(Me.Compare)
        Me.Frame5.Controls.Add(Me.Label1)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(8, 42)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(320, 150)
        Me.Frame5.TabIndex = 33
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Flash Programming"
        '
        'Exec_Mode
        '
        Me.Exec_Mode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Exec_Mode.FormattingEnabled = True
        Me.Exec_Mode.Items.AddRange(New Object() {"A", "T"})
        Me.Exec_Mode.Location = New System.Drawing.Point(268, 71)
        Me.Exec_Mode.Name = "Exec_Mode"
        Me.Exec_Mode.Size = New System.Drawing.Size(35, 22)
        Me.Exec_Mode.TabIndex = 38
        Me.Exec_Mode.Visible = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(267, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 14)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Mode:"
        Me.Label14.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(121, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(133, 17)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Filename:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Sleep)
        Me.Frame3.Controls.Add(Me.MinNetwork)
        Me.Frame3.Controls.Add(Me.Port_Address)
        Me.Frame3.Controls.Add(Me.Port_Source)
        Me.Frame3.Controls.Add(Me.DstPort)
        Me.Frame3.Controls.Add(Me.Network)
        Me.Frame3.Controls.Add(Me.IP_Address)
        Me.Frame3.Controls.Add(Me.MAC_ADDRESS)
        Me.Frame3.Controls.Add(Me.InitNetworkTest)
        Me.Frame3.Controls.Add(Me.Logging)
        Me.Frame3.Controls.Add(Me.DTR_RTS_Box)
        Me.Frame3.Controls.Add(Me.Serial)
        Me.Frame3.Controls.Add(Me.Com_Number)
        Me.Frame3.Controls.Add(Me.TimeOutTime)
        Me.Frame3.Controls.Add(Me.Comm_Speed)
        Me.Frame3.Controls.Add(Me.IPLabel)
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Controls.Add(Me.SrcPort)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.DEBUG_MODE)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(589, 42)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(325, 247)
        Me.Frame3.TabIndex = 30
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Communications"
        '
        'Sleep
        '
        Me.Sleep.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Sleep.Location = New System.Drawing.Point(50, 189)
        Me.Sleep.Name = "Sleep"
        Me.Sleep.Size = New System.Drawing.Size(55, 20)
        Me.Sleep.TabIndex = 15
        Me.Sleep.Visible = False
        '
        'MinNetwork
        '
        Me.MinNetwork.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinNetwork.AutoSize = True
        Me.MinNetwork.Location = New System.Drawing.Point(34, 176)
        Me.MinNetwork.Name = "MinNetwork"
        Me.MinNetwork.Size = New System.Drawing.Size(71, 18)
        Me.MinNetwork.TabIndex = 51
        Me.MinNetwork.Text = "Min Timer"
        Me.MinNetwork.UseVisualStyleBackColor = True
        Me.MinNetwork.Visible = False
        '
        'Port_Address
        '
        Me.Port_Address.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Port_Address.Location = New System.Drawing.Point(255, 153)
        Me.Port_Address.Mask = "00000"
        Me.Port_Address.Name = "Port_Address"
        Me.Port_Address.Size = New System.Drawing.Size(50, 20)
        Me.Port_Address.TabIndex = 13
        Me.Port_Address.ValidatingType = GetType(Integer)
        '
        'Port_Source
        '
        Me.Port_Source.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Port_Source.Location = New System.Drawing.Point(179, 153)
        Me.Port_Source.Mask = "00000"
        Me.Port_Source.Name = "Port_Source"
        Me.Port_Source.Size = New System.Drawing.Size(50, 20)
        Me.Port_Source.TabIndex = 12
        '
        'DstPort
        '
        Me.DstPort.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DstPort.BackColor = System.Drawing.SystemColors.Control
        Me.DstPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.DstPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DstPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DstPort.Location = New System.Drawing.Point(239, 133)
        Me.DstPort.Name = "DstPort"
        Me.DstPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DstPort.Size = New System.Drawing.Size(66, 17)
        Me.DstPort.TabIndex = 50
        Me.DstPort.Text = "Dst Port:"
        Me.DstPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Network
        '
        Me.Network.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Network.AutoSize = True
        Me.Network.Location = New System.Drawing.Point(166, 15)
        Me.Network.Name = "Network"
        Me.Network.Size = New System.Drawing.Size(66, 18)
        Me.Network.TabIndex = 1
        Me.Network.Text = "Network"
        Me.Network.UseVisualStyleBackColor = True
        '
        'IP_Address
        '
        Me.IP_Address.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IP_Address.Location = New System.Drawing.Point(182, 101)
        Me.IP_Address.MaxLength = 15
        Me.IP_Address.Name = "IP_Address"
        Me.IP_Address.Size = New System.Drawing.Size(123, 20)
        Me.IP_Address.TabIndex = 11
        '
        'MAC_ADDRESS
        '
        Me.MAC_ADDRESS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MAC_ADDRESS.Location = New System.Drawing.Point(182, 57)
        Me.MAC_ADDRESS.MaxLength = 17
        Me.MAC_ADDRESS.Name = "MAC_ADDRESS"
        Me.MAC_ADDRESS.Size = New System.Drawing.Size(123, 20)
        Me.MAC_ADDRESS.TabIndex = 9
        '
        'InitNetworkTest
        '
        Me.InitNetworkTest.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InitNetworkTest.Location = New System.Drawing.Point(239, 183)
        Me.InitNetworkTest.Name = "InitNetworkTest"
        Me.InitNetworkTest.Size = New System.Drawing.Size(75, 23)
        Me.InitNetworkTest.TabIndex = 43
        Me.InitNetworkTest.Text = "Test"
        Me.InitNetworkTest.UseVisualStyleBackColor = True
        Me.InitNetworkTest.Visible = False
        '
        'Logging
        '
        Me.Logging.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Logging.BackColor = System.Drawing.SystemColors.Control
        Me.Logging.Cursor = System.Windows.Forms.Cursors.Default
        Me.Logging.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logging.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Logging.Location = New System.Drawing.Point(106, 211)
        Me.Logging.Name = "Logging"
        Me.Logging.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Logging.Size = New System.Drawing.Size(113, 25)
        Me.Logging.TabIndex = 22
        Me.Logging.Text = "View Comm Log"
        Me.Logging.UseVisualStyleBackColor = False
        Me.Logging.Visible = False
        '
        'Serial
        '
        Me.Serial.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Serial.AutoSize = True
        Me.Serial.Location = New System.Drawing.Point(15, 15)
        Me.Serial.Name = "Serial"
        Me.Serial.Size = New System.Drawing.Size(52, 18)
        Me.Serial.TabIndex = 0
        Me.Serial.Text = "Serial"
        Me.Serial.UseVisualStyleBackColor = True
        '
        'TimeOutTime
        '
        Me.TimeOutTime.AcceptsReturn = True
        Me.TimeOutTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TimeOutTime.BackColor = System.Drawing.SystemColors.Window
        Me.TimeOutTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TimeOutTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeOutTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeOutTime.Location = New System.Drawing.Point(189, 184)
        Me.TimeOutTime.MaxLength = 0
        Me.TimeOutTime.Name = "TimeOutTime"
        Me.TimeOutTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeOutTime.Size = New System.Drawing.Size(25, 20)
        Me.TimeOutTime.TabIndex = 14
        Me.TimeOutTime.Text = "5"
        Me.TimeOutTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IPLabel
        '
        Me.IPLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IPLabel.BackColor = System.Drawing.SystemColors.Control
        Me.IPLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.IPLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IPLabel.Location = New System.Drawing.Point(200, 84)
        Me.IPLabel.Name = "IPLabel"
        Me.IPLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IPLabel.Size = New System.Drawing.Size(105, 17)
        Me.IPLabel.TabIndex = 10
        Me.IPLabel.Text = "IP Address:"
        Me.IPLabel.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(200, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(105, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "MAC Address:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(31, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(105, 17)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Connected To Port:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(31, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(105, 17)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Use Baud Rate:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SrcPort
        '
        Me.SrcPort.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SrcPort.BackColor = System.Drawing.SystemColors.Control
        Me.SrcPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.SrcPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrcPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SrcPort.Location = New System.Drawing.Point(163, 133)
        Me.SrcPort.Name = "SrcPort"
        Me.SrcPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SrcPort.Size = New System.Drawing.Size(66, 17)
        Me.SrcPort.TabIndex = 44
        Me.SrcPort.Text = "Src Port:"
        Me.SrcPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(113, 187)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Time-Out:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DEBUG_MODE
        '
        Me.DEBUG_MODE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DEBUG_MODE.AutoSize = True
        Me.DEBUG_MODE.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEBUG_MODE.ForeColor = System.Drawing.Color.Red
        Me.DEBUG_MODE.Location = New System.Drawing.Point(47, 205)
        Me.DEBUG_MODE.Name = "DEBUG_MODE"
        Me.DEBUG_MODE.Size = New System.Drawing.Size(230, 33)
        Me.DEBUG_MODE.TabIndex = 44
        Me.DEBUG_MODE.Text = "DEBUG MODE!!"
        Me.DEBUG_MODE.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.EndSector)
        Me.Frame2.Controls.Add(Me.StartSector)
        Me.Frame2.Controls.Add(Me._DeviceSectorOption_1)
        Me.Frame2.Controls.Add(Me._DeviceSectorOption_0)
        Me.Frame2.Controls.Add(Me.Erase_Renamed)
        Me.Frame2.Controls.Add(Me.Blank_Check)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(334, 42)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(249, 150)
        Me.Frame2.TabIndex = 26
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Erase / Blank"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(137, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(65, 17)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "End Sector:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(137, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(65, 17)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Start Sector:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.XTAL_Freq)
        Me.Frame1.Controls.Add(Me.Device)
        Me.Frame1.Controls.Add(Me.PartID)
        Me.Frame1.Controls.Add(Me.Loader_ID)
        Me.Frame1.Controls.Add(Me.Device_ID)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 193)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(575, 96)
        Me.Frame1.TabIndex = 23
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Device"
        '
        'PartID
        '
        Me.PartID.AcceptsReturn = True
        Me.PartID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PartID.BackColor = System.Drawing.SystemColors.Window
        Me.PartID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PartID.Enabled = False
        Me.PartID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PartID.Location = New System.Drawing.Point(463, 28)
        Me.PartID.MaxLength = 0
        Me.PartID.Name = "PartID"
        Me.PartID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartID.Size = New System.Drawing.Size(105, 20)
        Me.PartID.TabIndex = 3
        '
        'Loader_ID
        '
        Me.Loader_ID.AcceptsReturn = True
        Me.Loader_ID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loader_ID.BackColor = System.Drawing.SystemColors.Window
        Me.Loader_ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Loader_ID.Enabled = False
        Me.Loader_ID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loader_ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Loader_ID.Location = New System.Drawing.Point(463, 52)
        Me.Loader_ID.MaxLength = 0
        Me.Loader_ID.Name = "Loader_ID"
        Me.Loader_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loader_ID.Size = New System.Drawing.Size(105, 20)
        Me.Loader_ID.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Device:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "XTAL Freq. [kHz]:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(406, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(57, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Part ID:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(382, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Boot Loader ID:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusBar1.Location = New System.Drawing.Point(0, 316)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(926, 22)
        Me.StatusBar1.TabIndex = 0
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(60, 17)
        Me.StatusBarLabel.Text = "Welcome..."
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'ProgressBar1b
        '
        Me.ProgressBar1b.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ProgressBar1b.Location = New System.Drawing.Point(81, 295)
        Me.ProgressBar1b.Name = "ProgressBar1b"
        Me.ProgressBar1b.Size = New System.Drawing.Size(833, 17)
        Me.ProgressBar1b.TabIndex = 18
        Me.ProgressBar1b.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(385, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(318, 33)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Ethernet Flash Utility"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(11, 295)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(64, 17)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Progress:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.BufferMenu, Me.HelpMenu})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(926, 24)
        Me.MainMenu1.TabIndex = 43
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitMenu})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(40, 20)
        Me.FileMenu.Text = "&File"
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(96, 22)
        Me.ExitMenu.Text = "E&xit"
        '
        'BufferMenu
        '
        Me.BufferMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlashBufferMenu, Me.RAMBufferMenu})
        Me.BufferMenu.Name = "BufferMenu"
        Me.BufferMenu.Size = New System.Drawing.Size(54, 20)
        Me.BufferMenu.Text = "&Buffer"
        '
        'FlashBufferMenu
        '
        Me.FlashBufferMenu.Name = "FlashBufferMenu"
        Me.FlashBufferMenu.Size = New System.Drawing.Size(210, 22)
        Me.FlashBufferMenu.Text = "&Flash Buffer Operations"
        '
        'RAMBufferMenu
        '
        Me.RAMBufferMenu.Name = "RAMBufferMenu"
        Me.RAMBufferMenu.Size = New System.Drawing.Size(210, 22)
        Me.RAMBufferMenu.Text = "&RAM Buffer Operations"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenu})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(45, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'AboutMenu
        '
        Me.AboutMenu.Name = "AboutMenu"
        Me.AboutMenu.Size = New System.Drawing.Size(109, 22)
        Me.AboutMenu.Text = "&About"
        '
        'Version_label
        '
        Me.Version_label.BackColor = System.Drawing.SystemColors.Control
        Me.Version_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Version_label.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version_label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Version_label.Location = New System.Drawing.Point(702, 0)
        Me.Version_label.Name = "Version_label"
        Me.Version_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Version_label.Size = New System.Drawing.Size(226, 33)
        Me.Version_label.TabIndex = 41
        Me.Version_label.Text = "Version"
        Me.Version_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DeWin
        '
        Me.DeWin.AcceptsReturn = True
        Me.DeWin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DeWin.BackColor = System.Drawing.SystemColors.Window
        Me.DeWin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DeWin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeWin.Location = New System.Drawing.Point(8, 185)
        Me.DeWin.MaxLength = 0
        Me.DeWin.Multiline = True
        Me.DeWin.Name = "DeWin"
        Me.DeWin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DeWin.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DeWin.Size = New System.Drawing.Size(906, 185)
        Me.DeWin.TabIndex = 20
        Me.DeWin.WordWrap = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(926, 338)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Version_label)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.DeWin)
        Me.Controls.Add(Me.ProgressBar1b)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(175, 188)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ethernet Flash Utility"
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.StatusBar1.ResumeLayout(False)
        Me.StatusBar1.PerformLayout()
        CType(Me.DeviceSectorOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
