Public Class MainWindowTests

    <Fact>
    Public Sub StartRestoresTheSavedSettingsWithSerialChosen()
        Dim Port, Speed, Device, EndSector As String
        Dim SerialChosen As Boolean
        Dim Flash As Integer
        Ui.Run(Sub()
                   CloseMainWindow()
                   SaveSetting("LPC210x_ISP", "Com_Settings", "Port", "COM3")
                   SaveSetting("LPC210x_ISP", "Com_Settings", "Speed", "9600")
                   SaveSetting("LPC210x_ISP", "Device_Settings", "Device_Name", "LPC2131")
                   SaveSetting("LPC210x_ISP", "Erase_Options", "EndSector", "20")
                   StartProgram(Sub(Window)
                                    Port = Window.SerialPort1.PortName
                                    Speed = CStr(Window.SerialPort1.BaudRate)
                                    Device = Window.Device.Text
                                    EndSector = Window.EndSector.Text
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
                   For Each Entry In {("00:1A:2B:3C:4D:5E", True), ("00-1a-2b-3c-4d-5e", True), ("00:1A:2B:3C:4D", False), ("00:1A:2B:3C:4D:5G", False)}
                       Window.MAC_ADDRESS.Text = Entry.Item1
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckMAC"))
                   Next
                   For Each Entry In {("127.0.0.1", True), ("255.255.255.255", True), ("256.0.0.1", False), ("10.0.1", False), ("1.2.3.x", False), ("1.2.3.4.5", False)}
                       Window.IP_Address.Text = Entry.Item1
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckIP"))
                   Next
                   For Each Entry In {("1", True), ("65535", True), ("0", False), ("65536", False), ("", False)}
                       Window.Port_Address.Text = Entry.Item1
                       Window.Port_Source.Text = Entry.Item1
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckPortDest"))
                       Assert.Equal(Entry.Item2, Ui.Invoke(Window, "CheckPortSource"))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub NetworkLinkRefusesABadField()
        Ui.Run(Sub()
                   Dim Window As Form1 = MainWindow()
                   Window.Network.Checked = True
                   Window.MAC_ADDRESS.Text = "00:1A:2B:3C:4D:5E"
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
