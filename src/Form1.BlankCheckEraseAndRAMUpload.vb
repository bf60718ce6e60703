' Drives a text command exchange with a target device over the port opened by CommOpen: it
' blank-checks, erases and prepares flash sectors, and uploads a byte buffer into target RAM. Each
' step sends one command with CommOut, reads one CRLF-terminated reply into the shared ReadSTR
' with ReadCrLf, and treats "0" followed by CRLF as success. The button handlers disable the form,
' open the port, call a worker function and report the outcome through StatusBarLabel or a message
' box. The workers close the port with CommClose when a runtime error or a bad reply aborts them.
' Successful blank checks and erases also reset the shared Buffer and BufferChange arrays to 255
' and False over the address range they covered.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
    Private Function BlankCheckPart() As Boolean
        ' Any runtime error here, including a failed CByte conversion of the sector boxes, ends in
        ' the hardware-failure path, which closes the port.
        On Error GoTo ErrorHardware
        '*********************************************************************************
        'Pupose:   Checks if the flash is blank or not.
        'Inputs:   none
        'Outputs:  none
        'Externals:MCU_Type, ProgramArray(), StartSector, EndSector
        '           Message from saved communications port
        'Returns:  True if passed, returns message based on test results if failed
        '*********************************************************************************

        Dim Counter As Integer
        Dim Length As Integer
        Dim TempStr As String
        Dim TempSuccess As Boolean
        Dim a As Short

        'talk to part via isp
        'check blank

        If DeviceSectorOption(0).Checked Then
            'dont change cursor to readbytes

            TempStr = Trim(Str(SectorNumber(MaxSize - 1)))
            ' Whole-device mode checks sectors 1 through the highest sector number first, then
            ' checks sector 0 on its own between MapVectors(1) and MapVectors(0).
            TempSuccess = CommOut("I 1 " & Trim(Str(SectorNumber(MaxSize - 1))) & vbCrLf)
            If TempSuccess Then TempSuccess = ReadCrLf()
            If TempSuccess Then
                ' Any reply other than "0" plus CRLF counts as not blank. ErrorCommDisconnect then
                ' returns False and leaves the port open.
                If ReadSTR <> "0" & vbCrLf Then

                    GoTo ErrorCommDisconnect
                End If
            Else
                GoTo ErrorHardware
            End If
            If TempSuccess Then TempSuccess = MapVectors(1)
            If TempSuccess Then TempSuccess = CommOut("I 0 0" & vbCrLf)
            If TempSuccess Then TempSuccess = ReadCrLf()
            If TempSuccess Then
                If ReadSTR <> "0" & vbCrLf Then

                    GoTo ErrorCommDisconnect
                End If
            Else
                GoTo ErrorHardware
            End If
            If TempSuccess Then TempSuccess = MapVectors(0)
            ' After the checks, the whole local image is marked as erased: each Buffer byte
            ' becomes 255 and no change is pending.
            For Counter = 0 To MaxSize - 1
                Buffer(Counter) = 255
                BufferChange(Counter) = False
            Next Counter
            BlankCheckPart = TempSuccess
        Else
            ' In range mode an EndSector of 0 skips the range command, so only sector 0 is checked
            ' below. A StartSector of 0 sends "I 1 end" because sector 0 gets its own check
            ' afterwards. For example, Start 0 and End 3 send "I 1 3" and then "I 0 0".
            If Val(EndSector.Text) > 0 Then
                If Val(StartSector.Text) > 0 Then
                    TempSuccess = CommOut("I " & Trim(Str(CDbl(StartSector.Text))) & " " & Trim(Str(CDbl(EndSector.Text))) & vbCrLf)
                Else
                    TempSuccess = CommOut("I 1 " & Trim(Str(CDbl(EndSector.Text))) & vbCrLf)
                End If
                If TempSuccess Then TempSuccess = ReadCrLf()
                If TempSuccess Then
                    If ReadSTR <> "0" & vbCrLf Then

                        GoTo ErrorCommDisconnect
                    End If
                Else
                    GoTo ErrorHardware
                End If
            Else
                ' With no range to check, TempSuccess starts True so that the sector 0 block below
                ' can still run.
                TempSuccess = True
            End If
            If Val(StartSector.Text) = 0 Then
                If TempSuccess Then TempSuccess = MapVectors(1)
                If TempSuccess Then TempSuccess = CommOut("I 0 0" & vbCrLf)
                If TempSuccess Then TempSuccess = ReadCrLf()
                If TempSuccess Then
                    If ReadSTR <> "0" & vbCrLf Then

                        GoTo ErrorCommDisconnect
                    End If
                Else
                    GoTo ErrorHardware
                End If
                If TempSuccess Then TempSuccess = MapVectors(0)
            End If
            BlankCheckPart = TempSuccess

            ' The cleared addresses run from 0, or from StartOfSector(start) when start is not 0,
            ' through EndOfSector(end).
            If Val(StartSector.Text) = 0 Then
                For Counter = 0 To EndOfSector(CByte(EndSector.Text))
                    Buffer(Counter) = 255
                    BufferChange(Counter) = False
                Next Counter
            Else
                For Counter = StartOfSector(CByte(StartSector.Text)) To EndOfSector(CByte(EndSector.Text))
                    Buffer(Counter) = 255
                    BufferChange(Counter) = False
                Next Counter
            End If
        End If
        Exit Function


