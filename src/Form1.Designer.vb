Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

	Public WithEvents DeviceSectorOption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents FlashBufferMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents RAMBufferMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents BufferMenu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region 
End Class
