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
    Private Sub Serial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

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
        Reset_Button.Enabled = True
        BufferMenu.Enabled = True
        InitNetworkTest.Enabled = False

    End Sub

    ''' <summary>
    ''' Puts the form in network mode. The serial port is closed first so it is not left open while
    ''' its settings are locked.
    ''' </summary>
    Private Sub Network_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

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
    Private Sub InitNetworkTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    Private Sub MAC_ADDRESS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckMAC() = True Then SaveSetting("LPC210x_ISP", "Com_Settings", "MAC_ADDRESS", MAC_ADDRESS.Text)

    End Sub


#End Region

#Region "IP Address Code"

    ''' <summary>
    ''' Saved in the same LPC210x_ISP/Com_Settings section, and only when CheckIP accepts the text.
    ''' </summary>
    Private Sub IP_Address_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckIP() = True Then SaveSetting("LPC210x_ISP", "Com_Settings", "IP_ADDRESS", IP_Address.Text)

    End Sub


#End Region

#Region "Port Address and Source Port Code Start"

    ''' <summary>
    ''' Both port fields follow the same rule: only text that passes its check is stored.
    ''' </summary>
    Private Sub Port_Address_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckPortDest() = True Then
            SaveSetting("LPC210x_ISP", "Com_Settings", "Port_Dest", Port_Address.Text)

        End If

    End Sub

    Private Sub Port_Source_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckPortSource() = True Then SaveSetting("LPC210x_ISP", "Com_Settings", "Port_Source", Port_Source.Text)

    End Sub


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

End Class