' Reached on a reply other than "0". When the previous read succeeded, two more lines are read and
' their contents are not examined; the port is not closed on this path.
ErrorCommDisconnect:
        BlankCheckPart = False
        If TempSuccess Then TempSuccess = ReadCrLf()
        If TempSuccess Then TempSuccess = ReadCrLf()
        Exit Function


' Reached on runtime errors or failed port operations. It reports a hardware problem, closes the
' port and returns False.
ErrorHardware:
        StatusBarLabel.Text = "Reading of Part Blank Status Failed"
        a = MsgBox("Cannot communicate with test board!", 0 + 16, "Ethernet Flash Utility - Hardware Problem")
        CommClose()
        BlankCheckPart = False
    End Function
    ''' <summary>
    ''' The form stays disabled for the whole exchange so no second command can start meanwhile. A
    ''' False from either CommOpen or BlankCheckPart takes the not-blank branch, and the wording
    ''' depends on the whole-device option.
    ''' </summary>
    Private Sub Blank_Check_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Blank_Check.Click
        Dim response As Short
        Dim Success As Boolean

        'talk to mcu to see if part is blank
        Me.Enabled = False

        Success = CommOpen()


        If Success Then
            StatusBarLabel.Text = "Device Blank Check Running"
            Success = BlankCheckPart()
        End If


        If Success Then
            If DeviceSectorOption(0).Checked Then
                StatusBarLabel.Text = "Device is Blank"
                response = MsgBox("Device is Blank!", , "Ethernet Flash Utility - Blank Check Result")
            Else
                StatusBarLabel.Text = "Selected Sectors are Blank"
                response = MsgBox("Selected Sectors are Blank!", , "Ethernet Flash Utilty - Blank Check Result")
            End If
        Else
            If DeviceSectorOption(0).Checked Then
                StatusBarLabel.Text = "Device is not Blank"
                response = MsgBox("Device is not Blank!", vbExclamation, "Ethernet Flash Utility - Blank Check Result")
            Else
                StatusBarLabel.Text = "Sector is not Blank"
                response = MsgBox("Sector is not Blank!", vbExclamation, "Ethernet Flash Utility - Blank Check Result")
            End If
        End If
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Index 0 of the DeviceSectorOption control array selects whole-device mode and disables the
    ''' sector boxes; any other index enables them. Only the handler call for the button becoming
    ''' checked does anything, so the matching uncheck event is ignored. The index is saved with
    ''' SaveSetting under LPC210x_ISP/Erase_Options/SectorsOnly.
    ''' </summary>
    Private Sub DeviceSectorOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DeviceSectorOption.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = DeviceSectorOption.GetIndex(eventSender)
            If Index = 0 Then
                StartSector.Enabled = False
                EndSector.Enabled = False
            Else
                StartSector.Enabled = True
                EndSector.Enabled = True
            End If
            SaveSetting("LPC210x_ISP", "Erase_Options", "SectorsOnly", CStr(Index))
        End If
    End Sub
    Private Sub Reset_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Reset_Button.Click
        Dim Success As Boolean
        Success = Me.ResetAndGo(StatusBar1)
    End Sub
    ''' <summary>
    ''' Accepts text that converts to a Byte, is no higher than the highest sector number and is no
    ''' higher than EndSector's value. Text that cannot convert raises an error and is treated like
    ''' an out-of-range value: the box resets to "0" and that value is saved. Cancel goes back
    ''' unchanged, so focus always moves on. Example: with End "10", typing "12" resets Start to
    ''' "0".
    ''' </summary>
    Private Sub StartSector_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles StartSector.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim response As Short
        Dim temp As Byte
        On Error GoTo ErrorHandler

        temp = CType(StartSector.Text, Byte)

        If (temp >= 0) And (temp <= SectorNumber(MaxSize - 1)) And _
            (temp <= Val(EndSector.Text)) Then
            ' Writes back the parsed number so that text such as " 05" is stored as "5".
            StartSector.Text = Trim(Str(temp))
            SaveSetting("LPC210x_ISP", "Erase_Options", "StartSector", StartSector.Text)
        Else
            GoTo ErrorHandler
        End If
        GoTo CheckProgramFlashSectorEndEmpty


