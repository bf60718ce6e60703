' Programs a board's flash over a serial port or UDP, as the Serial and Network options choose.
' Upload_Button_Click and ProgramFlashBuffer open the link, erase the sectors from MinAdd to
' MaxAdd, then per 4096-byte block send Buffer's bytes to board RAM with UploadRAMPreCopy, prepare
' the sector, copy it to flash with CopyRAM and clear its BufferChange flags. Commands go out
' mostly through CommOut, and ReadCrLf reads each answer into the shared ReadSTR for callers to
' compare. Waits end on the TimeOut and ResetTimeOut flags set by the timer handlers and polled
' with DoEvents; network replies are queued in NetworkInput by a receive thread.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Replaced by a new instance when Com_Number changes; Serial_Init sets framing and timeouts on
	''' whichever instance is current when it opens it.
	''' </summary>
	Public WithEvents SerialPort1 As System.IO.Ports.SerialPort
	''' <summary>
	''' Log window: the receive helpers append what they read, NetworkOut what it sent, each keeping
	''' only the last 16383 characters.
	''' </summary>
	Public WithEvents DeWin As System.Windows.Forms.TextBox

	''' <summary>
	''' Writes Length bytes of Buffer from start into board RAM at the same offset within a
	''' 4096-byte block above RAM_Offset_start, so CopyRAM can then move the whole block. Data goes
	''' as uuencoded lines of up to 45 bytes; after every 20 lines and after the last one the byte
	''' sum of those lines is sent, and the board answers OK or RESEND. Example: Length 4096 gives
	''' 92 lines (91 of 45 bytes, one of 1 byte), checked in groups of 20, 20, 20, 20 and 12.
	''' </summary>
	Private Function UploadRAMPreCopy(ByRef start As Integer, ByRef Length As Integer, ByRef Status As StatusStrip, ByRef Bar As ProgressBar) As Boolean
		' Any runtime error, including a serial read timeout thrown inside the helpers, lands at
		' CommFailure, which shows the message and closes the link.
		On Error GoTo CommFailure

		Dim FirstAddress, ActualWrite, i, ActualLine, checksum As Integer
		Dim ResendCount As Short
		Dim ResendStart As Integer
		Dim WriteCount, BlockLength As Byte
		Dim OperationOK As Boolean
		Dim RetVal As Short

		ResendCount = 0
		checksum = 0
		WriteCount = 0
		' Example: start 8500 gives FirstAddress 8192 and ActualWrite 308, so the W command
		' targets RAM_Offset_start + 308.
		FirstAddress = Int(start / 4096) * 4096
		ActualWrite = start - FirstAddress
		OperationOK = CommOut("W " & Trim(Str(RAM_Offset_start + ActualWrite)) & " " & Trim(Str(Length)) & vbCrLf)
		If OperationOK Then OperationOK = ReadCrLf() Else GoTo CommFailure
		' The board must answer "0" to W before any line is sent; otherwise nothing is written and
		' the call fails.
		If OperationOK And ReadSTR = "0" & vbCrLf Then
			' ResendStart marks the first line of the group being checked, the point a RESEND
			' returns to.
			ResendStart = start
			For i = start To start + Length - 1 Step 45
				' A full group of 20 lines is pending, so its checksum goes out before the next
				' line. On RESEND, i is set to ResendStart itself because that line is sent
				' further down without a Next step; checksum was already reset, so the group is
				' summed anew.
				If WriteCount = 20 Then
					WriteCount = 0
					If OperationOK Then OperationOK = CommOut(Trim(Str(checksum)) & vbCrLf) Else Exit For
					checksum = 0
					If OperationOK Then OperationOK = ReadCrLf() Else Exit For
					' Up to five resends in a row are allowed; a sixth RESEND falls to Else, where
					' the reply is not OK and the loop exits into CommFailure.
					If OperationOK And ReadSTR = "RESEND" & vbCrLf And ResendCount < 5 Then
						ResendCount = ResendCount + 1
						i = ResendStart
						Status.Text = "Resending Corrupted Data"
					Else
						ResendCount = 0
						' On OK, the current line becomes the start of the next group.
						ResendStart = i
						Status.Text = "Sending Data to RAM"
						If Not OperationOK Or ReadSTR <> "OK" & vbCrLf Then Exit For
					End If
				End If
				' The final line carries only the bytes left, e.g. 1 byte when Length is 4096.
				If start + Length - i < 45 Then BlockLength = start + Length - i Else BlockLength = 45
				' Callers set the bar's range as addresses divided by 4, so this tracks the
				' current address.
				Bar.Value = i / 4
				If OperationOK Then OperationOK = CommOut(UUEncode(i, BlockLength, Buffer) & vbCrLf) Else Exit For
				' The checksum is the plain sum of the bytes sent since the last check.
				For ActualLine = i To i + BlockLength - 1
					checksum = checksum + Buffer(ActualLine)
				Next ActualLine
				WriteCount = WriteCount + 1
				' This is the last line: its partial group is checked here, since no further line
				' will reach the 20-line check above.
				If i + 45 > start + Length - 1 Then
					If OperationOK Then OperationOK = CommOut(Trim(Str(checksum)) & vbCrLf) Else Exit For
					checksum = 0
					If OperationOK Then OperationOK = ReadCrLf() Else Exit For
					If OperationOK And ReadSTR = "RESEND" & vbCrLf And ResendCount < 5 Then
						ResendCount = ResendCount + 1
						' Next i steps onto ResendStart, so the block is sent again from its first line.
						i = ResendStart - 45
						WriteCount = 0
						Status.Text = "Resending Corrupted Data"
					Else
						ResendCount = 0
						ResendStart = i
						Status.Text = "Sending Data to RAM"
						If Not OperationOK Or ReadSTR <> "OK" & vbCrLf Then Exit For
					End If
				End If
			Next i
			' ReadSTR now holds the answer to the final checksum and only OK counts. With Length 0
			' the loop never runs, ReadSTR still holds "0" and the call fails.
			If Not OperationOK Or ReadSTR <> "OK" & vbCrLf Then GoTo CommFailure
		Else
			GoTo CommFailure
		End If

		If OperationOK Then UploadRAMPreCopy = True Else GoTo CommFailure
		Status.Text = "Upload to RAM Succeeded" : Exit Function

CommFailure:
		Status.Text = "Upload to RAM Failed"
		RetVal = MsgBox("Cannot communicate with test board!", MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		CommClose()
		UploadRAMPreCopy = False
	End Function

	''' <summary>
	''' Sends C with the flash address of 4096-byte block Block, the RAM area and a count of 4096,
	''' so the whole RAM block goes to flash, not only the bytes UploadRAMPreCopy wrote. Example:
	''' Block 3 gives flash address 12288. Callers prepare the sector first; the board's answer must
	''' be "0".
	''' </summary>
	Private Function CopyRAM(ByRef Block As Byte, ByRef Status As StatusStrip) As Boolean
		On Error GoTo CommFailure

		Dim RetVal As Short
		Dim OperationOK As Boolean
		Dim RealBytes As Integer

		RealBytes = Block * 4096
		OperationOK = CommOut("C " & Trim(Str(RealBytes)) & " " & RAM_Offset_start & " 4096" & vbCrLf)
		If OperationOK Then OperationOK = ReadCrLf() Else GoTo CommFailure
		If ReadSTR = "0" & vbCrLf Then CopyRAM = OperationOK Else GoTo CommFailure
		Status.Text = "Copy of RAM to Flash Succeeded" : Exit Function

CommFailure:
		Status.Text = "Copy of RAM to Flash Failed"
		RetVal = MsgBox("Cannot communicate with test board!", MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		CommClose()
		CopyRAM = False
	End Function

	''' <summary>
	''' Same erase, upload and copy cycle as Upload_Button_Click, but on the Buffer already in
	''' memory, without loading a file or calculating the vector, reporting on the given bar, label
	''' and status strip; returns whether every step succeeded.
	''' </summary>
	Public Function ProgramFlashBuffer(ByRef Bar As ProgressBar, ByRef BarLabel As Label, ByRef Status As StatusStrip)
		Dim OperationOK As Boolean
		Dim FirstAddress, Iterations, k As Integer
		Dim MaxSector, MinSector, ActualSector, Sector As Byte
		OperationOK = CommOpen()
		' Block indexes count 4096-byte units, while SectorNumber gives the flash sector numbers
		' that EraseFlash and PrepareFlashSector take.
		MaxSector = Int(MaxAdd / 4096)
		MinSector = Int(MinAdd / 4096)
		ActualSector = SectorNumber(MaxAdd)
		Sector = SectorNumber(MinAdd)
		' As in Upload_Button_Click, erasing starts at the sector of MinAdd.
		If OperationOK Then OperationOK = EraseFlash(Sector, ActualSector, False, Status)
		If OperationOK Then
			Bar.Maximum = MaxAdd / 4
			Bar.Minimum = MinAdd / 4
			Bar.Value = MinAdd / 4
			BarLabel.Visible = True
			Bar.Visible = True
			' Each block is uploaded, prepared and copied before the next one starts; a failure at
			' any step leaves the loop with OperationOK False.
			For Sector = MinSector To MaxSector
				If OperationOK Then
					' The range is clipped to MinAdd in the first block and to MaxAdd in the last.
					' Example: MinAdd 7936 and MaxAdd 12304 give block 1 from 7936 for 256 bytes,
					' block 2 from 8192 for 4096 and block 3 from 12288 for 17.
					If Sector = MaxSector Then
						If Sector = MinSector Then
							FirstAddress = MinAdd
							Iterations = MaxAdd - MinAdd + 1
						Else
							FirstAddress = Sector * 4096
							Iterations = MaxAdd - Sector * 4096 + 1
						End If
					ElseIf Sector = MinSector Then
						FirstAddress = MinAdd
						Iterations = (Sector + 1) * 4096 - MinAdd
					Else
						FirstAddress = Sector * 4096
						Iterations = 4096
					End If
					OperationOK = UploadRAMPreCopy(FirstAddress, Iterations, Status, Bar)
				Else
					Exit For
				End If
				' PrepareFlashSector runs on the flash sector containing this block, and CopyRAM
				' runs only after it succeeds.
				If OperationOK Then OperationOK = PrepareFlashSector(SectorNumber(Sector * 4096), Status) Else Exit For
				If OperationOK Then OperationOK = CopyRAM(Sector, Status) Else Exit For
				If OperationOK Then
					' Clearing BufferChange marks these bytes as programmed; Serial_Init sets
					' every flag again.
					For k = FirstAddress To FirstAddress + Iterations - 1
						BufferChange(k) = False
					Next k
				Else
					Exit For
				End If
			Next Sector

			Bar.Value = MaxAdd / 4
			BarLabel.Visible = False
			Bar.Visible = False

			If OperationOK Then
				Status.Text = "Buffer Upload Successfully Completed"
			Else
				Status.Text = "Buffer Upload Failed"
			End If
		End If
		ProgramFlashBuffer = OperationOK
	End Function


