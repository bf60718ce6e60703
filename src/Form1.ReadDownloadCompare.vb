' Talks to the target board over a line-based text protocol in order to identify the part, read
' flash or RAM back into the shared start buffers, and compare a loaded hex file against flash.
' Each exchange sends a command with CommOut, and ReadCrLf leaves each reply line in ReadSTR; a
' first reply of "0" plus CrLf means success. Any read or compare that touches addresses below 64
' calls MapVectors(1) first and MapVectors(0) afterwards. Failures jump to a handler that calls
' CommClose and returns False, so the next operation must reopen the link with CommOpen.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Sends K, expects "0" and then two value lines, and joins them into Loader_ID. It then sends
	''' J, expects "0" and one line holding the decimal part ID. Trim removes only spaces, so each
	''' reply still ends in CrLf, and Left(..., Len - 2) strips those two characters.
	''' </summary>
	Private Function ReadPart() As Boolean
		
		On Error GoTo ErrHandler
		
		Dim code, Block As Short
		Dim OK As Boolean
		
		OK = CommOut("K" & vbCrLf)
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ErrHandler
		End If
		
		' The first reply line is a status code. Anything other than exactly "0" plus CrLf is
		' handled as a communication failure.
		If OK And ReadSTR = "0" & vbCrLf Then
			OK = ReadCrLf
		Else
			GoTo ErrHandler
		End If
		
		ReadSTR = Trim(ReadSTR)
		Loader_ID.Text = Strings.Left(ReadSTR, Len(ReadSTR) - 2)
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ErrHandler
		End If
		
		ReadSTR = Trim(ReadSTR)
		' The second line goes in front of the first, so replies "5" and then "12" show as "12.5".
		Loader_ID.Text = Strings.Left(ReadSTR, Len(ReadSTR) - 2) & "." & Loader_ID.Text
		
		If OK Then
			OK = CommOut("J" & vbCrLf)
		Else
			GoTo ErrHandler
		End If
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ErrHandler
		End If
		
		If OK And ReadSTR = "0" & vbCrLf Then
			OK = ReadCrLf
		Else
			GoTo ErrHandler
		End If
		
		ReadSTR = Trim(ReadSTR)
		PartID.Text = Strings.Left(ReadSTR, Len(ReadSTR) - 2)

		
		' The ID text must match exactly, and two different IDs show the same name. A known ID
		' locks the Device box. An unknown ID shows an error and unlocks the box for a manual
		' choice, yet ReadPart still returns True.
		Select Case PartID.Text
			Case "4293984050" 'LPC2106
				Device.Text = "LPC2106"
				Device.Enabled = False
			Case "4293984034" 'LPC2105
				Device.Text = "LPC2105"
				Device.Enabled = False
			Case "4293984018" 'LPC2104
				Device.Text = "LPC2104"
				Device.Enabled = False
			Case "16908050" 'LPC2114
				Device.Text = "LPC2114"
				Device.Enabled = False
			Case "33685266" 'LPC2119
				Device.Text = "LPC2119"
				Device.Enabled = False
			Case "16908051" 'LPC2124
				Device.Text = "LPC2124"
				Device.Enabled = False
			Case "33685267" 'LPC2129
				Device.Text = "LPC2129"
				Device.Enabled = False
			Case "196353" 'LPC2131
				Device.Text = "LPC2131"
				Device.Enabled = False
			Case "196369" 'LPC2132
				Device.Text = "LPC2132"
				Device.Enabled = False
			Case "196370" 'LPC2134
				Device.Text = "LPC2134"
				Device.Enabled = False
			Case "196387" 'LPC2136
				Device.Text = "LPC2136"
				Device.Enabled = False
			Case "4294115109"
				Device.Text = "LPC2138"
				Device.Enabled = False
			Case "196389"
				Device.Text = "LPC2138"
				Device.Enabled = False
			Case "67305217" 'LPC2141
				Device.Text = "LPC2141"
				Device.Enabled = False
			Case "67305233" 'LPC2142
				Device.Text = "LPC2142"
				Device.Enabled = False
			Case "67305234" 'LPC2144
				Device.Text = "LPC2144"
				Device.Enabled = False
			Case "67305251" 'LPC2146
				Device.Text = "LPC2146"
				Device.Enabled = False
			Case "67305253" 'LPC2148
				Device.Text = "LPC2148"
				Device.Enabled = False
			Case "327441" ' LPC2103/2/1
				Device.Text = "LPC2103/2/1"
				Device.Enabled = False
			Case "50462483" ' LPC2194
				Device.Text = "LPC2194"
				Device.Enabled = False
			Case "67239698" 'LPC2212
				Device.Text = "LPC2212"
				Device.Enabled = False
			Case "100794131" 'LPC2214
				Device.Text = "LPC2214"
				Device.Enabled = False
			Case "67239699" 'LPC2292
				Device.Text = "LPC2292"
				Device.Enabled = False
			Case "84016915" 'LPC2294
				Device.Text = "LPC2294"
				Device.Enabled = False
			Case "33685249" ' LPC2109
				Device.Text = "LPC2109"
				Device.Enabled = False
				
				'Add new devices for LPC5131 test chip, 09/29/2006
			Case "369164066" ' LPC2362
				Device.Text = "LPC2362"
				Device.Enabled = False
			Case "369162498" ' LPC2364
				Device.Text = "LPC2364"
				Device.Enabled = False
			Case "369158179" ' LPC2365
				Device.Text = "LPC2365"
				Device.Enabled = False
			Case "369162531" ' LPC2366
				Device.Text = "LPC2366"
				Device.Enabled = False
			Case "369158181" ' LPC2367
				Device.Text = "LPC2367" 'fixed display
				Device.Enabled = False
			Case "369162533" ' LPC2368
				Device.Text = "LPC2368"
				Device.Enabled = False
			Case "402716981" ' LPC2387
				Device.Text = "LPC2387"
				Device.Enabled = False
			Case "385935397" ' LPC2377
				Device.Text = "LPC2377"
				Device.Enabled = False
			Case "385940773" ' LPC2378
				Device.Text = "LPC2378"
				Device.Enabled = False
			Case "402718517" ' LPC2388
				Device.Text = "LPC2388"
				Device.Enabled = False
			Case "352386869" ' LPC2458
				Device.Text = "LPC2458"
				Device.Enabled = False
			Case "369164081" ' LPC2460
				Device.Text = "LPC2460"
				Device.Enabled = False
			Case "369164085" ' LPC2468
				Device.Text = "LPC2468"
				Device.Enabled = False
			Case "386006833" ' LPC2470
				Device.Text = "LPC2470"
				Device.Enabled = False
			Case "386006837" ' LPC2478
				Device.Text = "LPC2478"
				Device.Enabled = False
				
			Case Else
				code = MsgBox("Type not supported!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
				Device.Enabled = True
		End Select
		
		ReadPart = OK
		Exit Function
		
' Reached on any failed send or unexpected reply, and on runtime errors through On Error. The link
' is closed here.
ErrHandler: 
		
		StatusBarLabel.Text = "Reading of PART ID Failed"
		
		code = MsgBox("Cannot communicate with test board!", MsgBoxStyle.OKOnly & MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		
		CommClose()
		ReadPart = False
		
	End Function
	''' <summary>
	''' The whole form is disabled during the exchange so no second command can start. It is
	''' re-enabled on both outcomes. ReadPart runs only if the link opened.
	''' </summary>
	Private Sub Device_ID_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Device_ID.Click
		Dim OK As Boolean
		
		Me.Enabled = False
		OK = CommOpen
		
		If OK Then
			StatusBarLabel.Text = "Reading Part ID"
			OK = ReadPart
		End If
		
		If OK Then
			StatusBarLabel.Text = "Read Part ID Successfully"
		Else
			StatusBarLabel.Text = "Reading of PART ID Failed"
		End If
		
		Me.Enabled = True
	End Sub
	
	''' <summary>
	''' Writes a fixed 24-byte routine into RAMBuffer starting at index 4608, places MemCode as its
	''' fifth byte, and flags those bytes as changed. It then uploads them to RAM address
	''' &amp;H40001200 and starts them with the G command. Index 4608 is &amp;H40001200 minus the
	''' &amp;H40000000 base given to UploadRAM. Callers pass 1 before reading low addresses and 0
	''' afterwards.
	''' </summary>
	Private Function MapVectors(ByRef MemCode As Byte) As Boolean
		
		On Error GoTo ISPErrorHandler
		
		Dim OK As Boolean
		Dim ReadOK As Boolean
		Dim i As Integer
		
		Dim Bar As ProgressBar
		
		start.RAMBuffer(4608) = &HC
		start.RAMBuffer(4609) = 0
		start.RAMBuffer(4610) = &H9F
		start.RAMBuffer(4611) = &HE5
		start.RAMBuffer(4612) = MemCode
		start.RAMBuffer(4613) = &H10
		start.RAMBuffer(4614) = &HA0
		start.RAMBuffer(4615) = &HE3
		start.RAMBuffer(4616) = 0
		start.RAMBuffer(4617) = &H10
		start.RAMBuffer(4618) = &H80
		start.RAMBuffer(4619) = &HE5
		start.RAMBuffer(4620) = &HE
		start.RAMBuffer(4621) = &HE0
		start.RAMBuffer(4622) = &H81
		start.RAMBuffer(4623) = &HE1
		start.RAMBuffer(4624) = &H1E
		start.RAMBuffer(4625) = &HFF
		start.RAMBuffer(4626) = &H2F
		start.RAMBuffer(4627) = &HE1
		start.RAMBuffer(4628) = &H40
		start.RAMBuffer(4629) = &HC0
		start.RAMBuffer(4630) = &H1F
		start.RAMBuffer(4631) = &HE0
		
