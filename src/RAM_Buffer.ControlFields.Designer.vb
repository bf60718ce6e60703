Partial Class RAM_Buffer
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _Cell_16 As System.Windows.Forms.TextBox
	Public WithEvents _HexText_0 As System.Windows.Forms.TextBox
	Public WithEvents _Address_0 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_15 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_14 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_13 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_12 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_11 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_10 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_9 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_8 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_7 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_6 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_5 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_4 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_3 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_2 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_1 As System.Windows.Forms.TextBox
	Public WithEvents _Cell_0 As System.Windows.Forms.TextBox
	Public WithEvents BufferWindow As System.Windows.Forms.GroupBox
	Public WithEvents Run_Button As System.Windows.Forms.Button
	Public WithEvents RunAddress As System.Windows.Forms.TextBox
    Public WithEvents _ExeMode_0 As System.Windows.Forms.RadioButton
    Public WithEvents _ExeMode_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents BufferStart As System.Windows.Forms.TextBox
	Public WithEvents BufferEnd As System.Windows.Forms.TextBox
    Public WithEvents _RangeOption_0 As System.Windows.Forms.RadioButton
    Public WithEvents _RangeOption_1 As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents FillButton As System.Windows.Forms.Button
    Public WithEvents FillVal As System.Windows.Forms.TextBox
	Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
    Public WithEvents LoadButton As System.Windows.Forms.Button
    Public WithEvents UploadButton As System.Windows.Forms.Button
    Public WithEvents DownloadButton As System.Windows.Forms.Button
    Public WithEvents SaveButton As System.Windows.Forms.Button
    Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents _StatusBar1_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Address As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Cell As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents ExeMode As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents HexText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents RangeOption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
#End Region
End Class
