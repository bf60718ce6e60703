' Partial WinForms form holding the controls and shared state for a tool that reaches a target
' over a serial port or over UDP, with buttons to upload a hex file, compare, erase, blank check
' and read IDs. Its fields hold the state those operations share: timeout flags and counters,
' sector and RAM offset values, and a UDP client with its endpoint.
Option Strict Off
Option Explicit On
Imports System.IO.Ports
Imports System.Threading
Imports System.Net.Sockets
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' InitializeComponent must run before any control field is read, because every control field
	''' stays Nothing until it does.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call, so managed components are released
		' then and skipped when the finalizer runs.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs on both paths so the base form always frees its own resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Not declared WithEvents, so Handles clauses cannot bind to it.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents ResetTimer As System.Windows.Forms.Timer
	Public WithEvents Reset_Button As System.Windows.Forms.Button
	Public WithEvents Auto_Exec As System.Windows.Forms.CheckBox
	Public WithEvents Hex_File_Name As System.Windows.Forms.TextBox
	Public WithEvents Upload_Button As System.Windows.Forms.Button
	Public WithEvents Browse_Button As System.Windows.Forms.Button
	Public WithEvents Compare As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents TimeOutTime As System.Windows.Forms.TextBox
	Public WithEvents DTR_RTS_Box As System.Windows.Forms.CheckBox
	Public WithEvents Com_Number As System.Windows.Forms.ComboBox
	Public WithEvents Comm_Speed As System.Windows.Forms.ComboBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents EndSector As System.Windows.Forms.TextBox
	Public WithEvents StartSector As System.Windows.Forms.TextBox
	''' <summary>
	''' Underscore-numbered radio buttons are used under these names exactly as declared.
	''' </summary>
	Public WithEvents _DeviceSectorOption_1 As System.Windows.Forms.RadioButton
	Public WithEvents _DeviceSectorOption_0 As System.Windows.Forms.RadioButton
	Public WithEvents Erase_Renamed As System.Windows.Forms.Button
	Public WithEvents Blank_Check As System.Windows.Forms.Button
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents XTAL_Freq As System.Windows.Forms.TextBox
	Public WithEvents Device As System.Windows.Forms.ComboBox
	Public WithEvents PartID As System.Windows.Forms.TextBox
	Public WithEvents Loader_ID As System.Windows.Forms.TextBox
	Public WithEvents Device_ID As System.Windows.Forms.Button
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
	''' <summary>
	''' Not WithEvents, so the dialog raises no Handles-bound events.
	''' </summary>
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Logging As System.Windows.Forms.CheckBox
	Public WithEvents ProgressBar1b As System.Windows.Forms.ProgressBar
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Serial As System.Windows.Forms.RadioButton
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Version_label As System.Windows.Forms.Label
	Friend WithEvents InitNetworkTest As System.Windows.Forms.Button
	Friend WithEvents IPLabel As System.Windows.Forms.Label
	Friend WithEvents MAC_ADDRESS As System.Windows.Forms.TextBox
	Friend WithEvents IP_Address As System.Windows.Forms.TextBox
	''' <summary>
	''' MaskedTextBox lets the control's mask limit what can be typed into the port fields.
	''' </summary>
	Friend WithEvents Port_Address As System.Windows.Forms.MaskedTextBox
	Friend WithEvents Port_Source As System.Windows.Forms.MaskedTextBox
	Friend WithEvents Network As System.Windows.Forms.RadioButton
	Friend WithEvents DstPort As System.Windows.Forms.Label
	Friend WithEvents SrcPort As System.Windows.Forms.Label
	Friend WithEvents StatusBarLabel As System.Windows.Forms.ToolStripStatusLabel
	Friend WithEvents DEBUG_MODE As System.Windows.Forms.Label
	Friend WithEvents Sleep As System.Windows.Forms.TextBox
	Friend WithEvents MinNetwork As System.Windows.Forms.CheckBox
	Friend WithEvents Exec_Mode As System.Windows.Forms.ComboBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
#End Region

	''' <summary>
	''' Both offsets hold the same value, &amp;H40000200, which is positive and fits in a 32-bit
	''' Integer.
	''' </summary>
	Const NETWORK_RAM_OFFSET As Integer = &H40000200
	Const SERIAL_RAM_OFFSET As Integer = &H40000200
	Private ReadSTR As String
	''' <summary>
	''' Boolean fields start as False, so no timeout is flagged until one is set.
	''' </summary>
	Dim TimeOut As Boolean
	''' <summary>
	''' Short limits timer counts to 32767, so larger values overflow.
	''' </summary>
	Dim MaxTimer As Short
	Dim CurrentTimer As Short
	Dim ResetTimeOut As Boolean
	''' <summary>
	''' A separate max and current count for the reset path keeps it apart from the main timeout
	''' count.
	''' </summary>
	Dim ResetMaxTimer As Short
	Dim ResetCurrentTimer As Short
	''' <summary>
	''' Byte limits the value to 0 through 255.
	''' </summary>
	Dim SectorModel As Byte

	Dim RAMISPOffset As Integer
	Dim NetworkSendCounter As Integer

	Dim UDP As UdpClient
	''' <summary>
	''' Starts as the wildcard address with port 0, so it names no specific host until it is
	''' reassigned.
	''' </summary>
	Dim Target As New System.Net.IPEndPoint(System.Net.IPAddress.Any, 0)
	''' <summary>
	''' An AsyncCallback delegate fits the Begin/End asynchronous pattern that UdpClient offers.
	''' </summary>
	Dim Callback As System.AsyncCallback
	Dim state As Object
	''' <summary>
	''' Defaults to False, so the network starts out marked as not initialised.
	''' </summary>
	Dim Network_Init_Flag As Boolean
End Class