#Region "Communication"
	''' <summary>
	''' Loads the hex file, erases, calculates the start vector, programs block by block as
	''' ProgramFlashBuffer does, and optionally starts the new code. The form stays disabled
	''' throughout, so no control can start a second exchange while DoEvents runs inside the wait
	''' loops.
	''' </summary>
	Public Sub Upload_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Upload_Button.Click
		Dim FirstAddress, Iterations, k, PC_Check As Integer
		Dim MaxSector, MinSector, ActualSector, Sector As Byte
		PC_Check = 0
		Me.Enabled = False
		Dim OperationOK As Boolean = CommOpen()
		If OperationOK Then
			StatusBarLabel.Text = "Loading HEX File"
			' LoadHex fills Buffer, BufferChange and PC_Check, the last being sent later as the
			' address of the network G command.
			OperationOK = LoadHex(Hex_File_Name.Text, True, Buffer, BufferChange, False, StatusBar1, PC_Check)
		End If
		MaxSector = Int(MaxAdd / 4096)
		MinSector = Int(MinAdd / 4096)
		ActualSector = SectorNumber(MaxAdd)
		Sector = SectorNumber(MinAdd)
		If OperationOK Then
			StatusBarLabel.Text = "Erasing LPC23xx / LPC24xx Flash Memory"
			OperationOK = EraseFlash(Sector, ActualSector, False, StatusBar1)
		End If
		If OperationOK Then
			StatusBarLabel.Text = "Calculating LPC23xx / LPC24xx Start Checksum Vector"
			OperationOK = CalcArmVector(StatusBar1)
		End If
		If OperationOK Then
			StatusBarLabel.Text = "Uploading to LPC23xx / LPC24xx RAM and Copying to Flash Memory"
			ProgressBar1b.Maximum = MaxAdd / 4
			ProgressBar1b.Minimum = MinAdd / 4
			ProgressBar1b.Value = MinAdd / 4
			Label2.Visible = True
			ProgressBar1b.Visible = True
			For Sector = MinSector To MaxSector
				If OperationOK Then
					If Sector = MaxSector Then
						If Sector = MinSector Then
							FirstAddress = MinAdd
							Iterations = MaxAdd - MinAdd + 1
						Else
							FirstAddress = Sector * 4096
							Iterations = MaxAdd - Sector * 4096 + 1
						End If
					ElseIf Sector = MinSector Then
						FirstAddress = MinAdd
						Iterations = (Sector + 1) * 4096 - MinAdd
					Else
						FirstAddress = Sector * 4096
						Iterations = 4096
					End If
					OperationOK = UploadRAMPreCopy(FirstAddress, Iterations, StatusBar1, ProgressBar1b)
				Else
					Exit For
				End If
				If OperationOK Then OperationOK = PrepareFlashSector(SectorNumber(Sector * 4096), StatusBar1) Else Exit For
				If OperationOK Then OperationOK = CopyRAM(Sector, StatusBar1) Else Exit For
				If OperationOK Then
					For k = FirstAddress To FirstAddress + Iterations - 1
						BufferChange(k) = False
					Next k
				Else
					Exit For
				End If
			Next Sector

			ProgressBar1b.Value = MaxAdd / 4
			Label2.Visible = False
			ProgressBar1b.Visible = False
		End If
		If OperationOK Then
			StatusBarLabel.Text = "File Upload Successfully Completed"
		Else
			StatusBarLabel.Text = "File Upload Failed"
		End If
		' Auto-start over serial needs the DTR/RTS lines; over the network a G command with
		' PC_Check and the chosen mode is sent instead, and the link is closed once the board
		' answers "0". Nothing is started in AutoMode.
		If OperationOK And Not AutoMode And Auto_Exec.CheckState = System.Windows.Forms.CheckState.Checked And DTR_RTS_Box.CheckState = System.Windows.Forms.CheckState.Checked And Serial.Checked Then
			OperationOK = ResetAndGo(StatusBar1)
			If OperationOK Then StatusBarLabel.Text = "Executing Uploaded Code"
		ElseIf OperationOK And Not AutoMode And Auto_Exec.CheckState = System.Windows.Forms.CheckState.Checked And Network.Checked Then
			OperationOK = NetworkOut("G " & PC_Check & " " & Exec_Mode.Text & vbCrLf)
			If OperationOK Then OperationOK = ReadCrLf()
			If ReadSTR = "0" & vbCrLf Then
				NetworkClose()
				StatusBarLabel.Text = "Executing Uploaded Code"
			Else
				StatusBarLabel.Text = "Executing Code Failed"
			End If
		End If
		Me.Enabled = True
	End Sub

	''' <summary>
	''' Returns False when neither option is checked, as the result is never set.
	''' </summary>
	Private Function Comm_Init() As Boolean
		If Serial.Checked Then
			Comm_Init = Serial_Init()
		ElseIf Network.Checked Then
			Comm_Init = Network_Init()
		End If
	End Function

	''' <summary>
	''' Serial replies are read inside SerialOut, while NetworkOut only sends; either way the
	''' caller's ReadCrLf gets the answer.
	''' </summary>
	Private Function CommOut(ByRef Send As String) As Boolean
		If Serial.Checked Then
			CommOut = SerialOut(Send)
		ElseIf Network.Checked Then
			CommOut = NetworkOut(Send)
		Else
			MsgBox("YOU SHOULD NOT SEE THIS!!")
		End If
	End Function

	''' <summary>
	''' An open serial port is reused without the reset and handshake of Serial_Init, so consecutive
	''' operations don't reset the board; the network link is rebuilt on every call.
	''' </summary>
	Private Function CommOpen() As Boolean
		If Serial.Checked Then
			If Not SerialPort1.IsOpen Then CommOpen = Comm_Init() Else CommOpen = True
		ElseIf Network.Checked Then
			CommOpen = Network_Init()
		Else
			MsgBox("YOU SHOULD NOT SEE THIS!!")
		End If
	End Function

	''' <summary>
	''' Closing the serial port makes the next CommOpen run Serial_Init again.
	''' </summary>
	Private Function CommClose() As Boolean
		If Serial.Checked Then
			If SerialPort1.IsOpen Then SerialPort1.Close()
		ElseIf Network.Checked Then
			NetworkClose()
		Else
			MsgBox("YOU SHOULD NOT SEE THIS!!")
		End If
	End Function

	Private Sub XTAL_Freq_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles XTAL_Freq.TextChanged
		' Val keeps the leading number, so "12000abc" becomes "12000" and text with no number
		' becomes "0".
		XTAL_Freq.Text = Trim(Str(Val(XTAL_Freq.Text)))
		' The designer's value arrives before the window exists and must not replace the saved one.
		If IsHandleCreated Then SaveSetting("LPC210x_ISP", "Com_Settings", "XTAL_Freq", XTAL_Freq.Text)
	End Sub

	Private Sub Com_Number_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Com_Number.SelectedIndexChanged
		' Closing first releases the old port; because CommOpen then finds the new port closed,
		' the next operation runs Serial_Init on it.
		If SerialPort1.IsOpen Then SerialPort1.Close()
		SerialPort1 = New System.IO.Ports.SerialPort(CStr(VB6.GetItemString(Com_Number, Com_Number.SelectedIndex)))
		SaveSetting("LPC210x_ISP", "Com_Settings", "Port", CStr(VB6.GetItemString(Com_Number, Com_Number.SelectedIndex)))
	End Sub

	Private Sub Comm_Speed_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Comm_Speed.SelectedIndexChanged
		' Closing forces a fresh Serial_Init, and with it a new reset and handshake, at the new
		' rate.
		If SerialPort1.IsOpen Then SerialPort1.Close()
		SerialPort1.BaudRate = CInt(VB6.GetItemString(Comm_Speed, Comm_Speed.SelectedIndex))
		SaveSetting("LPC210x_ISP", "Com_Settings", "Speed", CStr(VB6.GetItemString(Comm_Speed, Comm_Speed.SelectedIndex)))
	End Sub

	Private Sub Exec_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exec_Mode.SelectedIndexChanged
		' The saved text is what the network G command in Upload_Button_Click sends as the
		' execution mode.
		SaveSetting("LPC2100x_ISP", "Com_Settings", "Exec_Mode", CStr(VB6.GetItemString(Exec_Mode, Exec_Mode.SelectedIndex)))
	End Sub

	Private Sub TimeOutTime_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles TimeOutTime.Validating
		Dim Cancel As Boolean = eventArgs.Cancel
		On Error GoTo TimeOutErr
		Dim TimeOut As Byte
		Dim RetVal As Short
		' CByte throws on text that isn't a number or exceeds 255, which also lands at TimeOutErr;
		' "150" passes CByte but fails the range check, and both cases reset the value to 5.
		' Cancel is written back unchanged.
		TimeOut = CByte(TimeOutTime.Text)
		If TimeOut >= 1 And TimeOut <= 99 Then
			TimeOutTime.Text = Trim(Str(TimeOut))
			SaveSetting("LPC210x_ISP", "Com_Settings", "TimeOut", TimeOutTime.Text)
		Else
			GoTo TimeOutErr
		End If
		GoTo ExitValidate
