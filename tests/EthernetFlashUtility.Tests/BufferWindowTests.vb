Imports System.ComponentModel

''' <summary>
''' Each test opens the flash or RAM buffer window through FlashWindow or RamWindow, and some tests
''' check that the main window stays disabled until it closes. The buffers and their ranges are
''' module fields of start: Buffer, BufferChange, MinAdd, MaxAdd, RAMBuffer, MinRAMAdd and
''' MaxRAMAdd. Both the windows and the tests read and write these fields, so tests set ranges
''' directly and inspect the arrays. File dialogs return the FileName set beforehand, and
''' Ui.Cancelling makes them cancel. Private handlers such as the Validating events are called by
''' name through Ui.Invoke. Upload, download and run requests reach Board over the serial link.
''' </summary>
Public Class BufferWindowTests

    <Fact>
    Public Sub FlashWindowOpensFromItsMenuAndShowsALoadedFile()
        Ui.Run(Sub()
                   ' Choosing the device sets the flash size the window works with. For this
                   ' device the buffer ends at 0x7CFFF, as the last-row check below shows.
                   OnSerial().Device.Text = "LPC2148"
                   Dim Window As Flash_Buffer = FlashWindow()
                   Assert.True(Window.Visible)
                   Assert.False(MainWindow().Enabled)
                   Window.CommonDialog1Open.FileName = HexFile(Code())
                   Window.LoadButton.PerformClick()
                   ' Each row shows 16 bytes, and its address is split into two four-digit groups.
                   ' So row 1 starts at 0x10, and cell 17 holds byte 0x11 of Code().
                   Assert.Equal("&H0000 0010", Window.Address(1).Text)
                   Assert.Equal("11", Window.Cell(17).Text)
                   Assert.Equal("&H0000003F", Window.BufferEnd.Text)
                   ' Row 0 holds bytes 0 to 15, and those from 1 on show as dots. Row 2 holds 0x20
                   ' to 0x2F, which print as their ASCII characters.
                   Assert.Equal("...............", Window.HexText(0).Text.Substring(1))
                   Assert.Equal(" !""#$%&'()*+,-./", Window.HexText(2).Text)
                   ' Moves the scroll bar to its last page and calls the change handler directly
                   ' so the rows are redrawn. With 32 rows on screen, row 31 then starts at
                   ' 0x7CFF0, the last 16 bytes of flash.
                   Window.VScroll1.Value = Window.VScroll1.Maximum - Window.VScroll1.LargeChange + 1
                   Ui.Invoke(Window, "VScroll1_Change", Window.VScroll1.Value)
                   Assert.Equal("&H0007 CFF0", Window.Address(31).Text)
                   Window.Close()
                   Assert.True(MainWindow().Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub RamWindowOpensFromItsMenuAndShowsALoadedFile()
        Ui.Run(Sub()
                   OnSerial().Device.Text = "LPC2148"
                   Dim Window As RAM_Buffer = RamWindow()
                   Assert.False(MainWindow().Enabled)
                   ' With a base, HexFile writes an extended linear address record for 0x4000
                   ' followed by data at offset 0x0200. The load therefore puts Code() at
                   ' 0x40000200 and sets the range start there.
                   Window.CommonDialog1Open.FileName = HexFile(Code(), &H40000200)
                   Window.LoadButton.PerformClick()
                   Assert.Equal("&H40000200", Window.BufferStart.Text)
                   ' The scroll value counts 16-byte rows from the start of RAM. A value of 0x20
                   ' rows times 16 bytes gives 0x200, so row 0 shows 0x40000200 and cell 1 shows
                   ' byte 1.
                   Ui.Invoke(Window, "VScroll1_Change", &H20)
                   Assert.Equal("&H4000 0200", Window.Address(0).Text)
                   Assert.Equal("01", Window.Cell(1).Text)
                   ' Range option 0 takes the whole RAM. Loading again then reports the full
                   ' range, 0x40000000 to 0x40007FFF, which is 32 KB.
                   Window._RangeOption_0.Checked = True
                   Window.LoadButton.PerformClick()
                   Assert.Equal("&H40000000", Window.BufferStart.Text)
                   Assert.Equal("&H40007FFF", Window.BufferEnd.Text)
                   ' 64 bytes from 0x400001F8 run to 0x40000237 and overlap the area ending at
                   ' 0x400001FF, so the load warns that those bytes will be ignored.
                   Window.CommonDialog1Open.FileName = HexFile(Code(), &H400001F8)
                   Window.LoadButton.PerformClick()
                   Assert.Contains("Code in Boot Loader RAM Area (&H40000120 - &H400001FF) or Boot Loader Stack Area (Top 288 Bytes of RAM) will be Ignored! | Ethernet Flash Utility - WARNING", Ui.Messages)
                   Window.Close()
                   Assert.True(MainWindow().Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditingACellChangesTheBufferAndABadValueIsRestored()
        Ui.Run(Sub()
                   Dim Window As Flash_Buffer = FlashWindow()
                   ' Zeroes the byte first so the edit below is a real change.
                   start.Buffer(5) = 0
                   Window.Cell(5).Text = "ab"
                   ' The handler parses the text as hex, accepting lower case. It stores 0xAB in
                   ' Buffer and flags the byte in BufferChange.
                   Ui.Invoke(Window, "Cell_Validating", Window.Cell(5), New CancelEventArgs())
                   Assert.Equal(&HAB, start.Buffer(5))
                   Assert.True(start.BufferChange(5))
                   ' "1G" is not hex. The handler shows an error box, puts back the last good
                   ' value in upper case, and leaves the buffer as it was.
                   Window.Cell(5).Text = "1G"
                   Ui.Invoke(Window, "Cell_Validating", Window.Cell(5), New CancelEventArgs())
                   Assert.Contains("Please enter a valid Byte value! | LPC2xxx Flash Utility - ERROR MESSAGE", Ui.Messages)
                   Assert.Equal("AB", Window.Cell(5).Text)
                   Assert.Equal(&HAB, start.Buffer(5))
                   Window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub RangeOptionsAndTheStartEndRules()
        Ui.Run(Sub()
                   Dim Window As Flash_Buffer = FlashWindow()
                   ' Range option 1 is a custom range that the validators keep to whole 4-byte
                   ' words. The start is rounded down to a multiple of 4, and the end is moved up
                   ' to the last byte of its word. For example, end 0x15 becomes 0x17.
                   Window._RangeOption_1.Checked = True
                   Window.BufferStart.Text = "&H10"
                   Ui.Invoke(Window, "BufferStart_Validating", Window.BufferStart, New CancelEventArgs())
                   Window.BufferEnd.Text = "&H15"
                   Ui.Invoke(Window, "BufferEnd_Validating", Window.BufferEnd, New CancelEventArgs())
                   Assert.Equal("&H00000010", Window.BufferStart.Text)
                   Assert.Equal("&H00000017", Window.BufferEnd.Text)
                   ' An end below the start is replaced by start + 3, a single word, so 0x10 gives
                   ' 0x13.
                   Window.BufferEnd.Text = "&H8"
                   Ui.Invoke(Window, "BufferEnd_Validating", Window.BufferEnd, New CancelEventArgs())
                   Assert.Equal("&H00000013", Window.BufferEnd.Text)
                   ' 0x7D000 lies past the last flash byte, 0x7CFFF, and is refused with an error
                   ' box.
                   Window.BufferEnd.Text = "&H7D000"
                   Ui.Invoke(Window, "BufferEnd_Validating", Window.BufferEnd, New CancelEventArgs())
                   Assert.Contains("Please enter a valid Flash address! | LPC2xxx Flash Utility - ERROR MESSAGE", Ui.Messages)
                   ' The whole-range option shows the full flash end and disables the end box.
                   ' Going back to option 1 restores the custom 0x10 to 0x13.
                   Window._RangeOption_0.Checked = True
                   Assert.Equal("&H0007CFFF", Window.BufferEnd.Text)
                   Assert.False(Window.BufferEnd.Enabled)
                   Window._RangeOption_1.Checked = True
                   Assert.Equal("&H00000010", Window.BufferStart.Text)
                   Assert.Equal("&H00000013", Window.BufferEnd.Text)
                   ' 0x11 rounds down to 0x10, and 0x7CFFF, the last flash byte, is accepted as
                   ' the end.
                   Window.BufferStart.Text = "&H11"
                   Ui.Invoke(Window, "BufferStart_Validating", Window.BufferStart, New CancelEventArgs())
                   Window.BufferEnd.Text = "&H7CFFF"
                   Ui.Invoke(Window, "BufferEnd_Validating", Window.BufferEnd, New CancelEventArgs())
                   Assert.Equal("&H00000010", Window.BufferStart.Text)
                   Assert.Equal("&H0007CFFF", Window.BufferEnd.Text)
                   ' 0x7CF05 rounds down to 0x7CF04 while the end stays unchanged. The RAM window
                   ' below applies the same rounding to its own addresses.
                   Window.BufferStart.Text = "&H7CF05"
                   Ui.Invoke(Window, "BufferStart_Validating", Window.BufferStart, New CancelEventArgs())
                   Assert.Equal("&H0007CF04", Window.BufferStart.Text)
                   Assert.Equal("&H0007CFFF", Window.BufferEnd.Text)
                   Window.Close()
                   Dim Ram As RAM_Buffer = RamWindow()
                   Ram._RangeOption_1.Checked = True
                   Ram.BufferEnd.Text = "&H40007FFF"
                   Ui.Invoke(Ram, "BufferEnd_Validating", Ram.BufferEnd, New CancelEventArgs())
                   Ram.BufferStart.Text = "&H40007F05"
                   Ui.Invoke(Ram, "BufferStart_Validating", Ram.BufferStart, New CancelEventArgs())
                   Assert.Equal("&H40007F04", Ram.BufferStart.Text)
                   Assert.Equal("&H40007FFF", Ram.BufferEnd.Text)
                   Ram.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FillSetsTheRange()
        Ui.Run(Sub()
                   Dim Flash As Flash_Buffer = FlashWindow()
                   ' Fill covers MinAdd to MaxAdd inclusive, here the 16 bytes from 0x10 to 0x1F,
                   ' and must leave 0x20 alone.
                   start.MinAdd = &H10
                   start.MaxAdd = &H1F
                   Flash.FillVal.Text = "5a"
                   ' The validator turns "5a" into the byte 0x5A before the fill runs.
                   Ui.Invoke(Flash, "FillVal_Validating", Flash.FillVal, New CancelEventArgs())
                   Flash.FillButton.PerformClick()
                   Assert.Equal("5A", Flash.Cell(&H1F).Text)
                   Assert.True(start.Buffer.Skip(&H10).Take(16).All(Function(B) B = &H5A))
                   Assert.NotEqual(&H5A, start.Buffer(&H20))
                   Flash.Close()
                   Dim Ram As RAM_Buffer = RamWindow()
                   ' RAMBuffer is indexed by offset from 0x40000000, so this range is
                   ' RAMBuffer(0x100) through RAMBuffer(0x103). The fill accepts the upper-case
                   ' text without a validator call.
                   start.MinRAMAdd = &H40000100
                   start.MaxRAMAdd = &H40000103
                   Ram.FillVal.Text = "C3"
                   Ram.FillButton.PerformClick()
                   Assert.True(start.RAMBuffer.Skip(&H100).Take(4).All(Function(B) B = &HC3))
                   Assert.NotEqual(&HC3, start.RAMBuffer(&H104))
                   Ram.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenLoadGivesBackTheSameBytes()
        Ui.Run(Sub()
                   OnSerial().Device.Text = "LPC2148"
                   Dim Name As String = IO.Path.GetFullPath("saved.hex")
                   Dim Flash As Flash_Buffer = FlashWindow()
                   ' Places 40 bytes, i*7 mod 256, at 0xFFF0 to 0x10017, so they straddle the 64
                   ' KB boundary at 0x10000.
                   Dim Pattern() As Byte = Enumerable.Range(0, 40).Select(Function(i) CByte(i * 7 And &HFF)).ToArray()
                   Array.Copy(Pattern, 0, start.Buffer, &HFFF0, 40)
                   start.MinAdd = &HFFF0
                   start.MaxAdd = &H10017
                   ' Deleting the file first means the lines checked below can only come from this
                   ' save.
                   IO.File.Delete(Name)
                   Flash.CommonDialog1Save.FileName = Name
                   Flash.SaveButton.PerformClick()
                   ' Crossing into the second 64 KB page needs an extended linear address record
                   ' for page 1. Its bytes 02 00 00 04 00 01 sum to 7, so the checksum is 0x100 -
                   ' 7 = 0xF9.
                   Assert.Contains(":020000040001F9", IO.File.ReadAllLines(Name))
                   Assert.Equal(":00000001FF", IO.File.ReadAllLines(Name).Last())
                   Array.Clear(start.Buffer, &HFFF0, 40)
                   Flash.CommonDialog1Open.FileName = Name
                   ' The bytes were cleared above, so the check proves the load restores them and
                   ' resets MinAdd and MaxAdd to the file's first and last address.
                   Flash.LoadButton.PerformClick()
                   Assert.Equal(Pattern, start.Buffer.Skip(&HFFF0).Take(40).ToArray())
                   Assert.Equal(&HFFF0, start.MinAdd)
                   Assert.Equal(&H10017, start.MaxAdd)
                   ' Marks a byte and removes the file. With Ui.Cancelling set, both dialogs
                   ' cancel, so the load must keep the marked byte and the save must not create a
                   ' file.
                   start.Buffer(&HFFF0) = &HEE
                   IO.File.Delete(Name)
                   Ui.Cancelling = True
                   Flash.LoadButton.PerformClick()
                   Flash.SaveButton.PerformClick()
                   Ui.Cancelling = False
                   Assert.Equal(&HEE, start.Buffer(&HFFF0))
                   Assert.False(IO.File.Exists(Name))
                   Flash.Close()
                   Dim Ram As RAM_Buffer = RamWindow()
                   ' The same round trip for RAM at 0x40000300 to 0x40000327; the loaded range
                   ' shows in BufferStart and BufferEnd.
                   Array.Copy(Pattern, 0, start.RAMBuffer, &H300, 40)
                   start.MinRAMAdd = &H40000300
                   start.MaxRAMAdd = &H40000327
                   IO.File.Delete(Name)
                   Ram.CommonDialog1Save.FileName = Name
                   Ram.SaveButton.PerformClick()
                   Array.Clear(start.RAMBuffer, &H300, 40)
                   Ram.CommonDialog1Open.FileName = Name
                   Ram.LoadButton.PerformClick()
                   Assert.Equal(Pattern, start.RAMBuffer.Skip(&H300).Take(40).ToArray())
                   Assert.Equal("&H40000300", Ram.BufferStart.Text)
                   Assert.Equal("&H40000327", Ram.BufferEnd.Text)
                   start.RAMBuffer(&H300) = &HEE
                   IO.File.Delete(Name)
                   Ui.Cancelling = True
                   Ram.LoadButton.PerformClick()
                   Ram.SaveButton.PerformClick()
                   Ui.Cancelling = False
                   Assert.Equal(&HEE, start.RAMBuffer(&H300))
                   Assert.False(IO.File.Exists(Name))
                   Ram.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub VectorCalcMakesTheVectorsSumToZero()
        Ui.Run(Sub()
                   Dim Window As Flash_Buffer = FlashWindow()
                   ' Fills the eight vector words with i*13 mod 256. CalcButton then rewrites
                   ' bytes 20 to 23 so that the eight little-endian words sum to zero modulo 2^32.
                   For i As Integer = 0 To 31
                       start.Buffer(i) = CByte(i * 13 And &HFF)
                   Next
                   Window.CalcButton.PerformClick()
                   ' Eight values below 2^32 fit in a Long without overflow, so only the low 32
                   ' bits of the sum are checked.
                   Dim Sum As Long = 0
                   For Word As Integer = 0 To 7
                       Sum += BitConverter.ToUInt32(start.Buffer, Word * 4)
                   Next
                   Assert.Equal(0L, Sum And &HFFFFFFFFL)
                   ' Hex gives no leading zero, so it is padded to compare with the two-digit
                   ' cell, which must show the recalculated byte.
                   Assert.Equal(Hex(start.Buffer(20)).PadLeft(2, "0"c), Window.Cell(20).Text)
                   Window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UploadAndDownloadAgainstTheBoard()
        Ui.Run(Sub()
                   OnSerial().Device.Text = "LPC2148"
                   Dim Flash As Flash_Buffer = FlashWindow()
                   ' Upload sends MinAdd to MaxAdd, 256 bytes of 255 - i, to Board's flash.
                   start.MinAdd = 0
                   start.MaxAdd = &HFF
                   For i As Integer = 0 To &HFF
                       start.Buffer(i) = CByte(255 - i)
                   Next
                   Flash.UploadButton.PerformClick()
                   Assert.Equal("Buffer Upload Successfully Completed", Flash.StatusBarLabel.Text)
                   Assert.Equal(start.Buffer.Take(256), Board.Flash.Take(256))
                   ' Changes a byte on the board and downloads; the new value must reach both the
                   ' buffer and the cell.
                   Board.Flash(&H80) = &H42
                   Flash.DownloadButton.PerformClick()
                   Assert.Equal("42", Flash.Cell(&H80).Text)
                   ' A narrower range, 0 to 0x1F, still downloads, and 0x10 brings in the value
                   ' just set on the board.
                   start.MaxAdd = &H1F
                   Board.Flash(&H10) = &H5C
                   Flash.DownloadButton.PerformClick()
                   Assert.Equal("Memory Download Succeeded", Flash.StatusBarLabel.Text)
                   Assert.Equal("5C", Flash.Cell(&H10).Text)
                   ' Uploads 0x1000 to 0x13FF, which is 1 KB. Board's byte at 0x10 must keep its
                   ' value, so bytes outside the range are not rewritten.
                   start.MinAdd = &H1000
                   start.MaxAdd = &H13FF
                   For i As Integer = &H1000 To &H13FF
                       start.Buffer(i) = CByte(i * 3 And &HFF)
                   Next
                   Dim Sent() As Byte = start.Buffer.Skip(&H1000).Take(&H400).ToArray()
                   Flash.UploadButton.PerformClick()
                   Assert.Equal(&H5C, Board.Flash(&H10))
                   ' The buffer is cleared first, so the bytes checked afterwards must come from
                   ' the download. The download still succeeds even though its first data line is
                   ' garbled.
                   Array.Clear(start.Buffer, &H1000, &H400)
                   GarbleNextDataLine()
                   Flash.DownloadButton.PerformClick()
                   Assert.Equal("Memory Download Succeeded", Flash.StatusBarLabel.Text)
                   Assert.Equal(Sent, start.Buffer.Skip(&H1000).Take(&H400).ToArray())
                   ' A range starting at 0x7D000, past the last flash byte, makes ReadFlash2Buffer
                   ' return False.
                   start.MinAdd = &H7D000
                   start.MaxAdd = &H7D0FF
                   Assert.False(CBool(MainWindow().ReadFlash2Buffer(Flash.Label4, Flash.ProgressBar1, Flash.StatusBar1)))
                   Flash.Close()
                   Dim Ram As RAM_Buffer = RamWindow()
                   ' This RAM range maps to Board.Ram offsets 0x200 to 0x2FF. The RAM window
                   ' reports status in its own status bar panel.
                   start.MinRAMAdd = &H40000200
                   start.MaxRAMAdd = &H400002FF
                   For i As Integer = &H200 To &H2FF
                       start.RAMBuffer(i) = CByte(i And &HFF)
                   Next
                   Ram.UploadButton.PerformClick()
                   Assert.Equal("Buffer Upload Successfully Completed", Ram._StatusBar1_Panel1.Text)
                   Assert.Equal(start.RAMBuffer.Skip(&H200).Take(256), Board.Ram.Skip(&H200).Take(256))
                   Board.Ram(&H210) = &H99
                   Ram.DownloadButton.PerformClick()
                   Assert.Equal(&H99, start.RAMBuffer(&H210))
                   Ram.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub RunFromAddressSendsTheMode()
        Ui.Run(Sub()
                   OnSerial()
                   Dim Window As Flash_Buffer = FlashWindow()
                   Board.Runs.Clear()
                   ' 0x100 arrives as 256. Board.Runs records each run request as address and mode
                   ' in the order sent, where ExeMode_1 gives A and ExeMode_0 gives T.
                   Window.RunAddress.Text = "&H00000100"
                   Window._ExeMode_1.Checked = True
                   Window.Run_Button.PerformClick()
                   Window._ExeMode_0.Checked = True
                   Window.Run_Button.PerformClick()
                   Assert.Equal({"256 A", "256 T"}, Board.Runs)
                   Assert.Equal("Running from Device Memory", Window.StatusBarLabel.Text)
                   Window.Close()
               End Sub)
    End Sub

End Class
