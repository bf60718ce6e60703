' Designer-generated partial Windows Forms form that declares a shared tooltip, public open and
' save file dialogs, and private integer and Boolean fields holding state at form level.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class RAM_Buffer
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog

	Dim DisplayStart As Integer
	Private Refreshing As Boolean
	Private SaveMaxAdd As Integer
	Private SaveMinAdd As Integer

End Class
