' Backs a window for viewing and editing a flash memory image. Text boxes set the working address
' range, one byte each, the fill value and the run address, while buttons pass that state to Form1
' routines that read, program, fill, load, save or start code. Every handler works on the shared
' start object (Buffer, BufferChange, MinAdd, MaxAdd, MaxSize) and redraws through RefreshDisplay
' from DisplayStart. RefreshDisplay sets Refreshing while it rewrites the boxes, and the
' validating handlers skip their own redraw while it is set. Choices persist under the
' "LPC210x_ISP" settings key.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Flash_Buffer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Reads the end box, raises it to the start if lower, and keeps it only when it lies in 0 to
	''' MaxSize - 1. Text that won't convert and values out of range both go to the error label.
	''' </summary>
	Private Sub BufferEnd_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles BufferEnd.Validating
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim NewNum As Integer
		On Error GoTo hell
		NewNum = CInt(Trim(BufferEnd.Text))
		' The start box is converted too, so bad text there also ends at the error label.
		If NewNum < CInt(Trim(BufferStart.Text)) Then NewNum = CInt(Trim(BufferStart.Text))
		If (NewNum >= 0) And (NewNum < start.MaxSize) Then
			start.MaxAdd = NewNum
			If Not Refreshing Then RefreshDisplay()
		Else
			GoTo hell
		End If
		
		'Check to see that this gives a multiple of 4 bytes
		
		NewNum = start.MaxAdd - start.MinAdd + 1
		' Flash writes go in 4-byte units, so the range length is rounded up by moving the end
		' address. With MinAdd 0 and MaxAdd 9 the length is 10, so MaxAdd becomes 9 + 4 - 2 = 11, a
		' length of 12. Where that would pass the buffer, the range ends at the buffer's last byte
		' and the start is lowered to a multiple of 4.
		If (NewNum Mod 4) <> 0 Then
			If start.MaxAdd + 4 - (NewNum Mod 4) < start.MaxSize Then
				start.MaxAdd = start.MaxAdd + 4 - (NewNum Mod 4)
			Else
				start.MaxAdd = start.MaxSize - 1
				start.MinAdd = start.MinAdd - (start.MinAdd Mod 4)
			End If
			' Redraws a second time because the rounding changed the range after the first redraw.
			If Not Refreshing Then RefreshDisplay()
		End If
		GoTo done