' download 24 bytes for mapping
		For i = 4608 To 4631
			start.RAMBufferChange(i) = True
		Next i
		
		OK = CommOpen
		
		If OK Then
			OK = UploadRAM(&H40001200, 24, StatusBar1, Bar, &H40000000, start.RAMBuffer, start.RAMBufferChange, False)
		Else
			GoTo ISPErrorHandler
		End If
		
		If OK Then
			OK = CommOut("G " & Trim(Str(&H40001200)) & " A" & vbCrLf)
		End If
		
		If OK Then
			' The reply to G is read into ReadOK but never checked, so the result depends only on
			' whether the send succeeded.
			ReadOK = ReadCrLf
		Else
			GoTo ISPErrorHandler
		End If
		
		MapVectors = OK
		Exit Function
		
' Unlike the other handlers, this one shows no message box.
ISPErrorHandler: 
		
		StatusBarLabel.Text = "Mapping of Vectors Failed"
		
		CommClose()
		MapVectors = False
		
	End Function
	
	
	''' <summary>
	''' Sends "R start length" and receives the range as UUencoded lines of up to 45 bytes. Each
	''' line is decoded into tBuffer at index address minus Offset, and the matching tBufferChange
	''' flags are cleared. After every 20 lines the device sends the byte sum of that block. The
	''' tool answers OK on a match, or RESEND on a mismatch and rewinds to the block start; it gives
	''' up after more than five retries in a row. One final checksum covers the lines after the last
	''' full block.
	''' </summary>
	Private Function DownloadM(ByRef start As Integer, ByRef Length As Integer, ByRef Offset As Integer, ByRef tBuffer() As Byte, ByRef tBufferChange() As Boolean, ByRef Bar As ProgressBar, ByRef Status As StatusStrip) As Boolean
		
		On Error GoTo ISPErrorHandler
		
		Dim i, last_i, j As Integer
		Dim ByteCNT, LineBytes As Byte
		Dim OK As Boolean
		Dim ByteCNTCheckSum As Integer 'additional byte count check sum for each ISP command
		Dim ActualCheckSum As Integer
		
		Dim SerialInput As Integer
		Dim code As Short
		
		Dim Retry As Short
		Dim RetryFlag As Boolean = True
        Retry = 0
        ByteCNTCheckSum = 0
        ByteCNT = 0

        OK = CommOut("R " & Trim(Str(start)) & " " & Trim(Str(Length)) & vbCrLf)
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ISPErrorHandler
		End If
		
		'Checking  "0"
		If OK And ReadSTR = "0" & vbCrLf Then
			Dim last_start As Integer = start
			' Steps one line at a time. For example, start 64 with Length 136 gives i = 64, 109,
			' 154 and 199, and the last line holds 1 byte.
			For i = start To start + Length - 1 Step 45
				
				'20 * 15 byte UUDecode then read checksum
				'ByteCNT will increment 1 for every loop
				If ByteCNT = 20 Then
					ByteCNT = 0
					
					If OK Then
						OK = ReadCrLf
					Else
						Exit For
					End If
					
					If OK Then
						If CInt(ReadSTR) <> ByteCNTCheckSum Then
							Retry = Retry + 1
							RetryFlag = False
							' last_start moves forward only when a block's checksum matches, so a
							' rejected block is requested again from its first address.
							i = last_start
							Status.Text = "Receiving Corrupted Data Again"
							'only retry 5 times
							If Retry > 5 Then
								Exit For
							End If
						Else
							Retry = 0
							RetryFlag = True
							last_start = i
							Status.Text = "Receiving Data from Device"
						End If
					End If
					
					ByteCNTCheckSum = 0
					
					If RetryFlag = True Then
						' OK "sync" after 20 lines of 15 bytes
						If OK Then
							OK = CommOut("OK" & vbCrLf)
						Else
							GoTo ISPErrorHandler
						End If
					Else
						If OK Then
							OK = CommOut("RESEND" & vbCrLf)
						Else
							GoTo ISPErrorHandler
						End If
					End If
				End If
				
				' The expected size of this line is 45, except at the tail, where start + Length -
				' i is less than 45.
				If start + Length - i < 45 Then
					LineBytes = start + Length - i
				Else
					LineBytes = 45
				End If
				
				' Progress is counted in 4-byte words relative to Offset, matching the Minimum and
				' Maximum set by ReadFlash2Buffer and ReadRAM2Buffer.
				Bar.Value = (i - Offset) / 4
				
				'reading data
				If OK Then
					OK = ReadCrLf
				Else
					Exit For
				End If
				
				If OK Then
          OK = UUDecode(ReadSTR, (i - Offset), SerialInput, tBuffer)
				End If
				
				' If the decoded count differs from the expected size, the whole read is aborted
				' rather than retried. The OK check after the loop then sends control to the
				' handler.
				If SerialInput <> LineBytes Then
					OK = False
					Exit For
				End If
				
				' The sum of this line's bytes, added to the running block total that is compared
				' with the device's checksum line.
				ActualCheckSum = 0
				For j = i To i + LineBytes - 1
					ActualCheckSum = ActualCheckSum + tBuffer(j - Offset)
					tBufferChange(j - Offset) = False
				Next j
				
				'calculate check sum of each set
				ByteCNTCheckSum = ByteCNTCheckSum + ActualCheckSum
				ByteCNT = ByteCNT + 1
			Next i
			
			'Finally calculate the check sum
			If OK Then
				OK = ReadCrLf
			Else
				GoTo ISPErrorHandler
			End If
			
			If OK Then
				' If the reply is not numeric, CInt raises a runtime error, and On Error routes it
				' to the handler.
				If CInt(ReadSTR) <> ByteCNTCheckSum Then
					OK = False
					GoTo ISPErrorHandler
				End If
			End If
			
			ByteCNTCheckSum = 0
			
			If OK Then
				OK = CommOut("OK" & vbCrLf)
			Else
				GoTo ISPErrorHandler
			End If
			
		Else
			GoTo ISPErrorHandler
		End If
		
		If OK Then
			DownloadM = True
		Else
			GoTo ISPErrorHandler
		End If
		
		Status.Text = "Memory Download Succeeded"
		
		Exit Function
		
