' Works out the flash and RAM limits and the sector layout of the controller picked in the Device
' combo box, and maps between flash addresses and sector numbers. Device_Limits sets the shared
' start size and address fields and SectorModel, clamps the EndSector and StartSector boxes,
' enables or disables controls, and refills both buffers. SectorNumber, StartOfSector and
' EndOfSector read SectorModel to pick one of three layouts, so Device_Limits must run before them
' whenever the device changes. For every listed device, the EndSector limit equals
' SectorNumber(MaxSize - 1) under that device's layout.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one Select Case on the device name. Each known name sets MaxSize, RAMSize, SectorModel,
    ''' the sector box limits, the address bounds and the enabled state of three controls. After the
    ''' Select, both buffers are refilled, even when the name is not recognised.
    ''' </summary>
    Private Sub Device_Limits()
        ' X only receives the MsgBox result in Case Else; y is the loop index over both buffers.
        Dim X As Short
        Dim y As Integer
        Dim s As String

        '| получаем имя контроллера из комбобокса
        s = VB6.GetItemString(Device, Device.SelectedIndex)

        '---------------------------------------------------------

        '| проверяем, что за контроллер и задаем ему размеры
        Select Case s
            ' Every Case follows the same steps in the same order: sizes, layout, sector clamp,
            ' address bounds, then controls. A new device needs all of them, and its EndSector
            ' limit should be SectorNumber(MaxSize - 1) for the chosen layout.
            Case "LPC2104"                                                                                                      '| LPC2104
                ' &H1E000 is 122880 bytes, which is 15 blocks of &H2000 under layout 0. The last
                ' byte &H1DFFF gives Int(122879 / 8192) = 14, hence the clamp to 14 below.
                start.MaxSize = &H1E000
                start.RAMSize = &H4000
                ' SectorModel picks the address-to-sector layout used by SectorNumber,
                ' StartOfSector and EndOfSector. Layout 0 uses uniform &H2000 blocks.
                SectorModel = 0

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    ' With Option Strict Off, the number is converted to text on assignment. Val
                    ' returns 0 for an empty or non-numeric box, so such text is left alone by
                    ' this check.
                    EndSector.Text = 14
                End If

                ' EndSector is clamped first, so this comparison uses the new end. It keeps
                ' StartSector no greater than EndSector, for example 20 and 20 become 14 and 14.
                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                ' MaxAdd is the inclusive last flash address, so it is one less than the size.
                ' MinAdd is always 0 here.
                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                ' The RAM window starts at &H40000000 and is inclusive. For RAMSize &H4000,
                ' MaxRAMAdd is &H40003FFF.
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                ' All cases with nonzero flash enable these three controls. Only the two MaxSize =
                ' 0 cases disable them.
                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2105"                                                                                                      '| LPC2105
                start.MaxSize = &H1E000
                start.RAMSize = &H8000
                SectorModel = 0

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    EndSector.Text = 14
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2106"                                                                                                      '| LPC2106
                start.MaxSize = &H1E000
                start.RAMSize = &H10000
                SectorModel = 0

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    EndSector.Text = 14
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            ' Only this group uses layout 1. The last byte &H3DFFF falls in the &H30000 region:
            ' Int(&HDFFF / &H2000) = 6, plus 10 gives 16, which matches the clamp.
            Case "LPC2124", "LPC2129", "LPC2194", "LPC2214", "LPC2292", "LPC2294"               '| LPC2124 | LPC2129 | LPC2194 | LPC2214 | LPC2292 | LPC2294
                start.MaxSize = &H3E000
                start.RAMSize = &H4000
                SectorModel = 1

                '-------------------------------------------------
                If Val(EndSector.Text) > 16 Then
                    EndSector.Text = 16
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            ' Layout 2 begins with 4 KB sectors. &H8000 bytes fill exactly sectors 0 to 7, so the
            ' limit is 7.
            Case "LPC2131"                                                                                                      '| LPC2131
                start.MaxSize = &H8000
                start.RAMSize = &H2000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 7 Then
                    EndSector.Text = 7
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2132"                                                                                                      '| LPC2132
                ' The last byte &HFFFF is in the 32 KB region: Int((&HFFFF - &H8000) / &H8000) =
                ' 0, plus 8 gives sector 8.
                start.MaxSize = &H10000
                start.RAMSize = &H4000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 8 Then
                    EndSector.Text = 8
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2134"                                                                                                      '| LPC2134
                ' The last byte &H1FFFF gives Int(&H17FFF / &H8000) = 2, plus 8, which is sector
                ' 10.
                start.MaxSize = &H20000
                start.RAMSize = &H4000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 10 Then
                    EndSector.Text = 10
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2136"                                                                                                      '| LPC2136
                ' The last byte &H3FFFF gives Int(&H37FFF / &H8000) = 6, plus 8, which is sector
                ' 14.
                start.MaxSize = &H40000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    EndSector.Text = 14
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2138"                                                                                                      '| LPC2138
                ' The last byte &H7CFFF lies in the top 4 KB region: Int(&H4FFF / &H1000) = 4,
                ' plus 22 gives 26.
                start.MaxSize = &H7D000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 26 Then
                    EndSector.Text = 26
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

                '| LPC214x

            Case "LPC2141"                                                                                                      '| LPC2141
                start.MaxSize = &H8000
                start.RAMSize = &H2000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 7 Then
                    EndSector.Text = 7
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2142"                                                                                                      '| LPC2142
                start.MaxSize = &H10000
                start.RAMSize = &H4000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 8 Then
                    EndSector.Text = 8
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2144"                                                                                                      '| LPC2144
                start.MaxSize = &H20000
                start.RAMSize = &H4000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 10 Then
                    EndSector.Text = 10
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2146"                                                                                                      '| LPC2146
                start.MaxSize = &H40000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    EndSector.Text = 14
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2148"                                                                                                      '| LPC2148
                start.MaxSize = &H7D000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 26 Then
                    EndSector.Text = 26
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

                '| LPC210x

            Case "LPC2103/2/1"                                                                                                  '| LPC2103/2/1
                ' Same sizes and layout as the LPC2131 case, so the same limit of 7 applies.
                start.MaxSize = &H8000
                start.RAMSize = &H2000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 7 Then
                    EndSector.Text = 7
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2114", "LPC2119", "LPC2212"                                                                                '| LPC2114 | LPC2119 | LPC2212
                ' Same values as the LPC2104 case: layout 0, 15 sectors, limit 14.
                start.MaxSize = &H1E000
                start.RAMSize = &H4000
                SectorModel = 0

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    EndSector.Text = 14
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC22x0", "LPC2290", "LPC2210"                                                                                '| LPC22x0 | LPC2290 | LPC2210
                ' With MaxSize 0, MaxAdd becomes -1, below MinAdd. This leaves an empty flash
                ' address range, and both sector boxes are forced down to 0.
                start.MaxSize = 0
                start.RAMSize = &H4000
                SectorModel = 0

                '-------------------------------------------------
                If Val(EndSector.Text) > 0 Then
                    EndSector.Text = 0
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                ' Disabling these controls is how the form reacts to a device with no flash range.
                Frame2.Enabled = False
                Frame5.Enabled = False
                FlashBufferMenu.Enabled = False

            Case "LPC2109"                                                                                                      '| LPC2109
                ' &HE000 is 7 blocks of &H2000, so the sectors run from 0 to 6.
                start.MaxSize = &HE000
                start.RAMSize = &H2000
                SectorModel = 0

                '-------------------------------------------------
                If Val(EndSector.Text) > 6 Then
                    EndSector.Text = 6
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

                '| LPC23xx

            Case "LPC2378", "LPC2377", "LPC2368", "LPC2367"                                                                     '| LPC2378 | LPC2377 | LPC2368 | LPC2367
                ' &H7E000 covers every layout 2 sector. The last byte &H7DFFF gives Int(&H5FFF /
                ' &H1000) = 5, plus 22, which is 27.
                start.MaxSize = &H7E000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 27 Then
                    EndSector.Text = 27
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            ' Select Case runs only the first matching Case. "LPC2368" and "LPC2378" also appear
            ' in the case above, so they get that case's &H8000 RAM, not the &H10000 set here.
            Case "LPC2387", "LPC2388", "LPC2358", "LPC2368", "LPC2378", "LPC2478", "LPC2468", "LPC2458"         '| LPC2387 | LPC2388 | LPC2358 | LPC2368 | LPC2378 | LPC2478 | LPC2468 | LPC2458
                start.MaxSize = &H7E000
                start.RAMSize = &H10000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 27 Then
                    EndSector.Text = 27
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2366", "LPC2365"                                                                                           '| LPC2366 | LPC2365
                ' Under layout 2, &H3E000 ends at sector 14, while the same size under layout 1
                ' ends at 16. The limit depends on SectorModel, not on size alone.
                start.MaxSize = &H3E000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 14 Then
                    EndSector.Text = 14
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2364"                                                                                                      '| LPC2364
                ' Under layout 2, the last byte &H1DFFF gives Int(&H15FFF / &H8000) = 2, plus 8,
                ' which is 10. Under layout 0, the same size gives 14.
                start.MaxSize = &H1E000
                start.RAMSize = &H2000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 10 Then
                    EndSector.Text = 10
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2362"                                                                                                      '| LPC2362
                start.MaxSize = &H1E000
                start.RAMSize = &H8000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 10 Then
                    EndSector.Text = 10
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = True
                Frame5.Enabled = True
                FlashBufferMenu.Enabled = True

            Case "LPC2460", "LPC2470"                                                                                           '| LPC2460 | LPC2470
                ' As with the LPC22x0 group, there is no flash range and the controls are
                ' disabled, but SectorModel is still set to 2.
                start.MaxSize = 0
                start.RAMSize = &H10000
                SectorModel = 2

                '-------------------------------------------------
                If Val(EndSector.Text) > 0 Then
                    EndSector.Text = 0
                End If

                If Val(StartSector.Text) > Val(EndSector.Text) Then
                    StartSector.Text = EndSector.Text
                End If

                start.MaxAdd = start.MaxSize - 1
                start.MinAdd = 0
                start.MaxRAMAdd = &H40000000 + start.RAMSize - 1
                start.MinRAMAdd = &H40000000

                Frame2.Enabled = False
                Frame5.Enabled = False
                FlashBufferMenu.Enabled = False

            Case Else
                ' An unknown name only shows a message. MaxSize, the address bounds, SectorModel
                ' and the sector boxes keep their previous values, and the buffers below are still
                ' refilled.
                X = MsgBox("Type not defined!", MsgBoxStyle.Critical, "Ethernet Flash Utility - ERROR MESSAGE")
        End Select

        '---------------------------------------------------------

        '| очищаем буфер контроллера
        For y = 0 To MaxFlash - 1
            ' Every flash buffer entry from 0 to MaxFlash - 1 becomes &HFF and is flagged changed.
            ' This runs for every case, so data from a previous device or load is dropped, and the
            ' buffers must hold at least MaxFlash entries.
            start.Buffer(y) = &HFF
            start.BufferChange(y) = True
        Next y

        '| очищаем буфер озу контроллера
        For y = 0 To MaxRAM - 1
            ' The RAM buffer is refilled the same way over 0 to MaxRAM - 1, whatever RAMSize the
            ' device has.
            start.RAMBuffer(y) = &HFF
            start.RAMBufferChange(y) = True
        Next y
    End Sub

    ''' <summary>
    ''' Returns the sector that holds a flash address under SectorModel. Each layout is a set of
    ''' ranges; the offset into a range is divided by that range's sector size, and the range's
    ''' first sector number is added. Int floors the Double result of "/". An address outside every
    ''' range of layouts 1 and 2 leaves the result at 0. The ByRef argument is only read.
    ''' </summary>
    Private Function SectorNumber(ByRef Address As Integer) As Byte
        Dim a As Byte

        '---------------------------------------------------------

        '|
        If SectorModel = 0 Then
            ' There is no upper bound here. An address of 256 * &H2000 or more, or a negative one,
            ' gives a value that does not fit in a Byte, and the conversion throws. For example,
            ' &H5000 gives Int(2.5) = 2.
            a = Int(Address / &H2000)
        End If

        '|
        If SectorModel = 1 Then
            ' Layout 1 has three regions: sectors 0 to 7 of &H2000 below &H10000, sectors 8 and 9
            ' of &H10000 up to &H30000, and sectors from 10 of &H2000 up to &H40000.
            If Address >= &H0 And Address < &H10000 Then
                a = Int(Address / &H2000)
            End If
            If Address >= &H10000 And Address < &H30000 Then
                ' For example, &H25000 gives Int(&H15000 / &H10000) = 1, plus 8, which is sector
                ' 9.
                a = Int((Address - &H10000) / &H10000) + 8
            End If
            If Address >= &H30000 And Address < &H40000 Then
                ' For example, &H3E000 gives Int(&HE000 / &H2000) = 7, plus 10, which is 17.
                ' StartOfSector and EndOfSector only accept layout 1 sectors below 17.
                a = Int((Address - &H30000) / &H2000) + 10
            End If
        End If

        '|
        If SectorModel = 2 Then
            ' Layout 2 has sectors 0 to 7 of &H1000, sectors 8 to 21 of &H8000 up to &H78000, and
            ' sectors 22 to 27 of &H1000 up to &H7E000.
            If Address >= &H0 And Address < &H8000 Then
                a = Int(Address / &H1000)
            End If
            If Address >= &H8000 And Address < &H78000 Then
                ' For example, &H10000 gives Int(&H8000 / &H8000) = 1, plus 8, which is sector 9.
                a = Int((Address - &H8000) / &H8000) + 8
            End If
            If Address >= &H78000 And Address < &H7E000 Then
                ' For example, &H79000 gives Int(&H1000 / &H1000) = 1, plus 22, which is sector
                ' 23.
                a = Int((Address - &H78000) / &H1000) + 22
            End If
        End If

        ' An unset a is 0, so an out-of-range address and sector 0 cannot be told apart from the
        ' result alone.
        SectorNumber = a
    End Function

    ''' <summary>
    ''' Inverse of SectorNumber: the first byte of Sector under SectorModel. Sectors past the
    ''' layout, 17 and up for layout 1 or 28 and up for layout 2, return 0. Layout 0 has no upper
    ''' bound.
    ''' </summary>
    Private Function StartOfSector(ByRef Sector As Byte) As Integer
        Dim a As Integer

        '---------------------------------------------------------

        '|
        If SectorModel = 0 Then
            ' For example, sector 14 gives 14 * &H2000 = &H1C000. A large sector number still
            ' yields an address past MaxAdd.
            a = Sector * &H2000
        End If

        '|
        If SectorModel = 1 Then
            If Sector >= 0S And Sector < 8S Then
                ' Each branch reverses the matching SectorNumber range: it subtracts the region's
                ' first sector, multiplies by the region's sector size, and adds the region's base
                ' address.
                a = Sector * &H2000
            End If
            If Sector >= 8S And Sector < 10S Then
                ' For example, sector 9 gives 1 * &H10000 + &H10000 = &H20000.
                a = (Sector - 8) * &H10000 + &H10000
            End If
            If Sector >= 10S And Sector < 17S Then
                ' For example, sector 16 gives 6 * &H2000 + &H30000 = &H3C000.
                a = (Sector - 10) * &H2000 + &H30000
            End If
        End If

        '|
        If SectorModel = 2 Then
            If Sector >= 0S And Sector < 8S Then
                a = Sector * &H1000
            End If
            If Sector >= 8S And Sector < 22S Then
                ' For example, sector 8 gives 0 * &H8000 + &H8000 = &H8000, which is the boundary
                ' where the 32 KB region begins.
                a = (Sector - 8) * &H8000 + &H8000
            End If
            If Sector >= 22S And Sector < 28S Then
                ' For example, sector 27 gives 5 * &H1000 + &H78000 = &H7D000.
                a = (Sector - 22) * &H1000 + &H78000
            End If
        End If

        StartOfSector = a
    End Function

    ''' <summary>
    ''' Returns the inclusive last byte of Sector under SectorModel. This is the next sector's start
    ''' minus 1, computed with the same region formulas as StartOfSector. Sectors outside layouts 1
    ''' and 2 leave the result at 0, so the range from start to end is 0..0 for them.
    ''' </summary>
    Private Function EndOfSector(ByRef Sector As Byte) As Integer
        Dim a As Integer

        '---------------------------------------------------------

        '|
        If SectorModel = 0 Then
            ' For example, sector 14 gives 15 * &H2000 - 1 = &H1DFFF, which is MaxAdd for the
            ' 15-sector devices.
            a = (Sector + 1) * &H2000 - 1
        End If

        '|
        If SectorModel = 1 Then
            If Sector >= 0S And Sector < 8S Then
                a = (Sector + 1) * &H2000 - 1
            End If
            If Sector >= 8S And Sector < 10S Then
                ' For example, sector 8 gives 1 * &H10000 + &H10000 - 1 = &H1FFFF.
                a = ((Sector - 8) + 1) * &H10000 + &H10000 - 1
            End If
            If Sector >= 10S And Sector < 17S Then
                ' For example, sector 16 gives 7 * &H2000 + &H30000 - 1 = &H3DFFF, which is MaxAdd
                ' for the layout 1 devices.
                a = ((Sector - 10) + 1) * &H2000 + &H30000 - 1
            End If
        End If

        '|
        If SectorModel = 2 Then
            If Sector >= 0S And Sector < 8S Then
                a = (Sector + 1) * &H1000 - 1
            End If
            If Sector >= 8S And Sector < 22S Then
                ' For example, sector 21 gives 14 * &H8000 + &H8000 - 1 = &H77FFF, one below where
                ' the upper 4 KB region starts.
                a = ((Sector - 8) + 1) * &H8000 + &H8000 - 1
            End If
            If Sector >= 22S And Sector < 28S Then
                ' For example, sector 26 gives 5 * &H1000 + &H78000 - 1 = &H7CFFF, which is MaxAdd
                ' for the &H7D000 devices.
                a = ((Sector - 22) + 1) * &H1000 + &H78000 - 1
            End If
        End If

        ' Together with StartOfSector, every sector's byte count comes from its own region, for
        ' example &H8000 for sector 10 under layout 2.
        EndOfSector = a
    End Function

End Class
