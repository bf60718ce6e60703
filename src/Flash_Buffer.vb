Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Flash_Buffer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 is Public and not WithEvents, so its events cannot be bound with a Handles clause.
    ''' Handlers for it need AddHandler.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The two file dialogs are Public fields without WithEvents, so code outside the form can
    ''' reach them. Their events can only be attached with AddHandler.
    ''' </summary>
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StatusBarLabel As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' As a class-level Dim this is Private and starts at 0. Integer is signed 32-bit, so it holds
    ''' values up to &amp;H7FFFFFFF and nothing above that. With 512 grid cells, one screen covers
    ''' 512 cell positions counted from this start.
    ''' </summary>
    Dim DisplayStart As Integer ' Buffer display start address
    ''' <summary>
    ''' This flag is Private and starts at False until code sets it.
    ''' </summary>
    Dim Refreshing As Boolean ' Display refresh flag
    ''' <summary>
    ''' In VB.NET one As clause covers every name in the Dim list before it, so SaveMaxAdd and
    ''' SaveMinAdd are both Integer. Both are Private and start at 0, and both share the Integer
    ''' limit of &amp;H7FFFFFFF.
    ''' </summary>
    Dim SaveMaxAdd, SaveMinAdd As Integer ' Temp command line parameters

End Class