ISPErrorHandler: 
		
		Status.Text = "Memory Download Failed"
		
		code = MsgBox("Cannot communicate with test board!", MsgBoxStyle.OKOnly & MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		
		CommClose()
		DownloadM = False
		
	End Function
	''' <summary>
	''' Reads below address 64 go through with the vectors mapped by MapVectors(1). The rest are
	''' read after MapVectors(0). With start 0 and Length 200, the first read covers 64 bytes from 0
	''' and the second covers 136 bytes from 64. A range that ends below 64 needs no second read.
	''' </summary>
	Private Function DownloadMemory(ByRef start As Integer, ByRef Length As Integer, ByRef Offset As Integer, ByRef tBuffer() As Byte, ByRef tBufferChange() As Boolean, ByRef Bar As ProgressBar, ByRef Status As StatusStrip) As Boolean
		Dim ByteCNTCheckSum As Integer
		Dim Length1 As Integer
		Dim OK As Boolean
		
		If start < 64 Then
			OK = MapVectors(1)
			' Length1 is the part of the range at or below address 63. For example, start 10 with
			' Length 100 gives Length1 54, then a second read of 46 bytes from 64.
			If start + Length - 1 > 63 Then
				Length1 = 63 - start + 1
			Else
				Length1 = Length
			End If
			If OK Then
				OK = DownloadM(start, Length1, Offset, tBuffer, tBufferChange, Bar, Status)
			End If
			If OK Then
				OK = MapVectors(0)
			End If
			If OK And Length > Length1 Then
				OK = DownloadM(64, Length - Length1, Offset, tBuffer, tBufferChange, Bar, Status)
			End If
		Else
			OK = DownloadM(start, Length, Offset, tBuffer, tBufferChange, Bar, Status)
		End If
		
		DownloadMemory = OK
		
	End Function
	
	''' <summary>
	''' Reads flash from MinAdd through MaxAdd inclusive into start.Buffer with offset 0, so buffer
	''' indexes equal addresses. If MaxAdd is not positive, nothing is read and the result reflects
	''' only CommOpen.
	''' </summary>
	Public Function ReadFlash2Buffer(ByRef BarLabel As Label, ByRef Bar As ProgressBar, ByRef Status As StatusStrip)
		Dim OK As Boolean
		
		OK = CommOpen
		If OK And start.MaxAdd > 0 Then
			Bar.Maximum = start.MaxAdd / 4
			Bar.Minimum = start.MinAdd / 4
			Bar.Value = start.MinAdd / 4
			BarLabel.Visible = True
			Bar.Visible = True
			OK = DownloadMemory(start.MinAdd, start.MaxAdd - start.MinAdd + 1, 0, start.Buffer, start.BufferChange, Bar, Status)
			Bar.Value = start.MaxAdd / 4
			BarLabel.Visible = False
			Bar.Visible = False
		End If
		
		ReadFlash2Buffer = OK
		
	End Function
	
	''' <summary>
	''' Works like ReadFlash2Buffer but for RAM. The &amp;H40000000 offset turns absolute addresses
	''' into RAMBuffer indexes, so MinRAMAdd &amp;H40000100 lands at index 256. Nothing is read
	''' unless MaxRAMAdd is above that base.
	''' </summary>
	Public Function ReadRAM2Buffer(ByRef BarLabel As Label, ByRef Bar As ProgressBar, ByRef Status As StatusStrip)
		Dim OK As Boolean
		
		OK = CommOpen
		If OK And start.MaxRAMAdd > &H40000000 Then
			Bar.Maximum = (start.MaxRAMAdd - &H40000000) / 4
			Bar.Minimum = (start.MinRAMAdd - &H40000000) / 4
			Bar.Value = (start.MinRAMAdd - &H40000000) / 4
			BarLabel.Visible = True
			Bar.Visible = True
			OK = DownloadMemory(start.MinRAMAdd, start.MaxRAMAdd - start.MinRAMAdd + 1, &H40000000, start.RAMBuffer, start.RAMBufferChange, Bar, Status)
			Bar.Value = (start.MaxRAMAdd - &H40000000) / 4
			BarLabel.Visible = False
			Bar.Visible = False
		End If
		
		ReadRAM2Buffer = OK
		
	End Function
	
	''' <summary>
	''' Returns the RAM base address the M command uses for the selected link type, or 0 when
	''' neither option is checked.
	''' </summary>
	Private Function RAM_Offset_start() As Integer
		If (Serial.Checked = True) Then
			RAM_Offset_start = SERIAL_RAM_OFFSET 'Serial,USB base ram address
		ElseIf (Network.Checked = True) Then
			RAM_Offset_start = NETWORK_RAM_OFFSET 'Network
		Else
			RAM_Offset_start = 0
		End If
	End Function
	
	''' <summary>
	''' Sends "M flashAddress ramAddress length" to compare a flash range with the copy that
	''' UploadRAMPreCopy staged in RAM. A "0" reply clears BufferChange across the range and returns
	''' True. Any other status reads two more lines and returns False.
	''' </summary>
	Private Function CompareRAM(ByRef start As Integer, ByRef Length As Integer, ByRef Status As StatusStrip) As Boolean
		
		On Error GoTo ISPErrorHandler
		
		Dim SerialInput, code As Short
		Dim start_temp, start_temp1, j As Integer
		Dim ByteCNT As Byte
		Dim OK As Boolean
		Dim Retry As Integer
		Dim Bar As ProgressBar
		
		OK = True
		If start < 64 Then
			OK = MapVectors(1)
		End If
		
		' The RAM address is the link base plus start's offset inside its 4096-byte block. For
		' example, start 5000 gives start_temp 4096 and start_temp1 904.
		start_temp = Int(start / 4096) * 4096
		start_temp1 = start - start_temp
		
		If OK Then
			OK = CommOut("M " & Trim(Str(start)) & " " & Trim(Str(RAM_Offset_start() + start_temp1)) & " " & Trim(Str(Length)) & vbCrLf)
		End If
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ISPErrorHandler
		End If
		
		If OK Then
			If ReadSTR = "0" & vbCrLf Then
				'do nothing
			Else
				GoTo NextStep
			End If
		Else
			GoTo ISPErrorHandler
		End If
		
		If start < 64 Then
			If OK Then
				OK = MapVectors(0)
			End If
		End If
		
		If OK Then
			For j = start To start + Length - 1
				BufferChange(j) = False
			Next j
		End If
		
		CompareRAM = OK
		Exit Function
		
NextStep: 
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ISPErrorHandler
		End If
		
		If OK Then
			OK = ReadCrLf
		Else
			GoTo ISPErrorHandler
		End If
		
		CompareRAM = False
		Status.Text = "Compare of RAM to Flash Succeeded"
		Exit Function
		
ISPErrorHandler: 
		
		Status.Text = "Compare of RAM to Flash Failed"
		
		code = MsgBox("Cannot communicate with test board!", MsgBoxStyle.OKOnly & MsgBoxStyle.Critical, "Ethernet Flash Utility - Hardware Problem")
		
		CommClose()
		CompareRAM = False
		
	End Function
	
	''' <summary>
	''' Loads the hex file into start.Buffer and runs CalcArmVector. It then walks the loaded range
	''' one 4096-byte block at a time, copying each block to RAM with UploadRAMPreCopy and comparing
	''' it with flash through CompareRAM. The first failure stops the loop, and a message box
	''' reports the overall result.
	''' </summary>
	Private Sub Compare_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Compare.Click
		Dim i, j As Short
		Dim StartAddr, Length As Integer
		Dim temp, TempS, tempE As Byte
        Dim code As Short
        Dim tempOffset As Integer = 0

        Dim OK As Boolean
		
		Me.Enabled = False
		
		OK = CommOpen
		
		If OK Then
			StatusBarLabel.Text = "Loading HEX File"
			OK = LoadHex(Hex_File_Name.Text, False, start.Buffer, start.BufferChange, False, StatusBar1, tempOffset)
		End If
		
		' These are the block indexes of the lowest and highest loaded addresses, and they bound
		' the block loop below.
		tempE = Int(start.MaxAdd / 4096)
		TempS = Int(start.MinAdd / 4096)
		
        If OK Then
            StatusBarLabel.Text = "Uploading to LPC23xx / LPC24xx RAM and Comparing to Flash Memory"

            ProgressBar1b.Maximum = start.MaxAdd / 4
            ProgressBar1b.Minimum = 0
            ProgressBar1b.Value = 0


			Label2.Visible = True
			ProgressBar1b.Visible = True
			
			If OK Then
				StatusBarLabel.Text = "Calculating LPC23xx / LPC24xx Start Checksum Vector"
				' Runs once before the block loop. If it fails, OK is False and the loop exits on
				' its first pass.
				OK = CalcArmVector(StatusBar1)
			End If

            ' With MinAdd 100 and MaxAdd 9000, the blocks are 100 with length 3996, 4096 with
            ' length 4096, and 8192 with length 809. The first block starts at MinAdd and the last
            ' ends at MaxAdd.
            For temp = TempS To tempE
                If OK Then
                    If temp = tempE Then
                        If temp = TempS Then
                            StartAddr = start.MinAdd
                            Length = start.MaxAdd - start.MinAdd + 1
                        Else
                            StartAddr = temp * 4096
                            Length = start.MaxAdd - temp * 4096 + 1
                        End If
                    Else
                        If temp = TempS Then
                            StartAddr = start.MinAdd
                            Length = (temp + 1) * 4096 - start.MinAdd
                        Else
                            StartAddr = temp * 4096
                            Length = 4096
                        End If
                    End If
                    'copy data to RAM only
                    OK = UploadRAMPreCopy(StartAddr, Length, StatusBar1, ProgressBar1b)
                Else
                    Exit For
                End If

                'comparing RAM to Flash
                If OK Then
                    OK = CompareRAM(StartAddr, Length, StatusBar1)
                Else
                    Exit For
                End If
            Next temp

            ' The bar is set to full even when the loop stopped early, just before it is hidden.
            ProgressBar1b.Value = start.MaxAdd / 4
            Label2.Visible = False
            ProgressBar1b.Visible = False
        End If
		
		If OK Then
			StatusBarLabel.Text = "File Compare Successfully Completed"
			code = MsgBox("File compare passed!", MsgBoxStyle.OKOnly, "Ethernet Flash Utility - Compare Result")
		Else
			StatusBarLabel.Text = "File Compare Failed"
			code = MsgBox("File compare failed!", MsgBoxStyle.Exclamation, "Ethernet Flash Utility - Compare Result")
		End If
		
		Me.Enabled = True
	End Sub

End Class
