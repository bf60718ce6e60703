''' <summary>
''' Each test drives the main window by clicking its buttons inside Ui.Run, with Board from
''' BoardLink at the other end over the COM1 serial pair or UDP port 47000. It then checks the
''' status bar text, the boxes collected in Ui.Messages as "text | title", and the contents of
''' Board's flash. OnSerial and OnNetwork fill in the link fields before any click. Board's memory,
''' run list and noise setting are module state that every test shares. So a test that checks memory
''' first erases it or writes what it later reads, and the network tests switch back to the serial
''' link before they end.
''' </summary>
Public Class BoardTests

    <Fact>
    Public Sub ReadDeviceIdShowsThePartAndChoosesIt()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Device_ID.PerformClick()
                   ' A good read fills PartID and Loader_ID and picks the device from the ID. The
                   ' Device box is then disabled, so the choice stays as read.
                   Assert.Equal("Read Part ID Successfully", Window.StatusBarLabel.Text)
                   Assert.Equal("67305253", Window.PartID.Text)
                   Assert.Equal("2.12", Window.Loader_ID.Text)
                   Assert.Equal("LPC2148", Window.Device.Text)
                   Assert.False(Window.Device.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub EraseClearsTheEntireDeviceOrTheSelectedSectors()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Device.Text = "LPC2148"
                   ' Marker bytes on both sides of the sector range: 0x2000 falls inside sectors 2
                   ' to 3 and 0x4000 outside them, so the sector erase must clear only the first.
                   Board.Flash(&H2000) = 1
                   Board.Flash(&H4000) = 1
                   Window._DeviceSectorOption_1.Checked = True
                   Window.StartSector.Text = "2"
                   Window.EndSector.Text = "3"
                   Window.Erase_Renamed.PerformClick()
                   Assert.Equal("Erased LPC23xx / LPC24xx Flash Successfully", Window.StatusBarLabel.Text)
                   Assert.Equal(&HFF, Board.Flash(&H2000))
                   Assert.Equal(1, Board.Flash(&H4000))
                   ' Option 0 erases the whole device, which must leave every byte of Board.Flash
                   ' at 0xFF.
                   Window._DeviceSectorOption_0.Checked = True
                   Window.Erase_Renamed.PerformClick()
                   Assert.True(Board.Flash.All(Function(B) B = &HFF))
               End Sub)
    End Sub

    <Fact>
    Public Sub BlankCheckTellsABlankDeviceFromOneWithCode()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Device.Text = "LPC2148"
                   ' Erasing everything first makes the first blank check independent of what
                   ' earlier tests left in the shared flash.
                   Window._DeviceSectorOption_0.Checked = True
                   Window.Erase_Renamed.PerformClick()
                   Window.Blank_Check.PerformClick()
                   Assert.Equal("Device is Blank", Window.StatusBarLabel.Text)
                   Window.Hex_File_Name.Text = HexFile(Code())
                   Window.Upload_Button.PerformClick()
                   Window.Blank_Check.PerformClick()
                   Assert.Equal("Device is not Blank", Window.StatusBarLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UploadWritesTheFileAndItsVectorChecksum()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Hex_File_Name.Text = HexFile(Code())
                   Window.Upload_Button.PerformClick()
                   Assert.Equal("File Upload Successfully Completed", Window.StatusBarLabel.Text)
                   ' The status text alone does not prove the bytes arrived, so Board.Flash is
                   ' checked byte by byte.
                   AssertUploaded()
                   ' Rewrites the same file without its end-of-file record; the upload must then
                   ' fail and show the HEX file error box.
                   IO.File.WriteAllLines(Window.Hex_File_Name.Text, IO.File.ReadAllLines(Window.Hex_File_Name.Text).Where(Function(Line) Line <> ":00000001FF"))
                   Window.Upload_Button.PerformClick()
                   Assert.Equal("File Upload Failed", Window.StatusBarLabel.Text)
                   Assert.Contains("Invalid or unsupported HEX file! | Ethernet Flash Utility - ERROR MESSAGE", Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>
    ''' Checks the 64 bytes of Code() in Board.Flash, skipping bytes 20 to 23. The utility replaces
    ''' those bytes with a word that makes the first eight little-endian 32-bit words sum to zero.
    ''' For Code() the other seven words add up to 0x716A635C, so the written word is 0x8E959CA4,
    ''' stored as A4 9C 95 8E.
    ''' </summary>
    Private Sub AssertUploaded()
        For i As Integer = 0 To 63
            If i < 20 Or i > 23 Then Assert.Equal(CByte(i), Board.Flash(i))
        Next
        Dim Sum As UInteger = 0
        For Word As Integer = 0 To 7
            ' The addition is done in ULong and masked back to 32 bits, so it wraps the way the
            ' checksum does instead of raising an overflow in UInteger.
            Sum = CUInt((CULng(Sum) + BitConverter.ToUInt32(Board.Flash, Word * 4)) And UInteger.MaxValue)
        Next
        Assert.Equal(0UI, Sum)
    End Sub

    <Fact>
    Public Sub CompareFlashPassesUntilTheFileChanges()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Hex_File_Name.Text = HexFile(Code())
                   Window.Upload_Button.PerformClick()
                   Window.Compare.PerformClick()
                   Assert.Equal("File Compare Successfully Completed", Window.StatusBarLabel.Text)
                   Assert.Contains("File compare passed! | Ethernet Flash Utility - Compare Result", Ui.Messages)
                   Dim Changed() As Byte = Code()
                   Changed(40) = 99
                   ' HexFile always writes test.hex in the working folder. So this overwrites the
                   ' file already named in Hex_File_Name, and Compare reads the changed byte 40
                   ' without the box being touched.
                   HexFile(Changed)
                   Window.Compare.PerformClick()
                   Assert.Contains("File compare failed! | Ethernet Flash Utility - Compare Result", Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetAndExecuteNeedDtrRts()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   ' Reset works here because OnSerial checked DTR/RTS.
                   Window.Reset_Button.PerformClick()
                   Assert.Equal("Running from Device Memory", Window.StatusBarLabel.Text)
                   Window.Hex_File_Name.Text = HexFile(Code())
                   ' With Auto_Exec checked the upload ends by starting the code, which the status
                   ' bar reports.
                   Window.Auto_Exec.CheckState = CheckState.Checked
                   Window.Upload_Button.PerformClick()
                   Assert.Equal("Executing Uploaded Code", Window.StatusBarLabel.Text)
                   Window.Auto_Exec.CheckState = CheckState.Unchecked
                   ' Once DTR/RTS is off the Reset button is disabled. ResetAndGo, called
                   ' directly, shows the reset message box and returns False.
                   Window.DTR_RTS_Box.CheckState = CheckState.Unchecked
                   Assert.False(Window.Reset_Button.Enabled)
                   Assert.False(Window.ResetAndGo(Window.StatusBar1))
                   Assert.Contains("Feature is only available when DTR/RTS is used for reset and boot loader selection! | Ethernet Flash Utility - Reset Message", Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub NetworkTestReadIdAndUpload()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnNetwork()
                   ' Logging and InitNetworkTest are made visible before use; with logging on, the
                   ' network test writes its output into DeWin.
                   Window.Logging.Visible = True
                   Window.Logging.CheckState = CheckState.Checked
                   Window.InitNetworkTest.Visible = True
                   Window.InitNetworkTest.PerformClick()
                   Assert.Equal("This is just a test string" & vbCrLf & "1" & vbCrLf, Window.DeWin.Text)
                   Window.Logging.CheckState = CheckState.Unchecked
                   Window.Device_ID.PerformClick()
                   Assert.Equal("67305253", Window.PartID.Text)
                   Assert.Equal("LPC2148", Window.Device.Text)
                   Window.Hex_File_Name.Text = HexFile(Code())
                   Window.Exec_Mode.Text = "T"
                   Window.Auto_Exec.CheckState = CheckState.Checked
                   ' Runs is cleared so the check below sees only this upload's run request:
                   ' address 0, with mode T taken from Exec_Mode.
                   Board.Runs.Clear()
                   Window.Upload_Button.PerformClick()
                   Assert.Equal("Executing Uploaded Code", Window.StatusBarLabel.Text)
                   AssertUploaded()
                   Assert.Contains("0 T", Board.Runs)
                   Window.Auto_Exec.CheckState = CheckState.Unchecked
                   Window.Serial.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub NoAnswerClosesTheLink()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnNetwork()
                   ' Nothing listens on 47009 (Board serves UDP on 47000), so the ID read gets no
                   ' answer.
                   Window.Port_Address.Text = "47009"
                   Window.Device_ID.PerformClick()
                   Assert.Equal("Reading of PART ID Failed", Window.StatusBarLabel.Text)
                   Assert.Contains("Cannot communicate with test board! | Ethernet Flash Utility - Hardware Problem", Ui.Messages)
                   ' The form's private UDP field, read by reflection, is Nothing after the
                   ' failure, which shows the link was closed.
                   Assert.Null(GetType(Form1).GetField("UDP", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Window))
                   Window.Serial.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub ARejectedBlockSumIsSentAgain()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Hex_File_Name.Text = HexFile(Code())
                   ' Integer.MaxValue keeps any earlier garble setting away from the ID read.
                   ' GarbleNextDataLine then aims at the first data line after the current count,
                   ' which falls inside the upload.
                   Board.NoisyLine = Integer.MaxValue
                   Window.Device_ID.PerformClick()
                   ' The upload still completes with correct flash, so the block the board
                   ' rejected must have been sent again.
                   GarbleNextDataLine()
                   Window.Upload_Button.PerformClick()
                   Assert.Equal("File Upload Successfully Completed", Window.StatusBarLabel.Text)
                   AssertUploaded()
               End Sub)
    End Sub

End Class
