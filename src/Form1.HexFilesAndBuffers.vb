' Reads Intel HEX files into the flash or RAM image buffers held on the start object, writes those
' buffers back out as HEX, fills address ranges, converts byte runs to and from uuencoded text
' lines, and patches the flash vector checksum word. Flash buffer indexes equal addresses, while
' RAM buffer indexes are addresses minus &H40000000, and each public wrapper passes the matching
' buffer, change flags and base. LoadHex stores the loaded span in start.MinAdd/MaxAdd or
' MinRAMAdd/MaxRAMAdd, which the save wrappers later read as the range to write. Loading and
' saving both use file number 1.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Parses every record of FileName into tBuffer, marks touched bytes in tBufferChange, and
	''' returns False after a single error message on any malformed record, bad checksum, conversion
	''' error or out-of-range index. RunAdd is overwritten only by a type 3 or type 5 record.
	''' </summary>
	Private Function LoadHex(ByRef FileName As String, ByRef CheckFile As Boolean, ByRef tBuffer() As Byte, ByRef tBufferChange() As Boolean, ByRef RAM As Boolean, ByRef Status As System.Windows.Forms.StatusStrip, ByRef RunAdd As Integer) As Boolean
		Dim AddCalc, AdOffset, MinAddress, MaxAddress As Integer
		Dim RunAddChange As Boolean
		Dim Length As Integer
		Dim InputRecord As String
		Dim tByte, ByteCount As Byte
		Dim CheckSum As Short
		Dim FoundEOF, Address0 As Boolean
		Dim i As Integer
		Dim UpFlag As Byte
		Dim Answer As Short
		Dim ReturnValue As Boolean
		Dim MemStart, MemSize As Integer
		
		' RAM images are addressed from &H40000000 and flash images from 0, so every buffer index
		' below is AdOffset minus MemStart.
		If RAM = True Then
			MemSize = start.RAMSize
			MemStart = &H40000000
		Else
			MemSize = start.MaxSize
			MemStart = 0
		End If
		
		Address0 = False ' no address 0 yet
		RunAddChange = False
		FoundEOF = False ' no EOF yet
		AddCalc = 0 ' next free store in chip
		' The two bounds start inverted, so the first data record sets both. With no in-range data
		' record they stay inverted and are stored that way.
		MaxAddress = MemStart
		MinAddress = MemSize - 1 + MemStart
		
		' The whole image is reset to erased &HFF and marked changed before the file is opened, so
		' the old contents are lost even when the load fails.
		For i = 0 To MemSize - 1
			tBuffer(i) = &HFFs
			tBufferChange(i) = True
		Next i
		
		' Any runtime error from here on, such as CByte on non-hex text or an index past the
		' buffer, jumps to LoadError.
		On Error GoTo LoadError
		FileOpen(1, FileName, OpenMode.Input) ' hex file format records:
		' :10 2345 00 0102030405060708090A0B0C0D0E0F 78
		' : = startcode, 10= 10 bytes, 2345=load address
		' 00 - 0A = databytes count, 78= CheckSum
		Do Until EOF(1)
			InputRecord = LineInput(1)
			If Len(Trim(InputRecord)) > 0 Then
				If Microsoft.VisualBasic.Left(InputRecord, 1) <> ":" Then
					GoTo LoadError
				End If
				' Every record field is two hex digits per byte at fixed positions: count at 2,
				' address at 4, type at 8, data from 10.
				ByteCount = CByte("&H" & Mid(InputRecord, 2, 2))
				' Each record must be exactly 11 + 2 × count characters long. For example, a count
				' of &H10 (16) needs 43 characters.
				If (ByteCount + 1) * 2 + 9 <> Len(InputRecord) Then
					GoTo LoadError
				End If
				CheckSum = ByteCount
				UpFlag = CByte("&H" & Mid(InputRecord, 8, 2))
				CheckSum = (CheckSum + UpFlag) Mod 256
				' Only record types 0 to 5 are accepted, and any record after the end-of-file
				' record fails the load.
				If Not (UpFlag >= 0 And UpFlag <= 5) Or FoundEOF Then
					GoTo LoadError
				End If
				If UpFlag = 0 Then
					' AddCalc holds the base from the last type 2 or type 4 record. For example,
					' after ":020000040001F9" a data address of &H0010 becomes &H10010.
					AdOffset = AddCalc + CInt("&H" & Mid(InputRecord, 4, 4)) ' address work out
					' The record is stored only if it lies wholly inside the image. The test
					' allows a record that ends exactly at the last byte.
					If Not (AdOffset + ByteCount - MemStart > MemSize Or AdOffset - MemStart < 0) Then
						CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 4, 2))) Mod 256
						CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 6, 2))) Mod 256
						If AdOffset + ByteCount - 1 > MaxAddress Then
							MaxAddress = AdOffset + ByteCount - 1
						End If
						If AdOffset < MinAddress Then
							MinAddress = AdOffset
						End If
						For i = 0 To ByteCount - 1
							tByte = CByte("&H" & Mid(InputRecord, 10 + i * 2, 2))
							tBuffer(AdOffset - MemStart + i) = tByte
							tBufferChange(AdOffset - MemStart + i) = True
							CheckSum = (CheckSum + tByte) Mod 256 ' calculate checksum
						Next i
						CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 10 + ByteCount * 2, 2))) Mod 256
						If CheckSum <> 0 Then
							GoTo LoadError
						End If
					Else
						' An out-of-range record still has its checksum verified, but its bytes
						' are discarded. The warning is shown once per load, and only when
						' CheckFile is set.
						If Address0 = False And CheckFile = True Then
							Address0 = True
							If RAM = True Then
								Answer = MsgBox("Code in HEX file exceeds RAM Limitations!", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Ethernet Flash Utility - WARNING")
							Else
								Answer = MsgBox("Code in HEX file exceeds Flash Limitations!", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Ethernet Flash Utility - WARNING")
							End If
						End If
						CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 4, 2))) Mod 256
						CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 6, 2))) Mod 256
						For i = 0 To ByteCount - 1
							tByte = CByte("&H" & Mid(InputRecord, 10 + i * 2, 2))
							CheckSum = (CheckSum + tByte) Mod 256 ' calculate checksum
						Next i
						CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 10 + ByteCount * 2, 2))) Mod 256
						If CheckSum <> 0 Then
							GoTo LoadError
						End If
					End If
					' Warns at most once per load when a record overlaps &H40000120-&H400001FF or
					' the top 288 bytes of RAM. The record's bytes have already been stored either
					' way.
					If RAM = True And RunAddChange = False Then
						If (AdOffset < &H40000200 And AdOffset + ByteCount > &H40000120) Or (AdOffset + ByteCount + 1 > &H40000000 + start.RAMSize - 288) Then
							Answer = MsgBox("Code in Boot Loader RAM Area (&H40000120 - &H400001FF) or Boot Loader Stack Area (Top 288 Bytes of RAM) will be Ignored!", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Ethernet Flash Utility - WARNING")
							RunAddChange = True
						End If
					End If
				End If
				If UpFlag = 1 Then
					' The end record must match this exact text, with no trailing spaces.
					If InputRecord <> ":00000001FF" Then
						GoTo LoadError
					Else
						FoundEOF = True
					End If
				End If
				If UpFlag = 4 Then
					' Extended linear address: the two data bytes become the upper 16 bits of
					' later data addresses. Its address field must be 0 and its count must be 2.
					AdOffset = CInt("&H" & Mid(InputRecord, 4, 4))
					If AdOffset <> 0 Or ByteCount <> 2 Then
						GoTo LoadError
					End If
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 4, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 6, 2))) Mod 256
					AddCalc = CInt("&H" & Mid(InputRecord, 10, 4)) * 65536
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 10, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 12, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 14, 2))) Mod 256
					If CheckSum <> 0 Then
						GoTo LoadError
					End If
				End If
				
				If UpFlag = 5 Then
					AdOffset = CInt("&H" & Mid(InputRecord, 4, 4))
					If AdOffset <> 0 Or ByteCount <> 4 Then
						GoTo LoadError
					End If
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 4, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 6, 2))) Mod 256
					' Types 3 and 5 both take the eight hex digits as the run address. Their
					' address field must be 0 and their count must be 4.
					RunAdd = CInt("&H" & Mid(InputRecord, 10, 8))
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 10, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 12, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 14, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 16, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 18, 2))) Mod 256
					If CheckSum <> 0 Then
						GoTo LoadError
					End If
				End If
				
				If UpFlag = 3 Then
					AdOffset = CInt("&H" & Mid(InputRecord, 4, 4))
					If AdOffset <> 0 Or ByteCount <> 4 Then
						GoTo LoadError
					End If
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 4, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 6, 2))) Mod 256
					RunAdd = CInt("&H" & Mid(InputRecord, 10, 8))
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 10, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 12, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 14, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 16, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 18, 2))) Mod 256
					If CheckSum <> 0 Then
						GoTo LoadError
					End If
				End If
				
				If UpFlag = 2 Then
					AdOffset = CInt("&H" & Mid(InputRecord, 4, 4))
					If AdOffset <> 0 Or ByteCount <> 2 Then
						GoTo LoadError
					End If
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 4, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 6, 2))) Mod 256
					' Extended segment address: the value is multiplied by 16, so &H1000 gives a
					' base of &H10000.
					AddCalc = CInt("&H" & Mid(InputRecord, 10, 4)) * 16
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 10, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 12, 2))) Mod 256
					CheckSum = (CheckSum + CShort("&H" & Mid(InputRecord, 14, 2))) Mod 256
					If CheckSum <> 0 Then
						GoTo LoadError
					End If
				End If
			End If
		Loop 
		' A file that ends without a type 1 record is rejected.
		If FoundEOF = False Then
			GoTo LoadError
		End If
		
		FileClose(1)
		' Extends MaxAddress so the span is a whole number of 4-byte words. For example, Min 0 and
		' Max 9 give Length 10, so Max becomes 9 + 4 − 2 = 11.
		Length = MaxAddress - MinAddress + 1
		If Length Mod 4 <> 0 Then
			MaxAddress = MaxAddress + 4 - (Length Mod 4)
		End If
		If RAM = True Then
			start.MaxRAMAdd = MaxAddress
			start.MinRAMAdd = MinAddress
		Else
			start.MaxAdd = MaxAddress
			start.MinAdd = MinAddress
		End If
		ReturnValue = True
		Status.Text = "HEX File Loading Succeeded"
		LoadHex = ReturnValue
		Exit Function
		
LoadError: 
		FileClose(1)
		Status.Text = "HEX File Loading Failed"
		Answer = MsgBox("Invalid or unsupported HEX file!", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Ethernet Flash Utility - ERROR MESSAGE")
		LoadHex = False
	End Function
	
	Public Function LoadFlashHex(ByRef FileName As String, ByRef CheckFile As Boolean, ByRef Status As System.Windows.Forms.StatusStrip, ByRef RunAdd As Integer) As Boolean
		Dim ReturnValue As Boolean
		
		' The flash image uses start.Buffer with base address 0.
		ReturnValue = LoadHex(FileName, CheckFile, start.Buffer, start.BufferChange, False, Status, RunAdd)
		LoadFlashHex = ReturnValue
	End Function
	
	Public Function LoadRAMHex(ByRef FileName As String, ByRef CheckFile As Boolean, ByRef Status As System.Windows.Forms.StatusStrip, ByRef RunAdd As Integer) As Boolean
		Dim ReturnValue As Boolean
		
		' The RAM image uses start.RAMBuffer with base &H40000000, so buffer index 0 is address
		' &H40000000.
		ReturnValue = LoadHex(FileName, CheckFile, start.RAMBuffer, start.RAMBufferChange, True, Status, RunAdd)
		LoadRAMHex = ReturnValue
	End Function
	
	''' <summary>
	''' Writes MinAddress to MaxAddress of tBuffer (indexed by address minus MemStart) as Intel HEX
	''' that LoadHex reads back: data records of up to 16 bytes, an extended linear address record
	''' wherever the upper 16 address bits change, and the end record.
	''' </summary>
	Private Function SaveHex(ByRef FileName As String, ByRef tBuffer() As Byte, ByRef MinAddress As Integer, ByRef MaxAddress As Integer, ByRef MemStart As Integer, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		Dim Address, Upper, Count, i As Integer
		Dim Record As String
		Dim Answer As Short
		
		On Error GoTo SaveError
		FileOpen(1, FileName, OpenMode.Output)
		Upper = 0
		Address = MinAddress
		Do While Address <= MaxAddress
			' Upper starts at 0, so no type 04 record is written while addresses stay below
			' &H10000. A RAM image starting at &H40000000 gets ":020000044000BA" first.
			If (Address >> 16 And &HFFFF) <> Upper Then
				Upper = Address >> 16 And &HFFFF
				PrintLine(1, HexRecord("02000004" & Strings.Right("000" & Hex(Upper), 4)))
			End If
			' A record stays inside its 64 KB page.
			Count = Math.Min(Math.Min(16, MaxAddress - Address + 1), &H10000 - (Address And &HFFFF))
			' For example, Address &H4000FFF8 with MaxAddress beyond the page gives Count =
			' min(16, …, &H10000 − &HFFF8) = 8, so the record text begins "08FFF800".
			Record = Strings.Right("0" & Hex(Count), 2) & Strings.Right("000" & Hex(Address And &HFFFF), 4) & "00"
			For i = 0 To Count - 1
				Record = Record & Strings.Right("0" & Hex(tBuffer(Address - MemStart + i)), 2)
			Next i
			PrintLine(1, HexRecord(Record))
			Address = Address + Count
		Loop
		PrintLine(1, ":00000001FF")
		FileClose(1)
		Status.Text = "HEX File Saving Succeeded"
		SaveHex = True
		Exit Function
		
SaveError:
		FileClose(1)
		Status.Text = "HEX File Saving Failed"
		Answer = MsgBox("Cannot save HEX file!", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Ethernet Flash Utility - ERROR MESSAGE")
		SaveHex = False
	End Function
	
	' ":" and the record's hex digits, then the checksum that makes all its bytes sum to 0 mod 256.
	Private Function HexRecord(ByVal Record As String) As String
		Dim Sum, i As Integer
		For i = 1 To Len(Record) - 1 Step 2
			Sum = Sum + CInt("&H" & Mid(Record, i, 2))
		Next i
		' For example, "020000044000" sums to &H46 = 70, so the checksum is 256 − 70 = 186 = &HBA.
		' The outer Mod turns a sum of 0 into "00" instead of "100".
		HexRecord = ":" & Record & Strings.Right("0" & Hex((256 - Sum Mod 256) Mod 256), 2)
	End Function
	
	Public Function SaveFlashBuffer(ByRef FileName As String, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		SaveFlashBuffer = SaveHex(FileName, start.Buffer, start.MinAdd, start.MaxAdd, 0, Status)
	End Function
	
	Public Function SaveRAMBuffer(ByRef FileName As String, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		' The saved range is whatever the last LoadRAMHex stored in MinRAMAdd and MaxRAMAdd.
		SaveRAMBuffer = SaveHex(FileName, start.RAMBuffer, start.MinRAMAdd, start.MaxRAMAdd, &H40000000, Status)
	End Function
	
	''' <summary>
	''' Sets FromAdd to ToAdd of tBuffer (indexed by address minus MemStart) to Value and marks
	''' those bytes changed.
	''' </summary>
	Private Function FillBuffer(ByRef Value As Byte, ByRef FromAdd As Integer, ByRef ToAdd As Integer, ByRef tBuffer() As Byte, ByRef tBufferChange() As Boolean, ByRef MemStart As Integer, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		Dim i As Integer
		' Both ends are inclusive, and FromAdd greater than ToAdd writes nothing. The range is not
		' checked against the buffer size.
		For i = FromAdd - MemStart To ToAdd - MemStart
			tBuffer(i) = Value
			tBufferChange(i) = True
		Next i
		Status.Text = "Buffer Fill Succeeded"
		FillBuffer = True
	End Function
	
	Public Function FillFlashBuffer(ByRef Value As Byte, ByRef FromAdd As Integer, ByRef ToAdd As Integer, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		FillFlashBuffer = FillBuffer(Value, FromAdd, ToAdd, start.Buffer, start.BufferChange, 0, Status)
	End Function
	
	Public Function FillRAMBuffer(ByRef Value As Byte, ByRef FromAdd As Integer, ByRef ToAdd As Integer, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		FillRAMBuffer = FillBuffer(Value, FromAdd, ToAdd, start.RAMBuffer, start.RAMBufferChange, &H40000000, Status)
	End Function
	
	''' <summary>
	''' Encodes Length bytes starting at index start into one uuencoded line: a length character,
	''' then four characters per three bytes. Here start is the integer parameter, not the start
	''' object.
	''' </summary>
	Private Function UUEncode(ByRef start As Integer, ByRef Length As Byte, ByRef tBuffer() As Byte) As String
		Dim Byte0, Byte1, Byte2, Char0, Char1, Char2, Char3, LengthChar As Byte
		Dim OutStr As String
		Dim i As Integer
		
		' A length of 0 is written as character 96 ("`") instead of a space. The same substitution
		' applies to each 6-bit value of 0 below.
		If Length = 0 Then
			LengthChar = 96
		Else
			LengthChar = Length + 32s
		End If
		OutStr = Chr(LengthChar)
		' The last group is padded with zero bytes when Length is not a multiple of 3.
		For i = start To start + Length - 1 Step 3
			If i < start + Length Then
				Byte0 = tBuffer(i)
			Else
				Byte0 = 0
			End If
			If i + 1 < start + Length Then
				Byte1 = tBuffer(i + 1)
			Else
				Byte1 = 0
			End If
			If i + 2 < start + Length Then
				Byte2 = tBuffer(i + 2)
			Else
				Byte2 = 0
			End If
			' Each character is a 6-bit slice plus 32. For example, bytes &H41 &H42 &H43 give the
			' slices 16, 20, 9 and 3, which encode as "04)#".
			Char3 = CShort(Byte2 And &H3F) + 32s
			If Char3 = 32 Then
				Char3 = 96
			End If
			Char2 = (Byte2 And &HC0S) / 64 + (Byte1 And &HFS) * 4 + 32s
			If Char2 = 32 Then
				Char2 = 96
			End If
			Char1 = (Byte1 And &HF0S) / 16 + (Byte0 And &H3S) * 16 + 32s
			If Char1 = 32 Then
				Char1 = 96
			End If
			Char0 = (Byte0 And &HFCs) / 4 + 32s
			If Char0 = 32 Then
				Char0 = 96
			End If
			OutStr = OutStr & Chr(Char0) & Chr(Char1) & Chr(Char2) & Chr(Char3)
		Next i
		UUEncode = OutStr
	End Function
	
	''' <summary>
	''' Decodes one uuencoded line into tBuffer from index start. Length returns the decoded byte
	''' count, and the function returns False on a length mismatch or any error.
	''' </summary>
	Private Function UUDecode(ByRef InputStr As String, ByRef start As Integer, ByRef Length As Integer, ByRef tBuffer() As Byte) As Boolean
		Dim Byte0, Byte1, Byte2, Char0, Char1, Char2, Char3 As Byte
		Dim DecodeLength As Boolean
		Dim RecordLength As Integer
		Dim i As Integer
		
		On Error GoTo DecodeError
		DecodeLength = True
		' Both "`" and a space decode as length 0, and so do the data characters below.
		If Microsoft.VisualBasic.Left(InputStr, 1) = "`" Then
			Length = 0
		Else
			Length = Asc(Microsoft.VisualBasic.Left(InputStr, 1)) - 32
		End If
		
		' Four characters per started group of three bytes. For example, Length 4 gives 4 + 4 = 8
		' characters.
		RecordLength = 4 * Int(Length / 3)
		If Length Mod 3 <> 0 Then
			RecordLength = RecordLength + 4
		End If
		' The line must hold the length character, the encoded groups and exactly two more
		' characters, which are not decoded. On a mismatch the code falls through to DecodeError
		' and returns False.
		If Len(InputStr) <> RecordLength + 3 Then
			DecodeLength = False
		Else
			For i = 0 To RecordLength - 1 Step 4
				Char0 = Asc(Mid(InputStr, 2 + i, 1))
				If Char0 = 96 Then
					Char0 = 0
				Else
					Char0 = Char0 - 32s
				End If
				Char1 = Asc(Mid(InputStr, 3 + i, 1))
				If Char1 = 96 Then
					Char1 = 0
				Else
					Char1 = Char1 - 32s
				End If
				Char2 = Asc(Mid(InputStr, 4 + i, 1))
				If Char2 = 96 Then
					Char2 = 0
				Else
					Char2 = Char2 - 32s
				End If
				Char3 = Asc(Mid(InputStr, 5 + i, 1))
				If Char3 = 96 Then
					Char3 = 0
				Else
					Char3 = Char3 - 32s
				End If
				
				' Reverses UUEncode's bit split. Bytes beyond Length that come from padding are
				' decoded but never stored.
				Byte0 = (Char0 And &H3FS) * 4 + (Char1 And &H30S) / 16
				If ((i / 4) * 3) < Length Then
					tBuffer((i / 4) * 3 + start) = Byte0
				End If
				Byte1 = (Char1 And &HFS) * 16 + (Char2 And &H3CS) / 4
				If ((i / 4) * 3 + 1) < Length Then
					tBuffer((i / 4) * 3 + start + 1) = Byte1
				End If
				Byte2 = (Char2 And &H3S) * 64 + (Char3 And &H3FS)
				If ((i / 4) * 3 + 2) < Length Then
					tBuffer((i / 4) * 3 + start + 2) = Byte2
				End If
			Next i
			UUDecode = DecodeLength
			Exit Function
		End If
		
DecodeError: 
		UUDecode = False
	End Function
	
	''' <summary>
	''' Adds the seven little-endian 32-bit words at bytes 0-31 other than word 5, byte by byte with
	''' carry, and drops the carry out of the top byte. Their two's complement is then stored at
	''' bytes 20-23, so all eight words sum to 0 mod 2^32.
	''' </summary>
	Public Function CalcArmVector(ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
		Dim result As Integer
		Dim ret, tByte0, tByte1, tByte2, tByte3 As Byte
		Dim ReturnValue As Boolean
		Dim i As Short
		Dim Index As Integer
		Dim Answer As Short
		
		On Error GoTo VectorError
		ret = 0
		tByte0 = 0
		tByte1 = 0
		tByte2 = 0
		tByte3 = 0
		For i = 0 To 7
			If i <> 5 Then
				result = CInt(tByte0) + start.Buffer(i * 4)
				If result > 255 Then
					ret = 1
					tByte0 = result Mod 256
				Else
					ret = 0
					tByte0 = result
				End If
				result = CInt(tByte1) + start.Buffer(i * 4 + 1) + ret
				If result > 255 Then
					ret = 1
					tByte1 = result Mod 256
				Else
					ret = 0
					tByte1 = result
				End If
				result = CInt(tByte2) + start.Buffer(i * 4 + 2) + ret
				If result > 255 Then
					ret = 1
					tByte2 = result Mod 256
				Else
					ret = 0
					tByte2 = result
				End If
				result = CInt(tByte3) + start.Buffer(i * 4 + 3) + ret
				If result > 255 Then
					ret = 0
					tByte3 = result Mod 256
				Else
					ret = 0
					tByte3 = result
				End If
			End If
		Next i
		' Inverts the sum and adds 1 with carry. For example, a sum of &H00000010 gives
		' &HFFFFFFF0, stored as F0 FF FF FF.
		tByte0 = tByte0 Xor &HFFs
		tByte1 = tByte1 Xor &HFFs
		tByte2 = tByte2 Xor &HFFs
		tByte3 = tByte3 Xor &HFFs
		result = tByte0 + 1
		If result > 255 Then
			ret = 1
			start.Buffer(20) = result Mod 256
		Else
			ret = 0
			start.Buffer(20) = result
		End If
		result = CInt(tByte1) + ret
		If result > 255 Then
			ret = 1
			start.Buffer(21) = result Mod 256
		Else
			ret = 0
			start.Buffer(21) = result
		End If
		result = CInt(tByte2) + ret
		If result > 255 Then
			ret = 1
			start.Buffer(22) = result Mod 256
		Else
			ret = 0
			start.Buffer(22) = result
		End If
		result = CInt(tByte3) + ret
		If result > 255 Then
			ret = 0
			start.Buffer(23) = result Mod 256
		Else
			ret = 0
			start.Buffer(23) = result
		End If
		ReturnValue = True
		' Marks the patched word changed so the next program run includes it.
		For Index = 20 To 23
			start.BufferChange(Index) = True
		Next Index
		ReturnValue = True
		Status.Text = "Calculation of LPC200 Start Checksum Vector Succeeded"
		CalcArmVector = ReturnValue
		Exit Function
		
VectorError: 
		Status.Text = "Calculation of LPC23xx / LPC24xx Start Checksum Vector Failed"
		Answer = MsgBox("Cannot calculate LPC23xx / LPC24xx start checksum vector!", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Ethernet Flash Utility - ERROR MESSAGE")
		CalcArmVector = False
	End Function
	
	Private Sub Device_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Device.SelectedIndexChanged
		' Stores the selected device name through SaveSetting before calling Device_Limits.
		SaveSetting("LPC210x_ISP", "Device_Settings", "Device_Name", VB6.GetItemString(Device, Device.SelectedIndex))
		Device_Limits()
	End Sub
End Class
