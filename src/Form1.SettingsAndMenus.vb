Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations" 'Module global and constant declarations
#End Region

    ''' <summary>
    ''' Puts the form in serial mode. The network connection is closed before the network controls
    ''' are disabled.
    ''' </summary>
    Private Sub Serial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Serial.CheckedChanged

        NetworkClose()

        'Disable network stuff
        MAC_ADDRESS.Enabled = False
        IP_Address.Enabled = False
        Port_Address.Enabled = False
        Port_Source.Enabled = False
        Exec_Mode.Enabled = False

        ' Auto execution is only offered when DTR/RTS line control is checked.
        If DTR_RTS_Box.CheckState = CheckState.Checked Then
            Auto_Exec.Enabled = True
            Reset_Button.Enabled = True
        Else
            Auto_Exec.Enabled = False
            Reset_Button.Enabled = False
        End If


        'Enable serial stuff
        Com_Number.Enabled = True
        Comm_Speed.Enabled = True
        DTR_RTS_Box.Enabled = True
        XTAL_Freq.Enabled = True
        BufferMenu.Enabled = True
        InitNetworkTest.Enabled = False

    End Sub

    ''' <summary>
    ''' Puts the form in network mode. The serial port is closed first so it is not left open while
    ''' its settings are locked.
    ''' </summary>
    Private Sub Network_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Network.CheckedChanged

        If SerialPort1.IsOpen Then SerialPort1.Close()

        'Enable network stuff
        MAC_ADDRESS.Enabled = True
        IP_Address.Enabled = True
        Port_Address.Enabled = True
        Port_Source.Enabled = True
        Exec_Mode.Enabled = True
        Auto_Exec.Enabled = True


        Network_Init_Flag = False

        'Disable serial stuff
        Com_Number.Enabled = False
        Comm_Speed.Enabled = False
        DTR_RTS_Box.Enabled = False
        XTAL_Freq.Enabled = False
        Reset_Button.Enabled = False
        BufferMenu.Enabled = False
        InitNetworkTest.Enabled = True

    End Sub

    ''' <summary>
    ''' Sends one test line and reads the reply with the whole form disabled, so no other control
    ''' can be used until the exchange ends.
    ''' </summary>
    Private Sub InitNetworkTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitNetworkTest.Click
        Dim strtoprint As String

        strtoprint = "This is just a test string" & vbCrLf

        ' Turn off all actions on the Main form controls
        Me.Enabled = False

        'If the network has not been initialised do that now..

        If Network_Init() = True Then

            If NetworkOut(strtoprint) = False Then MsgBox("FAIL")

            ReadCrLf()

        End If

        Me.Enabled = True

    End Sub


