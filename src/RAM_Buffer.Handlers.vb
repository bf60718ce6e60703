Option Strict Off
Option Explicit On
Partial Friend Class RAM_Buffer
	Inherits System.Windows.Forms.Form

	'The address to start showing data
	
	'If refreshing, then don't check for valid addresses
	
	'Used to store the memory variables for the Buffer->Minimum buffer option
    'SaveMaxAdd and SaveMinAdd store the values for use when returning from buffer
    'being programmed

    ''' <summary>
    ''' Both bounds are inclusive absolute addresses. A non-numeric entry raises an error and ends
    ''' at CancelEdit.
    ''' </summary>
    Private Sub BufferEnd_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles BufferEnd.Validating
        Dim ToValue As Integer
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim EndAdd As Integer
        On Error GoTo CancelEdit

        EndAdd = Trim(BufferEnd.Text)
        ' An end below the start is raised to the start, so the range always holds at least one
        ' byte.
        If EndAdd < Trim(BufferStart.Text) Then EndAdd = Trim(BufferStart.Text)

        ' RAM spans &H40000000 up to &H40000000 + RAMSize - 1. Any other address is rejected.
        If (EndAdd >= &H40000000 And EndAdd < &H40000000 + RAMSize) Then
            MaxRAMAdd = EndAdd
            If Not Refreshing Then
                RefreshDisplay()
            End If
        Else
            GoTo CancelEdit
        End If

        ' The range length is rounded up to whole 4-byte words by moving the end. For example,
        ' &H40000000 to &H40000005 is 6 bytes, so the end becomes &H40000007 (8 bytes). Where that
        ' would pass the end of RAM, the range ends at the last RAM byte and the start is lowered
        ' to a multiple of 4.
        ToValue = MaxRAMAdd - MinRAMAdd + 1

        If ToValue Mod 4 <> 0 Then
            If MaxRAMAdd + (4 - (ToValue Mod 4)) < &H40000000 + RAMSize Then
                MaxRAMAdd = MaxRAMAdd + (4 - (ToValue Mod 4))
            Else
                MaxRAMAdd = &H40000000 + RAMSize - 1
                MinRAMAdd = MinRAMAdd - (MinRAMAdd Mod 4)
            End If
            If Not Refreshing Then
                RefreshDisplay()
            End If
        End If


        Exit Sub