ErrorHandler:
        response = MsgBox("Please enter a valid start sector!", 0 + 16, "Ethernet Flash Utility - ERROR MESSAGE")
        StartSector.Text = "0"
        SaveSetting("LPC210x_ISP", "Erase_Options", "StartSector", StartSector.Text)


CheckProgramFlashSectorEndEmpty:
        eventArgs.Cancel = Cancel
    End Sub
    ''' <summary>
    ''' Mirrors the start-sector check, with StartSector's value as the lower bound. Invalid input
    ''' resets the box to the highest sector number.
    ''' </summary>
    Private Sub EndSector_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles EndSector.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim response As Short
        Dim temp As Byte
        On Error GoTo ErrorHandler

        temp = CType(EndSector.Text, Byte)

        If (temp >= 0) And (temp <= SectorNumber(MaxSize - 1)) And _
            (temp >= Val(StartSector.Text)) Then
            EndSector.Text = Trim(Str(temp))
            SaveSetting("LPC210x_ISP", "Erase_Options", "EndSector", EndSector.Text)
        Else
            GoTo ErrorHandler
        End If
        GoTo CheckProgramFlashSectorEndEmpty


ErrorHandler:
        response = MsgBox("Please enter a valid end sector!", 0 + 16, "Ethernet Flash Utility - ERROR MESSAGE")
        EndSector.Text = Trim(Str(SectorNumber(MaxSize - 1)))
        SaveSetting("LPC210x_ISP", "Erase_Options", "EndSector", EndSector.Text)