hell: 
		' The redraw writes start.MaxAdd back into the box, which discards the rejected text.
		MsgBox("Please enter a valid Flash address!", MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
		If Not Refreshing Then RefreshDisplay()
done: 
		' Cancel goes back unchanged, so bad input never holds the focus; the box is reset
		' instead.
		eventArgs.Cancel = Cancel
	End Sub
	
	''' <summary>
	''' Mirrors BufferEnd_Validating: the start is lowered to the end if higher and must lie in 0 to
	''' MaxSize - 1.
	''' </summary>
	Private Sub BufferStart_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles BufferStart.Validating
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim NewNum As Integer
		On Error GoTo hell
		NewNum = CInt(Trim(BufferStart.Text))
		If NewNum > CInt(Trim(BufferEnd.Text)) Then NewNum = CInt(Trim(BufferEnd.Text))
		If (NewNum >= 0) And (NewNum < start.MaxSize) Then
			start.MinAdd = NewNum
			If Not Refreshing Then RefreshDisplay()
		Else
			GoTo hell
		End If
		
		'Check to see that this gives a multiple of 4 bytes
		
		NewNum = start.MaxAdd - start.MinAdd + 1
		' The same 4-byte rounding applies after the start moves.
		If (NewNum Mod 4) <> 0 Then
			If start.MaxAdd + 4 - (NewNum Mod 4) < start.MaxSize Then
				start.MaxAdd = start.MaxAdd + 4 - (NewNum Mod 4)
			Else
				start.MaxAdd = start.MaxSize - 1
				' With MinAdd 5 the start drops to 5 - 1 = 4.
				start.MinAdd = start.MinAdd - (start.MinAdd Mod 4)
			End If
			If Not Refreshing Then RefreshDisplay()
		End If
		GoTo done
hell: 
		MsgBox("Please enter a valid Flash address!", MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
		If Not Refreshing Then RefreshDisplay()
done: 
		eventArgs.Cancel = Cancel
	End Sub
	
	Private Sub CalcButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalcButton.Click
		Dim Result As Boolean
		' The result is not checked; the redraw that follows shows the buffer as it stands after
		' the call.
		Result = Form1.CalcArmVector(StatusBar1)
		RefreshDisplay()
	End Sub
	
	
	''' <summary>
	''' The cell's index in the control array plus DisplayStart gives its byte's offset in the
	''' buffer.
	''' </summary>
	Private Sub Cell_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Cell.Validating
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim index As Short = Cell.GetIndex(eventSender)
		Dim NewNum As Byte
		Dim Temp As String
		On Error GoTo hell
		' The "&H" prefix makes the text read as hex; text that isn't hex, or a value over FF,
		' fails the conversion and lands at the error label.
		NewNum = CByte("&H" & Trim(Cell(index).Text))
		If (NewNum >= 0) And (NewNum <= 255) Then
			' BufferChange marks only bytes whose value really differs, so retyping the same value
			' leaves the flag alone.
			If NewNum <> start.Buffer(index + DisplayStart) Then 'Check to see if it was a new buffer value
				start.Buffer(index + DisplayStart) = NewNum
				start.BufferChange(index + DisplayStart) = True
			End If
			If Not Refreshing Then RefreshDisplay()
		Else
			GoTo hell
		End If
		GoTo done
hell: 
		MsgBox("Please enter a valid Byte value!", MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
		Temp = Trim(Hex(start.Buffer(index + DisplayStart)))
		' Pads the restored value to two digits: Hex(10) is "A", Left("00", 1) is "0", giving
		' "0A".
		Cell(index).Text = Microsoft.VisualBasic.Left("00", 2 - Len(Temp)) & Temp
		If Not Refreshing Then RefreshDisplay()
done: 
		eventArgs.Cancel = Cancel
	End Sub
	
    Private Sub DownloadButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DownloadButton.Click
        Dim Result As Boolean
        ' The form stays disabled for the length of the read so nothing else can be started
        ' meanwhile.
        Enabled = False
        Result = Form1.ReadFlash2Buffer(Label4, ProgressBar1, StatusBar1)
        Enabled = True
        RefreshDisplay()
    End Sub


    Private Sub ExeMode_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExeMode.CheckedChanged
        ' CheckedChanged fires for the button losing its check as well, so only the newly checked
        ' one saves its index.
        If eventSender.Checked Then
            Dim index As Short = ExeMode.GetIndex(eventSender)
            SaveSetting("LPC210x_ISP", "Device_Settings", "ARMMode", CStr(index))
        End If
    End Sub

    Private Sub FillButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FillButton.Click
        Dim Result As Boolean
        ' Fills only the current range, MinAdd to MaxAdd, with the value from the fill box.
        Result = Form1.FillFlashBuffer(CByte(Val("&H" & FillVal.Text)), start.MinAdd, start.MaxAdd, StatusBar1)
        RefreshDisplay()
    End Sub


    ''' <summary>
    ''' Rewrites the fill value as two hex digits and stores it; anything that won't convert becomes
    ''' FF, which is stored too.
    ''' </summary>
    Private Sub FillVal_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles FillVal.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim FillValue As Byte
        Dim Temp As String
        On Error GoTo hell
        FillValue = CByte("&H" & FillVal.Text)
        Temp = Trim(Hex(FillValue))
        Temp = Microsoft.VisualBasic.Left("00", 2 - Len(Temp)) & Temp
        FillVal.Text = Temp
        SaveSetting("LPC210x_ISP", "Buffer_Options", "FillValue", FillVal.Text)
        GoTo done
hell: 
        MsgBox("Please enter a valid fill value!", MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
        FillVal.Text = "FF"
        SaveSetting("LPC210x_ISP", "Buffer_Options", "FillValue", FillVal.Text)
done: 
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub Flash_Buffer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ExeModeSetting As Short
        Dim Count As Integer
        ' 32 rows of 16 cells gives 512 cells, each limited to two hex digits.
        For Count = 0 To 16 * 32 - 1
            Cell(CShort(Count)).MaxLength = 2
        Next Count
        DisplayStart = 0
        FillVal.Text = GetSetting("LPC210x_ISP", "Buffer_Options", "FillValue", "FF")
        RunAddress.Text = GetSetting("LPC210x_ISP", "Device_Settings", "Flash_Start", "&H00000000")
        ' Defaults to 1 when no setting exists; any stored value other than 0 checks ExeMode(1).
        ExeModeSetting = CShort(GetSetting("LPC210x_ISP", "Device_Settings", "ARMMode", CStr(1)))
        If ExeModeSetting = 0 Then
            ExeMode(0).Checked = True
        Else
            ExeMode(1).Checked = True
        End If
        ' Cleared before the first redraw so the validating handlers may redraw later.
        Refreshing = False
        RefreshDisplay()
    End Sub


    Private Sub Flash_Buffer_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Gives control back to the main form and clears its status text.
        Form1.Enabled = True
        Form1.StatusBarLabel.Text = ""
    End Sub

    Private Sub LoadButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadButton.Click
        Dim f2l As String
        Dim Result As Boolean
        Dim Resp As Short
        Dim RadixAdd As Integer
        ' CInt reads the "&H" text as hex.
        RadixAdd = CInt(RunAddress.Text)
        CommonDialog1Open.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Save.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Open.FilterIndex = 1
        CommonDialog1Save.FilterIndex = 1
        CommonDialog1Open.ShowReadOnly = False
        If CommonDialog1Open.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        CommonDialog1Save.FileName = CommonDialog1Open.FileName
        f2l = CommonDialog1Open.FileName
        If f2l <> "" Then
            Result = Form1.LoadFlashHex(f2l, True, StatusBar1, RadixAdd)
            Dim Temp As Object = Hex(RadixAdd)
            ' Pads to eight digits: a RadixAdd of &H100 becomes "&H00000100".
            Temp = "&H" & Microsoft.VisualBasic.Left("00000000", 8 - Len(Temp)) & Temp
            RunAddress.Text = Temp
            ' Calls the validating handler directly so the new address is range-checked and
            ' stored.
            RunAddress_Validating(RunAddress, New System.ComponentModel.CancelEventArgs(False))
            ' With the whole-memory option on, the range is saved and widened to the full buffer,
            ' as in RangeOption_CheckedChanged.
            If RangeOption(0).Checked Then
                SaveMaxAdd = start.MaxAdd
                start.MaxAdd = start.MaxSize - 1
                SaveMinAdd = start.MinAdd
                start.MinAdd = 0
            End If
            RefreshDisplay()
        End If
    End Sub
	
	
	Private Sub RangeOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RangeOption.CheckedChanged
		If eventSender.Checked Then
			Dim index As Short = RangeOption.GetIndex(eventSender)
			' Option 0 covers the whole memory: the range boxes are locked and the typed range is
			' kept in SaveMinAdd and SaveMaxAdd; the other option restores it.
			If index = 0 Then
				BufferEnd.Enabled = False
				BufferStart.Enabled = False
				SaveMaxAdd = start.MaxAdd
				start.MaxAdd = start.MaxSize - 1
				SaveMinAdd = start.MinAdd
				start.MinAdd = 0
			Else
				BufferEnd.Enabled = True
				BufferStart.Enabled = True
				start.MaxAdd = SaveMaxAdd
				start.MinAdd = SaveMinAdd
			End If
			RefreshDisplay()
		End If
	End Sub
	
	Private Sub Run_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Run_Button.Click
		Dim Temp As Boolean
		If ExeMode(0).Checked Then
			Temp = False
		Else
			Temp = True
		End If
		' ExeMode(0) passes False to GoFrom and ExeMode(1) passes True; the address text is read
		' as hex.
		Dim Result As Boolean = Form1.GoFrom(CInt(RunAddress.Text), Temp, StatusBar1)
	End Sub
	''' <summary>
	''' Accepts an address from 0 to MaxSize - 1, rewrites it as "&amp;H" and eight hex digits, and
	''' stores it as Flash_Start; otherwise it resets to "&amp;H00000000" and stores that.
	''' </summary>
	Private Sub RunAddress_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles RunAddress.Validating
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim NewNum As Integer
		Dim Temp As String
		On Error GoTo hell
		NewNum = CInt(Trim(RunAddress.Text))
		If (NewNum >= 0) And (NewNum < start.MaxSize) Then
			Temp = Trim(Hex(NewNum))
			Temp = "&H" & Microsoft.VisualBasic.Left("00000000", 8 - Len(Temp)) & Temp
			RunAddress.Text = Temp
			SaveSetting("LPC210x_ISP", "Device_Settings", "Flash_Start", RunAddress.Text)
		Else
			GoTo hell
		End If
		GoTo done
hell: 
		MsgBox("Please enter a valid RAM address!", MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
		RunAddress.Text = "&H00000000"
		SaveSetting("LPC210x_ISP", "Device_Settings", "Flash_Start", RunAddress.Text)
done: 
		eventArgs.Cancel = Cancel
	End Sub
	
    Private Sub SaveButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveButton.Click
        Dim s2f As String
        Dim Result As Boolean
        Dim Repeat As Short
Again:
        On Error GoTo hell2
        CommonDialog1Open.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Save.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Open.FilterIndex = 1
        CommonDialog1Save.FilterIndex = 1
        CommonDialog1Open.ShowReadOnly = False
        If CommonDialog1Save.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        CommonDialog1Open.FileName = CommonDialog1Save.FileName
        s2f = CommonDialog1Open.FileName
        ' Opening the name for input only succeeds when the file exists; a failure jumps straight
        ' to the save.
        On Error GoTo done
        FileOpen(1, s2f, OpenMode.Input)
        FileClose(1)
        Repeat = CShort(MsgBox("File exists!" & Chr(13) & "Overwrite it?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, Nothing))
        ' Declining the overwrite goes back to the dialog so another name can be picked.
        If Repeat = MsgBoxResult.No Then GoTo Again
done: 
        FileClose(1)
        On Error GoTo hell2
        ' An empty name also fails the open above. The check here then
        ' skips the save.
        If s2f <> "" Then
            Result = Form1.SaveFlashBuffer(s2f, StatusBar1)
        End If
' Dialog or save errors end here, and file number 1 is closed on every path out.
hell2: 
        FileClose(1)
    End Sub


    Private Sub UploadButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UploadButton.Click
        Dim Result As Boolean
        Enabled = False
        ' Writes the buffer to the chip with the form disabled, then redraws.
        Result = Form1.ProgramFlashBuffer(ProgressBar1, Label4, StatusBar1)
        Enabled = True
        RefreshDisplay()
    End Sub


    Private Sub VScroll1_Change(ByVal newScrollValue As Integer)
        ' Each scroll step is one 16-byte row: a value of 3 starts the view at byte 48.
        DisplayStart = 16 * newScrollValue
        RefreshDisplay()
    End Sub

    Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Select Case eventArgs.Type
            ' Only the end of a scroll redraws, so a drag redraws once rather than at each step.
            Case System.Windows.Forms.ScrollEventType.EndScroll
                VScroll1_Change(eventArgs.NewValue)
        End Select
    End Sub

    ' What the shared routines report goes to the status strip's own Text; its label is what shows.
    Private Sub StatusBar1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBar1.TextChanged
        StatusBarLabel.Text = StatusBar1.Text
    End Sub

    ''' <summary>
    ''' Shows the range in BufferStart and BufferEnd and 32 rows of 16 bytes from DisplayStart:
    ''' the row's address, a cell a byte and the bytes as text, with "." for one that can't be
    ''' shown. Scrolling stops at the last row of the chip's memory.
    ''' </summary>
    Private Sub RefreshDisplay()
        Dim Row, Column As Integer
        Dim Value As Byte
        Dim Temp, Text As String
        ' While this is set, the validating handlers leave out their own redraw.
        Refreshing = True
        ' Prefixing seven zeros and keeping the right eight characters pads the hex to eight
        ' digits.
        BufferStart.Text = "&H" & Microsoft.VisualBasic.Right("0000000" & Hex(start.MinAdd), 8)
        BufferEnd.Text = "&H" & Microsoft.VisualBasic.Right("0000000" & Hex(start.MaxAdd), 8)
        ' The maximum is the index of the last 16-byte row: a MaxSize of &H8000 gives 2047, and
        ' anything below 16 gives 0.
        VScroll1.Maximum = Math.Max(start.MaxSize \ 16 - 1, 0)
        For Row = 0 To 31
            Temp = Microsoft.VisualBasic.Right("0000000" & Hex(DisplayStart + Row * 16), 8)
            ' The address is split into two groups of four digits: &H1230 shows as "&H0000 1230".
            Address(Row).Text = "&H" & Microsoft.VisualBasic.Left(Temp, 4) & " " & Microsoft.VisualBasic.Right(Temp, 4)
            Text = ""
            For Column = 0 To 15
                ' With 32 rows the view covers 512 bytes, starting at DisplayStart.
                Value = start.Buffer(DisplayStart + Row * 16 + Column)
                Cell(Row * 16 + Column).Text = Microsoft.VisualBasic.Right("0" & Hex(Value), 2)
                ' Only printable ASCII, 32 to 126, is shown as itself.
                If Value >= 32 And Value < 127 Then Text = Text & Chr(Value) Else Text = Text & "."
            Next Column
            HexText(Row).Text = Text
        Next Row
        Refreshing = False
    End Sub
End Class