CancelEdit:
        ToValue = MsgBox("Please enter a valid RAM address!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
        If Not Refreshing Then
            RefreshDisplay()
        End If
        ' Cancel keeps the value it had on entry, so focus is not held on the box after the error
        ' message.
        eventArgs.Cancel = Cancel

    End Sub
	
	
    'Make sure that the buffer start address is valid
    Private Sub BufferStart_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles BufferStart.Validating
        Dim ToValue As Integer
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim NewVal As Integer

        On Error GoTo CancelEdit

        NewVal = Trim(BufferStart.Text)

        If NewVal > Trim(BufferEnd.Text) Then NewVal = Trim(BufferEnd.Text)

        ' The start is clamped to the end first, then range-checked against the same RAM window as
        ' the end.
        If (NewVal >= &H40000000 And NewVal < RAMSize + &H40000000) Then
            MinRAMAdd = NewVal
            If Not Refreshing Then
                RefreshDisplay()
            End If
        Else
            GoTo CancelEdit
        End If


        ' The same rounding applies after the start moves.
        ToValue = MaxRAMAdd - MinRAMAdd + 1

        If ToValue Mod 4 <> 0 Then
            If MaxRAMAdd + (4 - (ToValue Mod 4)) < &H40000000 + RAMSize Then
                MaxRAMAdd = MaxRAMAdd + (4 - (ToValue Mod 4))
            Else
                MaxRAMAdd = &H40000000 + RAMSize - 1
                MinRAMAdd = MinRAMAdd - (MinRAMAdd Mod 4)
            End If
            If Not Refreshing Then
                RefreshDisplay()
            End If
        End If


        Exit Sub


CancelEdit:
        ToValue = MsgBox("Please enter a valid RAM address!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
        If Not Refreshing Then
            RefreshDisplay()
        End If
        eventArgs.Cancel = Cancel

    End Sub
	
	
    ''' <summary>
    ''' Each cell shows the byte at DisplayStart plus its index.
    ''' </summary>
    Private Sub Cell_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Cell.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim Index As Short = Cell.GetIndex(eventSender)
        Dim ToValue As Byte
        Dim ToValueS As String

        On Error GoTo CancelEdit


        ' The text is read as hex. Anything that does not fit a byte raises an error and goes to
        ' CancelEdit.
        ToValue = CByte("&H" & Trim(Cell.Item(Index).Text))

        If (ToValue >= 0 And ToValue <= 255) Then
            ' Subtracting &H40000000 turns the absolute address into a buffer offset. For example,
            ' DisplayStart &H40000010 and cell 5 give RAMBuffer(&H15). A byte is flagged as
            ' changed only when its value really differs.
            If ToValue <> RAMBuffer(DisplayStart + Index - &H40000000) Then
                RAMBuffer(DisplayStart + Index - &H40000000) = ToValue
                RAMBufferChange(DisplayStart + Index - &H40000000) = True
            End If
            If Not Refreshing Then
                RefreshDisplay()
            End If
        Else
            GoTo CancelEdit
        End If

        Exit Sub


CancelEdit:
        ToValue = MsgBox("Please enter a valid Byte value!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
        ' The cell is restored to the stored byte, padded to two digits. Hex(10) = "A" becomes
        ' "0A".
        ToValueS = Trim(Hex(RAMBuffer(DisplayStart + Index - &H40000000)))
        Cell.Item(Index).Text = Microsoft.VisualBasic.Left("00", 2 - Len(ToValueS)) & ToValueS
        If Not Refreshing Then
            RefreshDisplay()
        End If
        eventArgs.Cancel = Cancel

    End Sub
	
	
	'Download the buffer from RAM
    Private Sub DownloadButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles DownloadButton.Click
        Dim Temp As Boolean
        ' The form is disabled during the device transfer so no cell or range can be edited
        ' mid-transfer.
        Me.Enabled = False
        Temp = Form1.ReadRAM2Buffer(Label4, ProgressBar1, StatusBar1)
        Me.Enabled = True
        RefreshDisplay()


    End Sub
	
    Private Sub ExeMode_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles ExeMode.CheckedChanged
        Dim Index As Short = ExeMode.GetIndex(eventSender)
        Dim CBState As Boolean = eventSender.Checked
        If CBState Then
            ' The index is stored as text and read back on load, where 0 selects ExeMode(0) and
            ' any other value selects ExeMode(1). Saving only on the checked button avoids also
            ' storing the one being unchecked.
            SaveSetting("LPC210x_ISP", "Device_Settings", "ARMMode", CStr(Index))
        End If
    End Sub
	
    Private Sub FillButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles FillButton.Click
        Dim Temp As Boolean
        Dim FillV As Byte

        FillV = CByte(Val("&H" & FillVal.Text))

        Temp = Form1.FillRAMBuffer(FillV, MinRAMAdd, MaxRAMAdd, StatusBar1)


        RefreshDisplay()

    End Sub
	
	'Make sure that the fill value is a valid value
    Private Sub FillVal_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles FillVal.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim Temp As Byte
        Dim TempS As String
        On Error GoTo CancelChange

        ' The value is normalised to two hex digits and remembered, so FillButton_Click always
        ' reads a valid byte.
        Temp = CByte("&H" & FillVal.Text)

        TempS = Trim(Hex(Temp))
        TempS = Microsoft.VisualBasic.Left("00", 2 - Len(TempS)) & TempS
        FillVal.Text = TempS
        SaveSetting("LPC210x_ISP", "Buffer_Options", "RAMFillValue", FillVal.Text)
        Exit Sub

CancelChange:
        Temp = MsgBox("Please enter a valid fill value!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LPC2xxx Flash Utility - ERROR MESSAGE")
        ' Invalid input falls back to FF and overwrites the stored setting.
        FillVal.Text = "FF"
        SaveSetting("LPC210x_ISP", "Buffer_Options", "RAMFillValue", "FF")
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub RAM_Buffer_Load(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        Dim Index As Short
        Dim ARMMode As Short

        ' 512 cells, one byte each, so two hex digits per cell.
        For Index = 0 To 511
            Cell.Item(Index).MaxLength = 2
        Next Index

        DisplayStart = &H40000000

        ' The default is stored with an &H prefix so the later CInt and Integer conversions read
        ' it as hex.
        RunAddress.Text = GetSetting("LPC210x_ISP", "Device_Settings", "RAM_Start", "&H40000200")
        FillVal.Text = GetSetting("LPC210x_ISP", "Buffer_Options", "RAMFillValue", "FF")

        ARMMode = CShort(GetSetting("LPC210x_ISP", "Device_Settings", "ARMMode", "1"))

        If ARMMode = 0 Then
            ExeMode.Item(0).Checked = True
        Else
            ExeMode.Item(1).Checked = True
        End If


        ' With Refreshing cleared, the validating handlers redraw after each accepted edit.
        Refreshing = False
        RefreshDisplay()
    End Sub
	
	'Reset the status bar
	Private Sub RAM_Buffer_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The main form is re-enabled here when this window closes.
        Form1.Enabled = True
        Form1.StatusBarLabel.Text = ""
	End Sub

    Private Sub LoadButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles LoadButton.Click
        Dim Filename As String
        Dim StartAddress As Integer
        Dim Temp, TempS As String
        Dim Temp1 As Boolean

        ' StartAddress is read back after the load and shown as the run address.
        StartAddress = RunAddress.Text
        'Have form display HEX files
        CommonDialog1Open.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Save.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Open.FilterIndex = 1
        CommonDialog1Save.FilterIndex = 1
        CommonDialog1Open.ShowReadOnly = False   'Do not diplay readonly option
        'Get the filename
        If CommonDialog1Open.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        'Set the same file to apply to the save dialogue
        CommonDialog1Save.FileName = CommonDialog1Open.FileName

        Filename = CommonDialog1Open.FileName

        If Filename <> "" Then

            Temp1 = Form1.LoadRAMHex(Filename, True, StatusBar1, StartAddress)

            Temp = Hex(StartAddress)
            ' The address is padded to eight hex digits. &H200 becomes "&H00000200".
            TempS = "&H" & Microsoft.VisualBasic.Left("00000000", 8 - Len(Temp)) & Temp

            RunAddress.Text = TempS

            ' Revalidating range-checks the loaded address and saves it. An out-of-range address
            ' shows the error and resets to &H40000200.
            RunAddress_Validating(RunAddress, New System.ComponentModel.CancelEventArgs(False))

            If RangeOption.Item(0).Checked Then
                ' The current range is saved so that choosing the custom option again restores it.
                SaveMaxAdd = MaxRAMAdd
                MaxRAMAdd = &H40000000 + RAMSize - 1
                SaveMinAdd = MinRAMAdd
                MinRAMAdd = &H40000000
            End If

            RefreshDisplay()
        End If

    End Sub
	
	'Set the buffer start and end addresses
    Private Sub RangeOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles RangeOption.CheckedChanged
        Dim Index As Short = RangeOption.GetIndex(eventSender)
        Dim CBState As Boolean = eventSender.Checked
        If CBState Then
            ' Option 0 covers all of RAM and locks the address boxes. The other option restores
            ' the saved range.
            If Index = 0 Then
                BufferEnd.Enabled = False
                BufferStart.Enabled = False
                SaveMaxAdd = MaxRAMAdd
                MaxRAMAdd = &H40000000 + RAMSize - 1
                SaveMinAdd = MinRAMAdd
                MinRAMAdd = &H40000000
            Else
                BufferEnd.Enabled = True
                BufferStart.Enabled = True
                MaxRAMAdd = SaveMaxAdd
                MinRAMAdd = SaveMinAdd
            End If
            RefreshDisplay()
        End If
    End Sub
	
    Private Sub Run_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles Run_Button.Click
        Dim RunMode As Boolean
        Dim Temp As Boolean

        ' ExeMode(0) runs with RunMode False, and any other choice runs with True.
        If ExeMode.Item(0).Checked Then
            RunMode = False
        Else
            RunMode = True
        End If

        Temp = Form1.GoFrom(CInt(RunAddress.Text), RunMode, StatusBar1)

    End Sub
	
	'Make sure that the run address is a valid value
    Private Sub RunAddress_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles RunAddress.Validating
        Dim ToValue As Integer
        Dim ToValueS As String
        Dim Cancel As Boolean = eventArgs.Cancel

        On Error GoTo CancelEdit

        ToValue = Trim(RunAddress.Text)

        If (ToValue >= &H40000000 And ToValue < &H40000000 + RAMSize) Then
            ToValueS = Trim(Hex(ToValue))
            ToValueS = "&H" & Microsoft.VisualBasic.Left("00000000", 8 - Len(ToValueS)) & ToValueS
            RunAddress.Text = ToValueS
            SaveSetting("LPC210x_ISP", "Device_Settings", "RAM_Start", RunAddress.Text)
        Else
            GoTo CancelEdit
        End If

        Exit Sub


CancelEdit:
        ToValue = MsgBox("Please enter a valid RAM address!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LLPC2xxx Flash Utility - ERROR MESSAGE")
        RunAddress.Text = "&H40000200"

        SaveSetting("LPC210x_ISP", "Device_Settings", "RAM_Start", RunAddress.Text)
        eventArgs.Cancel = Cancel
    End Sub
	
	
	'Save the buffer to a disk file
    Private Sub SaveButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles SaveButton.Click
        Dim Filename As String
        Dim Temp As Boolean


SaveAgain:
        On Error GoTo DoSave
        'Make sure file stays as 1 for both Save and Open Common Dialogue boxes
        CommonDialog1Open.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Save.Filter = "Hex Files (*.hex)|*.hex|All Files (*.*)|*.*"
        CommonDialog1Open.FilterIndex = 1
        CommonDialog1Save.FilterIndex = 1
        CommonDialog1Open.ShowReadOnly = False

        'Get the filename
        If CommonDialog1Save.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        'Set the same file to apply to the save dialogue
        CommonDialog1Open.FileName = CommonDialog1Save.FileName


        Filename = CommonDialog1Open.FileName

        ' Opening for input only tests whether the file exists. A missing file raises an error and
        ' jumps to Done without asking.
        On Error GoTo Done


        'Check to see if file alreadty exists
        FileOpen(1, Filename, OpenMode.Input)
        FileClose(1)

        'ask if want to overwrite file
        Dim Response As Short
        Response = MsgBox("File exists!" & Chr(13) & "Overwrite it?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation)

        ' Answering No shows the save dialog again.
        If Response = MsgBoxResult.No Then GoTo SaveAgain

Done:

        FileClose(1)

        On Error GoTo DoSave

        ' An empty name writes nothing.
        If Filename <> "" Then
            Temp = Form1.SaveRAMBuffer(Filename, StatusBar1)
        End If


DoSave:
        FileClose(1)

    End Sub
	
    Private Sub UploadButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As EventArgs) Handles UploadButton.Click
        Dim Temp As Boolean
        Me.Enabled = False
        Temp = Form1.ProgramRAMBuffer(ProgressBar1, Label4, StatusBar1)
        Me.Enabled = True
        RefreshDisplay()
    End Sub
	
    Private Sub VScroll1_Change(ByVal newScrollValue As Integer)
        ' Each scroll step is one 16-byte row. A value of 3 shows from &H40000030.
        DisplayStart = (16 * newScrollValue) + &H40000000
        RefreshDisplay()

    End Sub
	
    Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Select Case eventArgs.Type
            ' The display is redrawn only when scrolling ends, not on every intermediate step.
            Case System.Windows.Forms.ScrollEventType.EndScroll
                VScroll1_Change(eventArgs.NewValue)
            Case Else
        End Select
    End Sub

    ' What the shared routines report goes to the status strip's own Text; its label is what shows.
    Private Sub StatusBar1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBar1.TextChanged
        _StatusBar1_Panel1.Text = StatusBar1.Text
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
        Refreshing = True
        BufferStart.Text = "&H" & Microsoft.VisualBasic.Right("0000000" & Hex(MinRAMAdd), 8)
        BufferEnd.Text = "&H" & Microsoft.VisualBasic.Right("0000000" & Hex(MaxRAMAdd), 8)
        VScroll1.Maximum = Math.Max(RAMSize \ 16 - 1, 0)
        For Row = 0 To 31
            Temp = Microsoft.VisualBasic.Right("0000000" & Hex(DisplayStart + Row * 16), 8)
            Address(Row).Text = "&H" & Microsoft.VisualBasic.Left(Temp, 4) & " " & Microsoft.VisualBasic.Right(Temp, 4)
            Text = ""
            For Column = 0 To 15
                Value = RAMBuffer(DisplayStart + Row * 16 + Column - &H40000000)
                Cell(Row * 16 + Column).Text = Microsoft.VisualBasic.Right("0" & Hex(Value), 2)
                If Value >= 32 And Value < 127 Then Text = Text & Chr(Value) Else Text = Text & "."
            Next Column
            HexText(Row).Text = Text
        Next Row
        Refreshing = False
    End Sub
End Class