CheckProgramFlashSectorEndEmpty:
        eventArgs.Cancel = Cancel
    End Sub
    ''' <summary>
    ''' Whole-device mode erases sectors 0 through SectorNumber(MaxSize - 1). Range mode reads the
    ''' boxes with Val, so an empty box gives sector 0. ChangeBuffer is True, so the local image is
    ''' cleared as well.
    ''' </summary>
    Private Sub Erase_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Erase_Renamed.Click
        'talk to mcu to erase flash
        Dim Success As Boolean
        Dim FirstSector As Byte
        Me.Enabled = False

        Success = CommOpen()
        If Success Then
            StatusBarLabel.Text = "Erasing LPC23xx / LPC24xx Flash"

            If DeviceSectorOption(0).Checked Then
                Success = EraseFlash(0, SectorNumber(MaxSize - 1), True, StatusBar1)
            Else
                Success = EraseFlash(CByte(Val(StartSector.Text)), CByte(Val(EndSector.Text)), True, StatusBar1)
            End If
        End If
        If Success Then
            StatusBarLabel.Text = "Erased LPC23xx / LPC24xx Flash Successfully"
        Else
            StatusBarLabel.Text = "LPC23xx / LPC24xx Flash Erase Failed"
        End If
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Sends the prepare command "P first last" and then the erase command "E first last", and each
    ''' must be answered with "0" plus CRLF. Any other reply or a runtime error shows the hardware
    ''' message, closes the port and returns False.
    ''' </summary>
    Private Function EraseFlash(ByRef FirstSector As Byte, ByRef LastSector As Byte, ByRef ChangeBuffer As Boolean, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
        On Error GoTo ErrorCommDisconnect
        Dim response As Short
        Dim Counter As Integer
        Dim Success As Boolean
        Success = CommOut("P " & Trim(Str(FirstSector)) & " " & Trim(Str(LastSector)) & vbCrLf)
        If Success Then Success = ReadCrLf()
        If Success And ReadSTR = "0" & vbCrLf Then
            Success = CommOut("E " & Trim(Str(FirstSector)) & " " & Trim(Str(LastSector)) & vbCrLf)
        Else
            GoTo ErrorCommDisconnect
        End If
        If Success Then Success = ReadCrLf()
        If ReadSTR = "0" & vbCrLf Then
            EraseFlash = Success
        Else
            GoTo ErrorCommDisconnect
        End If


        ' Clears the image from StartOfSector(first) through EndOfSector(last). When ChangeBuffer
        ' is False, only addresses above MaxAdd are cleared and lower bytes keep their pending
        ' data.
        For Counter = StartOfSector(FirstSector) To EndOfSector(LastSector)
            If ChangeBuffer Or (Counter > MaxAdd) Then
                Buffer(Counter) = 255
                BufferChange(Counter) = False
            End If
        Next Counter
        Status.Text = "Erase of FLASH Succeeded"
        Exit Function


ErrorCommDisconnect:
        Status.Text = "Erase of FLASH failed"
        response = MsgBox("Cannot communicate with test board!", 0 + 16, "Ethernet Flash Utility - Hardware Problem")
        CommClose()
        EraseFlash = False
    End Function
    ''' <summary>
    ''' Sends the same prepare command for a single sector, "P n n". It succeeds only on a "0"
    ''' reply; otherwise it closes the port and returns False.
    ''' </summary>
    Private Function PrepareFlashSector(ByRef Sector As Byte, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
        On Error GoTo ErrorCommDisconnect
        Dim response As Short
        Dim TempSuccess As Boolean
        TempSuccess = CommOut("P " & Trim(Str(Sector)) & " " & Trim(Str(Sector)) & vbCrLf)
        If TempSuccess Then TempSuccess = ReadCrLf()
        If ReadSTR = "0" & vbCrLf Then
            PrepareFlashSector = TempSuccess
        Else
            GoTo ErrorCommDisconnect
        End If
        Status.Text = "Preparation of FLASH Sector " & Trim(Str(Sector)) & " Succeeded"
        Exit Function


ErrorCommDisconnect:
        Status.Text = "Preparation of FLASH Sector " & Trim(Str(Sector)) & " Failed"
        response = MsgBox("Cannot communicate with test board!", 0 + 16, "Ethernet Flash Utility - Hardware Problem")
        CommClose()
        PrepareFlashSector = False
    End Function
    ''' <summary>
    ''' Writes tBuffer into target addresses start through start+Length-1 using at most two "W
    ''' address count" transfers. Addresses 1073742112 through 1073742335 are never sent, and the
    ''' upper transfer stops before 1073741824 + RAMSize - 288. A byte for address A is read from
    ''' tBuffer(A - Offset). The function returns True only if each transfer that runs finishes with
    ''' an OK reply.
    ''' </summary>
    Private Function UploadRAM(ByRef start As Integer, ByRef Length As Integer, _
                    ByRef Status As System.Windows.Forms.StatusStrip, ByRef Bar As System.Windows.Forms.ProgressBar, _
                    ByRef Offset As Integer, ByRef tBuffer() As Byte, ByRef tBufferChange() As Boolean, _
                    ByRef UpdateBars As Boolean) As Boolean
        On Error GoTo ErrorCommDisconnect
        Dim response As Short
        Dim Counter As Integer
        Dim UUCount As Byte
        Dim LastUUCount As Integer
        Dim LineLength As Byte
        Dim ByteCounter As Integer
        Dim i As Integer
        Dim DataChecksum As Integer
        Dim StartChecksum As Integer
        Dim DataSuccess As Boolean
        Dim ResendCount As Short

        ' A RESEND reply is honoured at most 5 times in a row. After that the else branch runs,
        ' and since the reply is not OK the loop ends and the upload fails.
        ResendCount = 0
        DataSuccess = True

        ' In the lower window, i is the byte count, capped so the window stops just below
        ' 1073742112. Example: start 1073741824 with Length 1000 gives i = 288.
        If start < 1073742112 Then
            DataChecksum = 0
            UUCount = 0
            StartChecksum = start
            If start + Length - 1 < 1073742112 Then
                i = Length
            Else : i = 1073742112 - start
            End If
            DataSuccess = CommOut("W " & Trim(Str(StartChecksum)) & " " & Trim(Str(i)) & vbCrLf)
            If DataSuccess = True Then DataSuccess = ReadCrLf()
            If DataSuccess And ReadSTR = "0" & vbCrLf Then
                LastUUCount = StartChecksum
                ' Bytes go out in UUEncoded lines of 45 bytes. After every 20 lines, and after the
                ' last line, the decimal sum of that block's bytes is sent and one reply is read.
                ' LastUUCount keeps the address of the block's first line so the block can be sent
                ' again.
                For Counter = start To start + i - 1 Step 45
                    ' This check runs before the 21st line is sent. On RESEND, Counter moves back
                    ' to LastUUCount and the same pass sends that line again; DataChecksum was
                    ' already zeroed, so the resent block is summed afresh.
                    If UUCount = 20 Then
                        UUCount = 0
                        If DataSuccess = True Then DataSuccess = CommOut(Trim(Str(DataChecksum)) & vbCrLf)
                        DataChecksum = 0
                        If DataSuccess = True Then DataSuccess = ReadCrLf()
                        If DataSuccess And ReadSTR = "RESEND" & vbCrLf And ResendCount < 5 Then
                            ResendCount = ResendCount + 1
                            Counter = LastUUCount
                            Status.Text = "Resending Corrupted Data"
                        Else
                            ResendCount = 0
                            LastUUCount = Counter
                            Status.Text = "Sending Data to RAM"
                            If DataSuccess = False Then Exit For
                            If ReadSTR <> "OK" & vbCrLf Then Exit For
                        End If
                    End If
                    ' The final line may be short. For example, i = 100 gives lines at offsets 0,
                    ' 45 and 90 with lengths 45, 45 and 10.
                    If StartChecksum + i - Counter < 45 Then
                        LineLength = StartChecksum + i - Counter
                    Else
                        LineLength = 45
                    End If
                    ' The progress bar counts 4-byte units measured from Offset, the same scale
                    ' ProgramRAMBuffer uses for Minimum and Maximum.
                    If UpdateBars Then Bar.Value = CInt((Counter - Offset) / 4)
                    If DataSuccess Then DataSuccess = CommOut(UUEncode(Counter - Offset, LineLength, tBuffer) & vbCrLf)
                    If DataSuccess = False Then Exit For
                    ' Adds each sent byte to the block checksum and clears its pending-change
                    ' flag.
                    For ByteCounter = Counter To Counter + LineLength - 1
                        DataChecksum = DataChecksum + tBuffer(ByteCounter - Offset)
                        tBufferChange(ByteCounter - Offset) = False
                    Next ByteCounter
                    UUCount = UUCount + 1
                    ' This is true only for the window's final line. In the i = 100 example that
                    ' is offset 90, where 135 > 99.
                    If Counter + 45 > StartChecksum + i - 1 Then
                        If DataSuccess = True Then DataSuccess = CommOut(Trim(Str(DataChecksum)) & vbCrLf)
                        DataChecksum = 0
                        If DataSuccess = True Then DataSuccess = ReadCrLf()
                        If DataSuccess And ReadSTR = "RESEND" & vbCrLf And ResendCount < 5 Then
                            ResendCount = ResendCount + 1
                            ' Next Counter steps onto LastUUCount, so the block is sent again from its first line.
                            Counter = LastUUCount - 45
                            UUCount = 0
                            Status.Text = "Resending Corrupted Data"
                        Else
                            ResendCount = 0
                            LastUUCount = Counter
                            Status.Text = "Sending Data to RAM"
                            If DataSuccess = False Then Exit For
                            If ReadSTR <> "OK" & vbCrLf Then Exit For
                        End If
                    End If
                Next Counter
                ' The loop can exit early on a failed send or a reply other than OK; either case,
                ' seen here, leads to the failure path.
                If DataSuccess = False Or ReadSTR <> "OK" & vbCrLf Then GoTo ErrorCommDisconnect
            Else
                GoTo ErrorCommDisconnect
            End If
        End If

        ' The upper window starts at 1073742336, or at start when start is higher. Continuing the
        ' earlier example, start 1073741824 with Length 1000 gives i = 1073742824 - 1073742336 =
        ' 488, unless the RAMSize cap is lower.
        If start + Length - 1 > 1073742335 Then
            If start > 1073742336 Then
                StartChecksum = start
            Else
                StartChecksum = 1073742336
            End If
            If start + Length + 1 > 1073741824 + RAMSize - 288 Then
                i = 1073741824 + RAMSize - 288 - StartChecksum
            Else
                i = start + Length - 1 - StartChecksum + 1
            End If

            DataChecksum = 0
            UUCount = 0

            ' This runs only while DataSuccess is still True, either from its initial value or
            ' from a completed lower window.
            If DataSuccess = True Then DataSuccess = CommOut("W " & Trim(Str(StartChecksum)) & " " & Trim(Str(i)) & vbCrLf)
            If DataSuccess = True Then DataSuccess = ReadCrLf()
            If DataSuccess And ReadSTR = "0" & vbCrLf Then
                LastUUCount = StartChecksum
                ' Uses the same 45-byte lines, the 20-line checksum blocks and the RESEND handling
                ' as the lower window.
                For Counter = StartChecksum To StartChecksum + i - 1 Step 45
                    If UUCount = 20 Then
                        UUCount = 0
                        If DataSuccess = True Then DataSuccess = CommOut(Trim(Str(DataChecksum)) & vbCrLf)
                        DataChecksum = 0
                        If DataSuccess = True Then DataSuccess = ReadCrLf()
                        If DataSuccess And ReadSTR = "RESEND" & vbCrLf And ResendCount < 5 Then
                            ResendCount = ResendCount + 1
                            Counter = LastUUCount
                            Status.Text = "Resending Corrupted Data"
                        Else
                            ResendCount = 0
                            LastUUCount = Counter
                            Status.Text = "Sending Data to RAM"
                            If DataSuccess = False Then Exit For
                            If ReadSTR <> "OK" & vbCrLf Then Exit For
                        End If
                    End If
                    If StartChecksum + i - Counter < 45 Then
                        LineLength = StartChecksum + i - Counter
                    Else
                        LineLength = 45
                    End If
                    If UpdateBars Then Bar.Value = CInt((Counter - Offset) / 4)
                    If DataSuccess Then DataSuccess = CommOut(UUEncode(Counter - Offset, LineLength, tBuffer) & vbCrLf)
                    If DataSuccess = False Then Exit For
                    For ByteCounter = Counter To Counter + LineLength - 1
                        DataChecksum = DataChecksum + tBuffer(ByteCounter - Offset)
                        tBufferChange(ByteCounter - Offset) = False
                    Next ByteCounter
                    UUCount = UUCount + 1
                    If Counter + 45 > StartChecksum + i - 1 Then
                        If DataSuccess = True Then DataSuccess = CommOut(Trim(Str(DataChecksum)) & vbCrLf)
                        DataChecksum = 0
                        If DataSuccess = True Then DataSuccess = ReadCrLf()
                        If DataSuccess And ReadSTR = "RESEND" & vbCrLf And ResendCount < 5 Then
                            ResendCount = ResendCount + 1
                            ' Next Counter steps onto LastUUCount, so the block is sent again from its first line.
                            Counter = LastUUCount - 45
                            UUCount = 0
                            Status.Text = "Resending Corrupted Data"
                        Else
                            ResendCount = 0
                            LastUUCount = Counter
                            Status.Text = "Sending Data to RAM"
                            If DataSuccess = False Then Exit For
                            If ReadSTR <> "OK" & vbCrLf Then Exit For
                        End If
                    End If
                Next Counter
                If DataSuccess = False Or ReadSTR <> "OK" & vbCrLf Then GoTo ErrorCommDisconnect
            Else
                GoTo ErrorCommDisconnect
            End If
        End If

        ' When neither window ran, DataSuccess keeps its initial True, so the call succeeds
        ' without sending anything.
        If DataSuccess = True Then
            UploadRAM = True
        Else
            GoTo ErrorCommDisconnect
        End If
        Status.Text = "Upload to RAM Succeeded"
        Exit Function


' Reached on any runtime error, failed send or unexpected reply. It reports the failure, closes
' the port and returns False.
ErrorCommDisconnect:
        Status.Text = "Upload to RAM Failed"
        response = MsgBox("Cannot communicate with test board!", 0 + 16, "Ethernet Flash Utility - Hardware Problem")
        CommClose()
        UploadRAM = False
    End Function
    ''' <summary>
    ''' Opens the port and uploads RAMBuffer from MinRAMAdd through MaxRAMAdd. An Offset of
    ''' &amp;H40000000 (1073741824) makes RAMBuffer(0) correspond to that address. The progress bar
    ''' range uses the same 4-byte units; for example, MinRAMAdd &amp;H40000200 gives Minimum 128.
    ''' When CommOpen fails, the function returns False and leaves the bar and status untouched.
    ''' </summary>
    Function ProgramRAMBuffer(ByRef Bar As System.Windows.Forms.ProgressBar, ByRef BarLabel As System.Windows.Forms.Label, ByRef Status As System.Windows.Forms.StatusStrip) As Boolean
        If CommOpen() Then

            Bar.Maximum = (MaxRAMAdd - &H40000000) / 4
            Bar.Minimum = (MinRAMAdd - &H40000000) / 4
            Bar.Value = (MinRAMAdd - 1073741824) / 4
            BarLabel.Visible = True
            Bar.Visible = True
            ProgramRAMBuffer = UploadRAM(MinRAMAdd, (MaxRAMAdd - MinRAMAdd + 1), Status, Bar, &H40000000, RAMBuffer, RAMBufferChange, True)
            ' The bar is moved to its maximum and then hidden, whether the upload succeeded or
            ' not.
            Bar.Value = (MaxRAMAdd - &H40000000) / 4
            BarLabel.Visible = False
            Bar.Visible = False
            If ProgramRAMBuffer Then
                Status.Text = "Buffer Upload Successfully Completed"
            Else
                Status.Text = "Buffer Upload Failed"
            End If
        End If
    End Function

End Class