TimeOutErr:
		RetVal = MsgBox("Please enter a time-out value in the range from 1 to 99!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
		TimeOutTime.Text = "5"
		SaveSetting("LPC210x_ISP", "Com_Settings", "TimeOut", TimeOutTime.Text)
ExitValidate:
		eventArgs.Cancel = Cancel
	End Sub

	Private Sub Logging_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Logging.CheckStateChanged
		' Turning logging on starts with an empty window.
		If Logging.CheckState = System.Windows.Forms.CheckState.Checked Then
			DeWin.Text = ""
			DeWin.Visible = True
		Else
			DeWin.Visible = False
		End If
	End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		' TimeOut becomes True on the tick after CurrentTimer reaches MaxTimer, that is after
		' MaxTimer + 1 ticks, and counting restarts; the read loops poll this flag.
		If CurrentTimer = MaxTimer Then
			TimeOut = True
			CurrentTimer = 0
		Else
			CurrentTimer = CurrentTimer + 1
		End If
	End Sub

	Private Sub ResetTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResetTimer.Tick
		' Same counting for the reset waits: ResetMaxTimer 15 means 16 ticks before ResetTimeOut
		' is set.
		If ResetCurrentTimer = ResetMaxTimer Then
			ResetTimeOut = True
			ResetCurrentTimer = 0
		Else
			ResetCurrentTimer = ResetCurrentTimer + 1
		End If

	End Sub


	' THIS IS FOR SERIAL INTERFACE
#Region "Serial"
	' Data send via COM Port
	Private Function SerialOut(ByRef SendString As String) As Boolean
		' Discarding old input keeps stale bytes out of this read. Reading up to the first CrLf
		' takes in the board's echo of the line, so the caller's ReadCrLf meets the answer next.
		' ReadChar blocks for up to the 1000 ms ReadTimeout set in Serial_Init and throws if
		' nothing comes; this function doesn't catch it.
		Timer1.Enabled = False
		ReadSTR = ""
		SerialPort1.DiscardInBuffer()
		SerialPort1.Write(SendString)
		CurrentTimer = 0
		' Each tick lasts TimeOutTime × 200 ms, e.g. 1000 ms for 5.
		Timer1.Interval = CByte(TimeOutTime.Text) * 200
		Timer1.Enabled = True
		TimeOut = False
		Do
			ReadSTR = ReadSTR & Convert.ToChar(SerialPort1.ReadChar())
			System.Windows.Forms.Application.DoEvents()
		Loop Until (InStr(ReadSTR, vbCrLf) Or TimeOut)
		Timer1.Enabled = False
		SerialOut = Not TimeOut
		If Logging.CheckState = System.Windows.Forms.CheckState.Checked Then
			DeWin.Text = DeWin.Text & ReadSTR
			' Keeping only the last 16383 characters bounds the log; moving the caret to the end
			' scrolls it.
			DeWin.Text = Microsoft.VisualBasic.Right(DeWin.Text, 16383)
			DeWin.SelectionStart = Len(DeWin.Text)
			DeWin.SelectionLength = 0
		End If
	End Function

	' Data send via COM Port, Needed for AutoBauding
	Private Function CommSyncOut(ByRef SendString As String) As Boolean
		' Same as SerialOut, but with ticks of TimeOutTime × 5 ms, 40 times shorter, and the read
		' also stops at a "?" in the reply.
		Timer1.Enabled = False
		ReadSTR = ""
		SerialPort1.DiscardInBuffer()
		SerialPort1.Write(SendString)
		CurrentTimer = 0
		Timer1.Interval = CByte(TimeOutTime.Text) * 5
		Timer1.Enabled = True
		TimeOut = False
		Do
			ReadSTR = ReadSTR & Convert.ToChar(SerialPort1.ReadChar())
			System.Windows.Forms.Application.DoEvents()
		Loop Until (InStr(ReadSTR, vbCrLf) Or TimeOut Or InStr(ReadSTR, "?"))
		Timer1.Enabled = False
		CommSyncOut = Not TimeOut
		If Logging.CheckState = System.Windows.Forms.CheckState.Checked Then
			DeWin.Text = DeWin.Text & ReadSTR
			DeWin.Text = Microsoft.VisualBasic.Right(DeWin.Text, 16383)
			DeWin.SelectionStart = Len(DeWin.Text)
			DeWin.SelectionLength = 0
		End If
	End Function

	' Function for Serial reading a String terminated with CrLf 
	Private Function ReadCrLf() As Boolean
		' Input is not discarded here, unlike in SerialOut, since the answer may already be
		' waiting after the echo. GetNextInput returns "" when nothing is queued, so the loop
		' spins with DoEvents, letting Timer1_Tick run, until a CrLf arrives or TimeOut is set.
		Timer1.Enabled = False
		ReadSTR = ""
		CurrentTimer = 0
		Timer1.Interval = CByte(TimeOutTime.Text) * 200
		Timer1.Enabled = True
		TimeOut = False
		Do
			ReadSTR = ReadSTR & GetNextInput()
			System.Windows.Forms.Application.DoEvents()
		Loop Until (InStr(ReadSTR, vbCrLf) Or TimeOut)
		Timer1.Enabled = False
		' ReadSTR ends right at its CrLf, so callers compare the whole line, e.g. "OK" & vbCrLf.
		If TimeOut Then ReadCrLf = False Else ReadCrLf = True

		If Logging.CheckState = System.Windows.Forms.CheckState.Checked Then
			DeWin.Text = DeWin.Text & ReadSTR
			DeWin.Text = Microsoft.VisualBasic.Right(DeWin.Text, 16383)
			DeWin.SelectionStart = Len(DeWin.Text)
			DeWin.SelectionLength = 0
		End If

	End Function

	''' <summary>
	''' Pulses reset through DTR for 16 then 11 ResetTimer ticks as Serial_Init does, but with RTS
	''' low throughout instead of high while DTR is released. It then closes the port, so the next
	''' CommOpen resets and synchronizes again. Without the DTR/RTS option it only shows a message
	''' and returns False.
	''' </summary>
	Public Function ResetAndGo(ByRef Status As StatusStrip)
		Dim MsgReturn As Short
		If DTR_RTS_Box.CheckState = System.Windows.Forms.CheckState.Checked Then
			SerialPort1.RtsEnable = False
			SerialPort1.DtrEnable = True
			ResetCurrentTimer = 0
			ResetMaxTimer = 15
			ResetTimeOut = False
			Do
				System.Windows.Forms.Application.DoEvents()
			Loop Until ResetTimeOut
			SerialPort1.DtrEnable = False
			ResetCurrentTimer = 0
			ResetMaxTimer = 10
			ResetTimeOut = False
			Do
				System.Windows.Forms.Application.DoEvents()
			Loop Until ResetTimeOut
			SerialPort1.RtsEnable = False
			Status.Text = "Running from Device Memory"
			If SerialPort1.IsOpen Then SerialPort1.Close()
			ResetAndGo = True
		Else
			Status.Text = "Running from Device Memory Failed"
			MsgReturn = MsgBox("Feature is only available when DTR/RTS is used for reset and boot loader selection!", CShort(MsgBoxStyle.OkOnly), "Ethernet Flash Utility - Reset Message")
			ResetAndGo = False
		End If
	End Function

	''' <summary>
	''' Runs the code at Address with "G", in ARM mode ("A") when ARMMode is True, else in Thumb
	''' mode ("T").
	''' </summary>
	Public Function GoFrom(ByRef Address As Integer, ByRef ARMMode As Boolean, ByRef Status As StatusStrip) As Boolean
		Dim OK As Boolean = CommOpen()
		If OK Then OK = CommOut("G " & Trim(Str(Address)) & IIf(ARMMode, " A", " T") & vbCrLf)
		If OK Then OK = ReadCrLf()
		' Success needs both transport steps and the board's "0"; on the network, CommOpen has
		' just rebuilt the link.
		GoFrom = OK And ReadSTR = "0" & vbCrLf
		If GoFrom Then
			Status.Text = "Running from Device Memory"
		Else
			Status.Text = "Running from Device Memory Failed"
		End If
	End Function

	''' <summary>
	''' Opens the port at 8 data bits, no parity and one stop bit, resets the board, then runs the
	''' handshake: "?" must bring "Synchronized", sending that back must bring "OK", the XTAL_Freq
	''' value must bring "OK" and the U command must bring "0". Errors before the reset go to
	''' InitialError, later ones to SyncError; both close the port, so CommOpen retries the whole
	''' sequence.
	''' </summary>
	Private Function Serial_Init() As Boolean
		On Error GoTo SyncError
		Dim RetVal As Short
		Dim Regs As Integer
		Dim OperationOK As Boolean
		If SerialPort1.IsOpen Then SerialPort1.Close()
		' Set-Up COM Port
		On Error GoTo InitialError
		SerialPort1.ReadTimeout = 1000
		SerialPort1.WriteTimeout = 1000
		SerialPort1.DataBits = 8
		SerialPort1.Parity = System.IO.Ports.Parity.None
		SerialPort1.StopBits = System.IO.Ports.StopBits.One
		SerialPort1.Open()
		' End of Set-Up COM Port
		' Reset Target Board
		If DTR_RTS_Box.CheckState = System.Windows.Forms.CheckState.Checked Then
			' RTS is held high while DTR is held for 16 ResetTimer ticks and released for 11; RTS
			' is dropped afterwards.
			SerialPort1.RtsEnable = True
			SerialPort1.DtrEnable = True
			ResetCurrentTimer = 0
			ResetMaxTimer = 15
			ResetTimeOut = False
			Do
				System.Windows.Forms.Application.DoEvents()
			Loop Until ResetTimeOut
			SerialPort1.DtrEnable = False
			ResetCurrentTimer = 0
			ResetMaxTimer = 10
			ResetTimeOut = False
			Do
				System.Windows.Forms.Application.DoEvents()
			Loop Until ResetTimeOut
			SerialPort1.RtsEnable = False
		Else
			' Without the control lines the user resets the board by hand before the handshake.
			RetVal = MsgBox("Please reset your target board now and then press OK!", CShort(MsgBoxStyle.OkOnly), "Ethernet Flash Utility - Reset Message")
		End If
		' End of Reset Target Board
		On Error GoTo SyncError
		' Every flag is set, so the whole buffer counts as not yet programmed on this board.
		For Regs = 0 To MaxFlash - 1
			BufferChange(Regs) = True
		Next Regs
		OperationOK = CommSyncOut("?")
		Regs = 0
		Do While ReadSTR <> "Synchronized" & vbCrLf And Regs < 150
			Regs = Regs + 1
		Loop
		If OperationOK And ReadSTR = "Synchronized" & vbCrLf Then OperationOK = CommOut("Synchronized" & vbCrLf) Else GoTo SyncError
		If OperationOK Then OperationOK = ReadCrLf() Else GoTo SyncError
		If OperationOK And ReadSTR = "OK" & vbCrLf Then OperationOK = CommOut(Trim(Str(Val(XTAL_Freq.Text))) & vbCrLf) Else GoTo SyncError
		If OperationOK Then OperationOK = ReadCrLf() Else GoTo SyncError
		If OperationOK And ReadSTR = "OK" & vbCrLf Then OperationOK = CommOut("U 23130" & vbCrLf) Else GoTo SyncError
		If OperationOK Then OperationOK = ReadCrLf() Else GoTo SyncError
		If ReadSTR = "0" & vbCrLf Then Serial_Init = OperationOK Else GoTo SyncError
		Exit Function
SyncError:
		RetVal = MsgBox("Cannot communicate with test board!", MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		If SerialPort1.IsOpen Then SerialPort1.Close()
		Serial_Init = False
		Exit Function
InitialError:
		RetVal = MsgBox("Cannot open COM port!", MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		If SerialPort1.IsOpen Then SerialPort1.Close()
		Serial_Init = False
	End Function
#End Region

	' THIS IS FOR NETWORK INTERFACE
#Region "Network"
	' What the network link has received and ReadCrLf has not read yet. The receive callback runs
	' on another thread, so both sides lock it.
	Dim NetworkInput As New System.Text.StringBuilder

	''' <summary>
	''' Checks the four network fields and says which one is wrong, then opens UDP on Src Port
	''' towards IP Address and Dst Port. Each answer arrives through Callback.
	''' </summary>
	Private Function Network_Init() As Boolean
		' NetworkClose runs first, so no old socket or queued input survives, and a failed field
		' check returns False because Network_Init_Flag stays cleared.
		Dim RetVal As Short
		NetworkClose()
		If Not CheckMAC() Then
			RetVal = MsgBox("Please enter a valid MAC address!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
		ElseIf Not CheckIP() Then
			RetVal = MsgBox("Please enter a valid IP address!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
		ElseIf Not CheckPortDest() Then
			RetVal = MsgBox("Please enter a valid destination port!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
		ElseIf Not CheckPortSource() Then
			RetVal = MsgBox("Please enter a valid source port!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
		Else
			On Error GoTo InitialError
			' Binding to Src Port and connecting lets NetworkOut send without naming the
			' destination; failures here, such as a port already in use, go to InitialError.
			UDP = New System.Net.Sockets.UdpClient(CInt(Port_Source.Text))
			UDP.Connect(IP_Address.Text, CInt(Port_Address.Text))
			' UDP is passed as the async state so NetworkReceive continues on the same socket.
			Callback = New System.AsyncCallback(AddressOf NetworkReceive)
			state = UDP
			UDP.BeginReceive(Callback, state)
			Network_Init_Flag = True
		End If
		Network_Init = Network_Init_Flag
		Exit Function
InitialError:
		RetVal = MsgBox("Cannot open network port!", MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		NetworkClose()
		Network_Init = False
	End Function

	' Each datagram is added to NetworkInput and the next one is awaited on the same socket; a
	' closed socket ends the chain.
	Private Sub NetworkReceive(ByVal Result As System.IAsyncResult)
		Dim Link As System.Net.Sockets.UdpClient = Result.AsyncState
		Try
			' EndReceive fills Target with the sender of the datagram.
			Dim Data() As Byte = Link.EndReceive(Result, Target)
			SyncLock NetworkInput
				' ASCII decoding turns any byte above 127 into "?".
				NetworkInput.Append(System.Text.Encoding.ASCII.GetString(Data))
			End SyncLock
			' Only one receive is pending at a time, so datagrams are appended in arrival order.
			Link.BeginReceive(Callback, Link)
		Catch ex As Exception
		End Try
	End Sub

	' Data send via Network, one line a datagram; the board does not echo it
	Private Function NetworkOut(ByRef SendString As String) As Boolean
		On Error GoTo SendError
		Dim Data() As Byte = System.Text.Encoding.ASCII.GetBytes(SendString)
		' Success means the whole string went out in one datagram; with no socket the call raises
		' an error and SendError returns False.
		NetworkOut = (UDP.Send(Data, Data.Length) = Data.Length)
		If Logging.CheckState = System.Windows.Forms.CheckState.Checked Then
			' Unlike the serial helpers, the log shows the outgoing text here, as there is no echo
			' to read.
			DeWin.Text = Microsoft.VisualBasic.Right(DeWin.Text & SendString, 16383)
			DeWin.SelectionStart = Len(DeWin.Text)
		End If
		Exit Function
SendError:
		NetworkOut = False
	End Function

	Private Sub NetworkClose()
		If Not UDP Is Nothing Then UDP.Close()
		UDP = Nothing
		Network_Init_Flag = False
		' Cleared under the lock because NetworkReceive appends from another thread; leftover
		' replies would otherwise be read as answers in the next session.
		SyncLock NetworkInput
			NetworkInput.Length = 0
		End SyncLock
	End Sub

	''' <summary>
	''' ReadCrLf's next input: one character from the serial port or from what the network link
	''' has received, or "" when nothing waits, so that two answers never merge into one ReadSTR.
	''' </summary>
	Private Function GetNextInput() As String
		GetNextInput = ""
		If Serial.Checked Then
			' BytesToRead is checked so ReadChar never blocks here and the ReadCrLf loop keeps
			' watching TimeOut.
			If SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then GetNextInput = Convert.ToChar(SerialPort1.ReadChar())
		Else
			' Any state other than Serial reads the network queue; the first character is taken
			' and removed under the lock.
			SyncLock NetworkInput
				If NetworkInput.Length > 0 Then
					GetNextInput = NetworkInput.Chars(0)
					NetworkInput.Remove(0, 1)
				End If
			End SyncLock
		End If
	End Function
#End Region

#End Region

End Class