#Region "MAC Address Code"




    ''' <summary>
    ''' This fires on every keystroke. The value is saved only once CheckMAC accepts it, so a
    ''' half-typed address never replaces the stored one.
    ''' </summary>
    Private Sub MAC_ADDRESS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAC_ADDRESS.TextChanged

        If CheckMAC() = True Then SaveSetting("LPC210x_ISP", "Com_Settings", "MAC_ADDRESS", MAC_ADDRESS.Text)

    End Sub

    ''' <summary>
    ''' True for six two-digit hex numbers split by ":" or "-", e.g. 00:1A:2B:3C:4D:5E.
    ''' </summary>
    Private Function CheckMAC() As Boolean
        CheckMAC = System.Text.RegularExpressions.Regex.IsMatch(MAC_ADDRESS.Text, "^[0-9A-Fa-f]{2}([:-][0-9A-Fa-f]{2}){5}$")
    End Function


#End Region

#Region "IP Address Code"

    ''' <summary>
    ''' Saved in the same LPC210x_ISP/Com_Settings section, and only when CheckIP accepts the text.
    ''' </summary>
    Private Sub IP_Address_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IP_Address.TextChanged

        If CheckIP() = True Then SaveSetting("LPC210x_ISP", "Com_Settings", "IP_ADDRESS", IP_Address.Text)

    End Sub

    ''' <summary>
    ''' True for four dotted decimal numbers from 0 to 255, e.g. 127.0.0.1.
    ''' </summary>
    Private Function CheckIP() As Boolean
        Dim Part As String
        CheckIP = (UBound(Split(IP_Address.Text, ".")) = 3)
        For Each Part In Split(IP_Address.Text, ".")
            If Not (Part Like "#" Or Part Like "##" Or Part Like "###") OrElse CInt(Part) > 255 Then CheckIP = False
        Next Part
    End Function


#End Region

#Region "Port Address and Source Port Code Start"

    ''' <summary>
    ''' Both port fields follow the same rule: only text that passes its check is stored.
    ''' </summary>
    Private Sub Port_Address_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Address.TextChanged

        If CheckPortDest() = True Then
            SaveSetting("LPC210x_ISP", "Com_Settings", "Port_Dest", Port_Address.Text)

        End If

    End Sub

    Private Sub Port_Source_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Source.TextChanged

        If CheckPortSource() = True Then SaveSetting("LPC210x_ISP", "Com_Settings", "Port_Source", Port_Source.Text)

    End Sub

    ''' <summary>
    ''' A port is a number from 1 to 65535. Val reads the digits the mask lets in and stops at a
    ''' prompt character, which Mono leaves in the text while it changes.
    ''' </summary>
    Private Function CheckPortDest() As Boolean
        CheckPortDest = Val(Port_Address.Text) >= 1 And Val(Port_Address.Text) <= 65535
    End Function

    Private Function CheckPortSource() As Boolean
        CheckPortSource = Val(Port_Source.Text) >= 1 And Val(Port_Source.Text) <= 65535
    End Function


