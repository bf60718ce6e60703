''' <summary>
''' Tests the main window's own behaviour: settings that survive a restart, field validators, sector
''' limits that depend on the device, and refusal of bad network fields. Settings live in
''' SaveSetting storage under "LPC210x_ISP". A test either plants them directly or lets the window
''' store them, then closes the window with CloseMainWindow. StartProgram then starts a new window
''' and hands it to a callback that reads its fields. Values from a callback go into locals and are
''' asserted after Ui.Run returns. Private checks and handlers are called by name through Ui.Invoke.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartRestoresTheSavedSettingsWithSerialChosen()
        ' Filled inside the StartProgram callback and checked once Ui.Run returns.
        Dim Port, Speed, Device, EndSector As String
        Dim SerialChosen As Boolean
        Dim Flash As Integer
        Ui.Run(Sub()
                   ' The running window is closed before the settings are written, so the new
                   ' start reads these values.
                   CloseMainWindow()
                   SaveSetting("LPC210x_ISP", "Com_Settings", "Port", "COM3")
                   SaveSetting("LPC210x_ISP", "Com_Settings", "Speed", "9600")
                   SaveSetting("LPC210x_ISP", "Device_Settings", "Device_Name", "LPC2131")
                   ' End sector 20 is saved, but the saved device has fewer sectors, so the window
                   ' lowers it to 7. That device's flash size, start.MaxSize, is 0x8000.
                   SaveSetting("LPC210x_ISP", "Erase_Options", "EndSector", "20")
                   StartProgram(Sub(Window)
                                    Port = Window.SerialPort1.PortName
                                    Speed = CStr(Window.SerialPort1.BaudRate)
                                    Device = Window.Device.Text
                                    EndSector = Window.EndSector.Text
                                    ' Serial must be the chosen link, with the MAC field disabled
                                    ' along with it.
                                    SerialChosen = Window.Serial.Checked And Not Window.MAC_ADDRESS.Enabled
                                    Flash = start.MaxSize
                                End Sub)
               End Sub)
        Assert.Equal("COM3", Port)
        Assert.Equal("9600", Speed)
        Assert.Equal("LPC2131", Device)
        Assert.Equal(&H8000, Flash)
        Assert.Equal("7", EndSector)
        Assert.True(SerialChosen)
    End Sub

    <Fact>
    Public Sub NetworkFieldsFollowTheirRules()
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   ' A MAC needs six hex pairs separated by colons or dashes, in either case. Five
                   ' pairs or a non-hex digit fail.
                   For Each Entry In {("00:1A:2B:3C:4D:5E", True), ("00-1a-2b-3c-4d-5e", True), ("00:1A:2B:3C:4D", False), ("00:1A:2B:3C:4D:5G", False)}
                       Window.MAC_ADDRESS.Text = Entry.Item1
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckMAC"))
                   Next
                   ' An IP needs exactly four dotted numbers, each from 0 to 255.
                   For Each Entry In {("127.0.0.1", True), ("255.255.255.255", True), ("256.0.0.1", False), ("10.0.1", False), ("1.2.3.x", False), ("1.2.3.4.5", False)}
                       Window.IP_Address.Text = Entry.Item1
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckIP"))
                   Next
                   ' Ports run from 1 to 65535. 0, 65536 and an empty box fail, for both the
                   ' destination and the source port.
                   For Each Entry In {("1", True), ("65535", True), ("0", False), ("65536", False), ("", False)}
                       Window.Port_Address.Text = Entry.Item1
                       Window.Port_Source.Text = Entry.Item1
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckPortDest"))
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckPortSource"))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub DeviceChoiceSetsItsSectorLimits()
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   ' An end sector past the new device's last sector is lowered to that last
                   ' sector, so 8 becomes 6.
                   Window.EndSector.Text = "8"
                   Window.Device.Text = "LPC2109"
                   Assert.Equal("6", Window.EndSector.Text)
                   Window.Device.Text = "LPC2378"
                   ' Sector 27 of this device spans 0x7D000 to 0x7DFFF, which is 4 KB.
                   Assert.Equal(&H7D000, Ui.Invoke(Window, "StartOfSector", CByte(27)))
                   Assert.Equal(&H7DFFF, Ui.Invoke(Window, "EndOfSector", CByte(27)))
                   Window.Device.Text = "LPC2148"
               End Sub)
    End Sub

    <Fact>
    Public Sub NetworkLinkRefusesABadField()
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   Window.Network.Checked = True
                   Window.MAC_ADDRESS.Text = "00:1A:2B:3C:4D:5E"
                   ' 300 is above 255, so the click stops at the IP check with an error box and
                   ' the ID read fails.
                   Window.IP_Address.Text = "300.0.0.1"
                   Window.Port_Address.Text = "4000"
                   Window.Port_Source.Text = "4001"
                   Window.Device_ID.PerformClick()
                   Assert.Contains("Please enter a valid IP address! | Ethernet Flash Utility - ERROR MESSAGE", Ui.Messages)
                   Assert.Equal("Reading of PART ID Failed", Window.StatusBarLabel.Text)
                   Window.Serial.Checked = True
               End Sub)
    End Sub

End Class

''' <summary>
''' Tests of the menu items, the browse dialog, settings restored after a restart, the DTR/RTS
''' options and the command line.
''' </summary>
Public Class MenuAndEventTests

    <Fact>
    Public Sub AboutShowsTheSplashUntilItIsClicked()
        Dim Title As String = Nothing
        Dim Ticks As Integer = 0
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   ' AboutMenu shows the splash modally, so the click returns only after the
                   ' splash closes. A Windows Forms timer still ticks inside that modal loop,
                   ' which lets the handler act on the splash from the UI thread.
                   Dim Clicker As New System.Windows.Forms.Timer With {.Interval = 500}
                   AddHandler Clicker.Tick, Sub()
                                                Ticks += 1
                                                Dim Splash As OBSARIASplash = Application.OpenForms.OfType(Of OBSARIASplash)().First()
                                                Title = Splash.ApplicationTitle.Text
                                                ' A splash that the click left open is closed on the next tick.
                                                If Ticks = 1 Then Ui.Invoke(Splash, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)) Else Splash.Close()
                                            End Sub
                   Clicker.Start()
                   Window.AboutMenu.PerformClick()
                   Clicker.Stop()
                   Assert.Empty(Application.OpenForms.OfType(Of OBSARIASplash)())
               End Sub)
        ' Title and Ticks are set by the tick handler. A single tick proves the click alone closed
        ' the splash.
        Assert.False(String.IsNullOrEmpty(Title))
        Assert.Equal(1, Ticks)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndItsLink()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   ' Reading the ID opens the serial port; Exit must hide the window and close the
                   ' port.
                   Window.Device_ID.PerformClick()
                   Assert.True(Window.SerialPort1.IsOpen)
                   Window.ExitMenu.PerformClick()
                   Assert.False(Window.Visible)
                   Assert.False(Window.SerialPort1.IsOpen)
               End Sub)
    End Sub

    <Fact>
    Public Sub BrowseFillsTheFileName()
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   Dim Chosen As String = IO.Path.Combine(IO.Path.GetTempPath(), "chosen.hex")
                   IO.File.WriteAllText(Chosen, ":00000001FF")
                   ' The dialog returns the preset FileName, and Browse copies it into
                   ' Hex_File_Name.
                   Window.CommonDialog1Open.FileName = Chosen
                   Window.Browse_Button.PerformClick()
                   Assert.Equal(Chosen, Window.Hex_File_Name.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedValuesComeBackAfterANewStart()
        Dim Values As New List(Of String)
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   Window.Serial.Checked = True
                   Window.Com_Number.Text = "COM2"
                   Window.Comm_Speed.Text = "38400"
                   Window.TimeOutTime.Text = "7"
                   ' The Validating handlers are run by name so that the time-out and start sector
                   ' are accepted, as if the user had left those boxes.
                   Ui.Invoke(Window, "TimeOutTime_Validating", Window.TimeOutTime, New ComponentModel.CancelEventArgs())
                   Window.XTAL_Freq.Text = "12000"
                   Window.DTR_RTS_Box.CheckState = CheckState.Unchecked
                   Window.MAC_ADDRESS.Text = "02:00:00:00:00:01"
                   Window.IP_Address.Text = "127.0.0.2"
                   Window.Port_Address.Text = "5000"
                   Window.Port_Source.Text = "5001"
                   Window.Exec_Mode.Text = "T"
                   Window.Device.Text = "LPC2138"
                   Window._DeviceSectorOption_1.Checked = True
                   Window.StartSector.Text = "3"
                   Ui.Invoke(Window, "StartSector_Validating", Window.StartSector, New ComponentModel.CancelEventArgs())
                   Window.Hex_File_Name.Text = "saved.hex"
                   Window.Auto_Exec.CheckState = CheckState.Checked
                   ' Closing the window stores its fields. The new window's fields are read in a
                   ' fixed order to match the expected list.
                   CloseMainWindow()
                   StartProgram(Sub(Started)
                                    Values.AddRange({Started.Com_Number.Text, Started.Comm_Speed.Text, Started.TimeOutTime.Text, Started.XTAL_Freq.Text,
                                                     CStr(Started.DTR_RTS_Box.CheckState), Started.MAC_ADDRESS.Text, Started.IP_Address.Text, Started.Port_Address.Text,
                                                     Started.Port_Source.Text, Started.Exec_Mode.Text, Started.Device.Text, CStr(Started._DeviceSectorOption_1.Checked),
                                                     Started.StartSector.Text, Started.Hex_File_Name.Text, CStr(Started.Auto_Exec.CheckState)})
                                End Sub)
               End Sub)
        ' CStr of a CheckState gives its number, so Unchecked reads as "0" and Checked as "1".
        Assert.Equal({"COM2", "38400", "7", "12000", "0", "02:00:00:00:00:01", "127.0.0.2", "5000", "5001", "T", "LPC2138", "True", "3", "saved.hex", "1"}, Values)
    End Sub

    <Fact>
    Public Sub DtrRtsOffersResetAndExecutionOnSerialOnly()
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   Window.Serial.Checked = True
                   Window.DTR_RTS_Box.CheckState = CheckState.Unchecked
                   ' On serial, both Auto_Exec and Reset follow DTR/RTS. On the network link
                   ' Auto_Exec stays enabled without DTR/RTS, and Reset is disabled again once
                   ' serial returns with DTR/RTS off.
                   Assert.False(Window.Auto_Exec.Enabled Or Window.Reset_Button.Enabled)
                   Window.DTR_RTS_Box.CheckState = CheckState.Checked
                   Assert.True(Window.Auto_Exec.Enabled And Window.Reset_Button.Enabled)
                   Window.Network.Checked = True
                   Window.DTR_RTS_Box.CheckState = CheckState.Unchecked
                   Assert.True(Window.Auto_Exec.Enabled)
                   Window.Serial.Checked = True
                   Assert.False(Window.Reset_Button.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CommandLineSetsTheFieldsAndUploadsInAutoMode()
        Dim Values As New List(Of String)
        Ui.Run(Sub()
                   Dim File As String = HexFile(Code())
                   CloseMainWindow()
                   ' COM1 reaches Board through BoardLink's serial pair, and DTR/RTS is saved as
                   ' on.
                   SaveSetting("LPC210x_ISP", "Com_Settings", "Port", "COM1")
                   SaveSetting("LPC210x_ISP", "Com_Settings", "DTR_RTS", "1")
                   ' The arguments set the speed, crystal frequency, device, file and "auto". In
                   ' auto mode the new window uploads the file at start, which the status bar
                   ' shows.
                   StartProgram(Sub(Started) Values.AddRange({Started.Comm_Speed.Text, Started.XTAL_Freq.Text, Started.Device.Text, Started.Hex_File_Name.Text,
                                                                CStr(start.AutoMode), Started.StatusBarLabel.Text}),
                                "19200", "12000", "21", File, "auto")
                   ' Clears the command line options and AutoMode so that later starts are not in
                   ' auto mode.
                   start.CmdOptions.Initialize()
                   start.AutoMode = False
                   ' The file name goes in last, as Values(6), so the assert outside Ui.Run can
                   ' compare against it.
                   Values.Add(File)
               End Sub)
        Assert.Equal({"19200", "12000", "LPC2148", Values(6), "True", "File Upload Successfully Completed"}, Values.Take(6))
    End Sub

End Class