#End Region

    Private Sub Logging_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Logging.CheckedChanged

        If Logging.Checked = True Then

            ' 8580 twips is converted using the screen DPI. At 96 DPI (15 twips per pixel) this
            ' gives 572 pixels.
            Me.Height = VB6.TwipsToPixelsY(8580)
        Else
            ' The collapsed height is already in pixels, not twips.
            Me.Height = 355
        End If

    End Sub

    ''' <summary>
    ''' Restores every saved setting under the key and name it is saved with, and lays each part
    ''' given on the command line over it. The port goes before the speed, because a new
    ''' SerialPort drops the speed, and the sectors before the device, whose limits cap them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SelectItem(Com_Number, GetSetting("LPC210x_ISP", "Com_Settings", "Port", VB6.GetItemString(Com_Number, 0)))
        SelectItem(Comm_Speed, GetSetting("LPC210x_ISP", "Com_Settings", "Speed", VB6.GetItemString(Comm_Speed, 0)))
        If CmdOptions.ArgDefined(0) Then SelectItem(Comm_Speed, CmdOptions.ArgText(0))
        TimeOutTime.Text = GetSetting("LPC210x_ISP", "Com_Settings", "TimeOut", TimeOutTime.Text)
        XTAL_Freq.Text = GetSetting("LPC210x_ISP", "Com_Settings", "XTAL_Freq", XTAL_Freq.Text)
        If CmdOptions.ArgDefined(4) Then XTAL_Freq.Text = CmdOptions.ArgText(4)
        DTR_RTS_Box.CheckState = CInt(GetSetting("LPC210x_ISP", "Com_Settings", "DTR_RTS", CStr(DTR_RTS_Box.CheckState)))
        MAC_ADDRESS.Text = GetSetting("LPC210x_ISP", "Com_Settings", "MAC_ADDRESS", MAC_ADDRESS.Text)
        IP_Address.Text = GetSetting("LPC210x_ISP", "Com_Settings", "IP_ADDRESS", IP_Address.Text)
        Port_Address.Text = GetSetting("LPC210x_ISP", "Com_Settings", "Port_Dest", Port_Address.Text)
        Port_Source.Text = GetSetting("LPC210x_ISP", "Com_Settings", "Port_Source", Port_Source.Text)
        SelectItem(Exec_Mode, GetSetting("LPC2100x_ISP", "Com_Settings", "Exec_Mode", VB6.GetItemString(Exec_Mode, 0)))
        StartSector.Text = GetSetting("LPC210x_ISP", "Erase_Options", "StartSector", StartSector.Text)
        EndSector.Text = GetSetting("LPC210x_ISP", "Erase_Options", "EndSector", EndSector.Text)
        DeviceSectorOption(CShort(GetSetting("LPC210x_ISP", "Erase_Options", "SectorsOnly", "0"))).Checked = True
        SelectItem(Device, GetSetting("LPC210x_ISP", "Device_Settings", "Device_Name", VB6.GetItemString(Device, 0)))
        If CmdOptions.ArgDefined(8) Then Device.SelectedIndex = CInt(CmdOptions.ArgText(8))
        Hex_File_Name.Text = GetSetting("LPC210x_ISP", "Flash_Options", "Hex_File_Name", Hex_File_Name.Text)
        If CmdOptions.ArgDefined(9) Then Hex_File_Name.Text = CmdOptions.ArgText(9)
        Auto_Exec.CheckState = CInt(GetSetting("LPC210x_ISP", "Flash_Options", "Auto_Exec", CStr(Auto_Exec.CheckState)))
        Serial.Checked = True
    End Sub

    ' Chooses the list item with this text; text that is in no item leaves the choice as it is.
    Private Sub SelectItem(ByVal List As ComboBox, ByVal Text As String)
        If List.Items.IndexOf(Text) >= 0 Then List.SelectedIndex = List.Items.IndexOf(Text)
    End Sub

    ' In AutoMode the upload starts as soon as the window is up.
    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        If AutoMode Then Upload_Button_Click(Upload_Button, New System.EventArgs())
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CommClose()
    End Sub

    Private Sub Hex_File_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hex_File_Name.TextChanged
        SaveSetting("LPC210x_ISP", "Flash_Options", "Hex_File_Name", Hex_File_Name.Text)
    End Sub

    Private Sub Auto_Exec_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Auto_Exec.CheckStateChanged
        SaveSetting("LPC210x_ISP", "Flash_Options", "Auto_Exec", CStr(Auto_Exec.CheckState))
    End Sub

    ''' <summary>
    ''' In serial mode, as in Serial_CheckedChanged, auto execution and reset are offered only when
    ''' DTR/RTS line control is checked.
    ''' </summary>
    Private Sub DTR_RTS_Box_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTR_RTS_Box.CheckStateChanged
        SaveSetting("LPC210x_ISP", "Com_Settings", "DTR_RTS", CStr(DTR_RTS_Box.CheckState))
        If Serial.Checked Then
            Auto_Exec.Enabled = (DTR_RTS_Box.CheckState = CheckState.Checked)
            Reset_Button.Enabled = Auto_Exec.Enabled
        End If
    End Sub

    Private Sub Browse_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse_Button.Click
        CommonDialog1Open.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Open.FilterIndex = 1
        If CommonDialog1Open.ShowDialog() = DialogResult.OK Then Hex_File_Name.Text = CommonDialog1Open.FileName
    End Sub

    ' The buffer windows disable the main window until their FormClosed enables it again.
    Private Sub FlashBufferMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashBufferMenu.Click
        Me.Enabled = False
        Flash_Buffer.Show()
    End Sub

    Private Sub RAMBufferMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMBufferMenu.Click
        Me.Enabled = False
        RAM_Buffer.Show()
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        OBSARIASplash.ShowDialog()
    End Sub

    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        Me.Close()
    End Sub

    ' What the shared routines report goes to the status strip's own Text; its label is what shows.
    Private Sub StatusBar1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBar1.TextChanged
        StatusBarLabel.Text = StatusBar1.Text
    End Sub

End Class
