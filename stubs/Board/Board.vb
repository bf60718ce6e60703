' Stand-in for the board the program programs, which can't be had here: a flash and RAM image of one
' LPC2xxx part behind its in-system-programming boot loader. It answers the boot loader's commands
' (../shared/DEVICE.md) on a serial line, the far end of a pseudo-terminal pair that socat links to
' COM1, and over UDP on 127.0.0.1. It runs nothing: "G" is only recorded.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class Board
    Public Const RamStart As Integer = &H40000000

    Public ReadOnly Flash() As Byte
    Public ReadOnly Ram() As Byte
    Public PartId As String = "67305253"
    Public BootMajor As String = "2"
    Public BootMinor As String = "12"
    ''' <summary>When above 0, the data line received or sent with this number (counted from 1) gets line noise.</summary>
    Public NoisyLine As Integer
    ''' <summary>Every "G" as "address mode".</summary>
    Public ReadOnly Runs As New List(Of String)

    Private ReadOnly SectorStarts As New List(Of Integer)
    Private ReadOnly Prepared As New HashSet(Of Integer)
    Private DataLines As Integer

    ''' <summary>Layout as the program's SectorModel: 0 all 8 KB; 1 8 KB, 64 KB from 64 KB to 192 KB;
    ''' 2 4 KB, 32 KB from 32 KB to 480 KB.</summary>
    Public Sub New(ByVal FlashSize As Integer, ByVal RamSize As Integer, ByVal Layout As Integer)
        ReDim Flash(FlashSize - 1)
        ReDim Ram(RamSize - 1)
        For i As Integer = 0 To FlashSize - 1
            Flash(i) = &HFF
        Next
        Dim Address As Integer = 0
        Do While Address < FlashSize
            SectorStarts.Add(Address)
            Dim Large As Boolean = (Layout = 1 AndAlso Address >= &H10000 AndAlso Address < &H30000) OrElse
                                   (Layout = 2 AndAlso Address >= &H8000 AndAlso Address < &H78000)
            Address += If(Large, If(Layout = 1, &H10000, &H8000), If(Layout = 2, &H1000, &H2000))
        Loop
        SectorStarts.Add(FlashSize)
    End Sub

    Public Shared Sub Main(ByVal Args() As String)
        Dim Options As New Dictionary(Of String, String)
        For i As Integer = 0 To Args.Length - 2 Step 2
            Options(Args(i)) = Args(i + 1)
        Next
        Dim Chip As New Board(Number(Options, "--flash", &H7D000), Number(Options, "--ram", &H8000), Number(Options, "--layout", 2))
        If Options.ContainsKey("--part") Then Chip.PartId = Options("--part")
        Chip.NoisyLine = Number(Options, "--noise", 0)
        If Options.ContainsKey("--serial") Then Chip.ServeSerial(Options("--serial"))
        If Options.ContainsKey("--udp") Then Chip.ServeUdp(Number(Options, "--udp", 0))
        Console.WriteLine("Board stand-in: part " & Chip.PartId & ", flash " & Chip.Flash.Length & ", RAM " & Chip.Ram.Length)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Private Shared Function Number(ByVal Options As Dictionary(Of String, String), ByVal Name As String, ByVal Otherwise As Integer) As Integer
        If Not Options.ContainsKey(Name) Then Return Otherwise
        Return CInt(Options(Name).Replace("0x", "&H"))
    End Function

    ''' <summary>Answers on the serial line at Path (the pseudo-terminal end), with echo and handshake.</summary>
    Public Sub ServeSerial(ByVal Path As String)
        Dim Worker As New Thread(
            Sub()
                Dim Line As New FileStream(Path, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                Dim Link As New Session(Me, True, Sub(Text) Line.Write(Encoding.ASCII.GetBytes(Text), 0, Text.Length))
                Dim Data(4095) As Byte
                Do
                    Dim Count As Integer
                    Try
                        Count = Line.Read(Data, 0, Data.Length)
                    Catch ex As IOException
                        Count = 0
                    End Try
                    If Count = 0 Then Thread.Sleep(20)
                    Link.Feed(Encoding.ASCII.GetString(Data, 0, Count))
                    Line.Flush()
                Loop
            End Sub)
        Worker.IsBackground = True
        Worker.Start()
    End Sub

    ''' <summary>Answers each datagram to 127.0.0.1:Port, one line a datagram back to the sender.</summary>
    Public Sub ServeUdp(ByVal Port As Integer)
        Dim Socket As New UdpClient(New IPEndPoint(IPAddress.Loopback, Port))
        Dim Sender As New IPEndPoint(IPAddress.Any, 0)
        Dim Link As New Session(Me, False, Sub(Text)
                                               Dim Data() As Byte = Encoding.ASCII.GetBytes(Text)
                                               Socket.Send(Data, Data.Length, Sender)
                                           End Sub)
        Dim Worker As New Thread(
            Sub()
                Do
                    Try
                        Link.Feed(Encoding.ASCII.GetString(Socket.Receive(Sender)))
                    Catch ex As SocketException
                    End Try
                Loop
            End Sub)
        Worker.IsBackground = True
        Worker.Start()
    End Sub

    Private Function Readable(ByVal Address As Integer, ByVal Count As Integer) As Boolean
        Return Count > 0 AndAlso (InFlash(Address, Count) OrElse InRam(Address, Count))
    End Function

    Private Function InFlash(ByVal Address As Integer, ByVal Count As Integer) As Boolean
        Return Address >= 0 AndAlso Address + Count <= Flash.Length
    End Function

    Private Function InRam(ByVal Address As Integer, ByVal Count As Integer) As Boolean
        Return Address >= RamStart AndAlso Address - RamStart + Count <= Ram.Length
    End Function

    Private Function Peek(ByVal Address As Integer) As Byte
        If Address >= RamStart Then Return Ram(Address - RamStart)
        Return Flash(Address)
    End Function

    Private Function ValidSectors(ByVal First As Integer, ByVal Last As Integer) As Boolean
        Return First >= 0 AndAlso First <= Last AndAlso Last < SectorStarts.Count - 1
    End Function

    Private Function SectorOf(ByVal Address As Integer) As Integer
        Dim Sector As Integer = 0
        Do While SectorStarts(Sector + 1) <= Address
            Sector += 1
        Loop
        Return Sector
    End Function

    ''' <summary>Runs one command line and gives the answer lines.</summary>
    Private Function Command(ByVal Words() As String) As List(Of String)
        Dim Answer As New List(Of String)
        Dim A(2) As Integer
        For i As Integer = 1 To Math.Min(Words.Length - 1, 3)
            If Not Integer.TryParse(Words(i), A(i - 1)) Then A(i - 1) = -1
        Next
        Select Case Words(0)
            Case "K"
                Answer.AddRange({"0", BootMinor, BootMajor})
            Case "J"
                Answer.AddRange({"0", PartId})
            ' The real boot loader refuses erase, copy and go with a locked status until this
            ' unlock code has been given. Here the answer is the only effect: no locked state is
            ' kept, so "E", "C" and "G" work whether or not "U" came first.
            Case "U"
                Answer.Add(If(A(0) = 23130, "0", "1"))
            Case "P"
                If Not ValidSectors(A(0), A(1)) Then Return New List(Of String) From {"7"}
                For Sector As Integer = A(0) To A(1)
                    Prepared.Add(Sector)
                Next
                Answer.Add("0")
            Case "E"
                If Not ValidSectors(A(0), A(1)) Then Return New List(Of String) From {"7"}
                For Sector As Integer = A(0) To A(1)
                    If Not Prepared.Contains(Sector) Then Return New List(Of String) From {"9"}
                Next
                For Address As Integer = SectorStarts(A(0)) To SectorStarts(A(1) + 1) - 1
                    Flash(Address) = &HFF
                Next
                Prepared.Clear()
                Answer.Add("0")
            Case "I"
                If Not ValidSectors(A(0), A(1)) Then Return New List(Of String) From {"7"}
                For Address As Integer = SectorStarts(A(0)) To SectorStarts(A(1) + 1) - 1 Step 4
                    Dim Word As UInteger = BitConverter.ToUInt32(Flash, Address)
                    If Word <> UInteger.MaxValue Then Return New List(Of String) From {"8", CStr(Address), CStr(Word)}
                Next
                Answer.Add("0")
            Case "C"
                ' Only the ranges are checked here. The real boot loader also requires a flash
                ' address on a 256-byte boundary, a RAM address on a word boundary and a count of
                ' 256, 512, 1024 or 4096, so a copy this stub accepts may still fail on the board.
                If Not InFlash(A(0), A(2)) Then Return New List(Of String) From {"3"}
                If Not InRam(A(1), A(2)) Then Return New List(Of String) From {"2"}
                For Sector As Integer = SectorOf(A(0)) To SectorOf(A(0) + A(2) - 1)
                    If Not Prepared.Contains(Sector) Then Return New List(Of String) From {"9"}
                Next
                ' Writing flash can only clear bits.
                For i As Integer = 0 To A(2) - 1
                    Flash(A(0) + i) = Flash(A(0) + i) And Ram(A(1) - RamStart + i)
                Next
                Prepared.Clear()
                Answer.Add("0")
            Case "M"
                If Not Readable(A(0), A(2)) OrElse Not Readable(A(1), A(2)) Then Return New List(Of String) From {"4"}
                For i As Integer = 0 To A(2) - 1
                    If Peek(A(0) + i) <> Peek(A(1) + i) Then Return New List(Of String) From {"10", CStr(A(0) + i), CStr(Peek(A(0) + i))}
                Next
                Answer.Add("0")
            Case "G"
                If Words.Length < 3 OrElse (Words(2) <> "A" AndAlso Words(2) <> "T") OrElse Not Readable(A(0), 4) Then Return New List(Of String) From {"4"}
                SyncLock Runs
                    Runs.Add(A(0) & " " & Words(2))
                End SyncLock
                Console.WriteLine("Run from " & A(0) & " in mode " & Words(2))
                Answer.Add("0")
            ' Commands this stub lacks fall through to here and get "1", though the real boot
            ' loader carries them out. These include "A" to switch echo and "B" to set the baud
            ' rate. Echo therefore stays as the constructor set it: on for serial and off for UDP.
            Case Else
                Answer.Add("1")
        End Select
        Return Answer
    End Function

    ''' <summary>
    ''' One link's side of the protocol: lines in, answers out, and the state of a "W" or "R"
    ''' transfer, which moves in blocks of 20 lines of up to 45 bytes, each closed by its byte sum.
    ''' </summary>
    Private Class Session
        Private ReadOnly Chip As Board
        Private ReadOnly Echo As Boolean
        Private ReadOnly Send As Action(Of String)
        Private Received As String = ""
        ' Serial handshake: 0 waits for "?", 1 for "Synchronized", 2 for the crystal, 3 commands.
        Private Stage As Integer
        Private Transfer As String = ""
        Private Address, Left, BlockAddress, BlockLeft, BlockLines, BlockSum As Integer
        Private WaitSum As Boolean

        Public Sub New(ByVal Chip As Board, ByVal Echo As Boolean, ByVal Send As Action(Of String))
            Me.Chip = Chip
            Me.Echo = Echo
            Me.Send = Send
            Stage = If(Echo, 0, 3)
        End Sub

        Public Sub Feed(ByVal Text As String)
            For Each C As Char In Text
                If C = "?"c AndAlso Echo AndAlso Transfer = "" AndAlso Received = "" Then
                    Stage = 1
                    Send("Synchronized" & vbCrLf)
                ElseIf Stage = 0 Then
                    Continue For
                ElseIf C = vbLf Then
                    Dim Line As String = Received.TrimEnd(ChrW(13))
                    Received = ""
                    SyncLock Chip
                        Take(Line)
                    End SyncLock
                Else
                    Received &= C
                End If
            Next
        End Sub

        Private Sub Answer(ByVal Lines As IEnumerable(Of String))
            For Each Line As String In Lines
                Send(Line & vbCrLf)
            Next
        End Sub

        Private Sub Take(ByVal Line As String)
            If Echo Then Send(Line & vbCrLf)
            If Stage = 1 Then
                If Line = "Synchronized" Then Stage = 2 : Answer({"OK"})
            ElseIf Stage = 2 Then
                Stage = 3
                Answer({"OK"})
            ElseIf Transfer = "W" Then
                TakeWritten(Line)
            ElseIf Transfer = "R" Then
                If Line = "OK" Then
                    BlockAddress = Address
                    BlockLeft = Left
                    If Left = 0 Then Transfer = ""
                End If
                If Transfer = "R" AndAlso (Line = "OK" OrElse Line = "RESEND") Then SendBlock()
            ElseIf Line <> "" Then
                Dim Words() As String = Line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim Count As Integer = 0
                If (Words(0) = "W" OrElse Words(0) = "R") AndAlso Words.Length = 3 AndAlso Integer.TryParse(Words(1), Address) AndAlso Integer.TryParse(Words(2), Count) Then
                    If Count <= 0 Then
                        Answer({"6"})
                    ElseIf If(Words(0) = "W", Not Chip.InRam(Address, Count), Not Chip.Readable(Address, Count)) Then
                        Answer({"4"})
                    Else
                        Answer({"0"})
                        Transfer = Words(0)
                        Left = Count
                        BlockAddress = Address
                        BlockLeft = Count
                        If Transfer = "R" Then SendBlock()
                    End If
                Else
                    Answer(Chip.Command(Words))
                End If
            End If
        End Sub

        Private Sub TakeWritten(ByVal Line As String)
            If WaitSum Then
                WaitSum = False
                Dim Good As Boolean = (Line = CStr(BlockSum))
                Answer({If(Good, "OK", "RESEND")})
                If Good Then
                    BlockLeft = Left
                    BlockAddress = Address
                    If Left = 0 Then Transfer = ""
                Else
                    Address = BlockAddress
                    Left = BlockLeft
                End If
                BlockLines = 0
                BlockSum = 0
                Return
            End If
            Dim Data() As Byte = Decode(Line)
            Chip.DataLines += 1
            If Chip.DataLines = Chip.NoisyLine AndAlso Data.Length > 0 Then Data(0) = CByte(Data(0) Xor &H10)
            For Each Value As Byte In Data
                If Left > 0 Then
                    Chip.Ram(Address - RamStart) = Value
                    Address += 1
                    Left -= 1
                    BlockSum += Value
                End If
            Next
            BlockLines += 1
            WaitSum = (BlockLines = 20 OrElse Left = 0)
        End Sub

        ' Up to 20 lines from the block's start, then their sum; Address and Left move past them.
        Private Sub SendBlock()
            Dim Sum As Integer = 0
            Dim Here As Integer = BlockAddress
            Left = BlockLeft
            For Line As Integer = 1 To 20
                If Left = 0 Then Exit For
                Dim Count As Integer = Math.Min(45, Left)
                Dim Data(Count - 1) As Byte
                For i As Integer = 0 To Count - 1
                    Data(i) = Chip.Peek(Here + i)
                    Sum += Data(i)
                Next
                Chip.DataLines += 1
                If Chip.DataLines = Chip.NoisyLine Then Data(0) = CByte(Data(0) Xor &H10)
                Answer({Encode(Data)})
                Here += Count
                Left -= Count
            Next
            Answer({CStr(Sum)})
            Address = Here
        End Sub
    End Class

    ''' <summary>The count + 32, then each 3 bytes as 4 characters of 6 bits + 32, with 0 as "`".</summary>
    Public Shared Function Encode(ByVal Data() As Byte) As String
        Dim Text As New StringBuilder
        Text.Append(Character(Data.Length))
        For i As Integer = 0 To Data.Length - 1 Step 3
            Dim Group As Integer = CInt(Data(i)) << 16
            If i + 1 < Data.Length Then Group = Group Or (CInt(Data(i + 1)) << 8)
            If i + 2 < Data.Length Then Group = Group Or Data(i + 2)
            For Shift As Integer = 18 To 0 Step -6
                Text.Append(Character((Group >> Shift) And &H3F))
            Next
        Next
        Return Text.ToString()
    End Function

    Private Shared Function Character(ByVal Value As Integer) As Char
        Return If(Value = 0, "`"c, ChrW(Value + 32))
    End Function

    Public Shared Function Decode(ByVal Line As String) As Byte()
        If Line = "" Then Return New Byte() {}
        Dim Count As Integer = Value(Line(0))
        Dim Data As New List(Of Byte)
        For i As Integer = 1 To Line.Length - 4 Step 4
            Dim Group As Integer = 0
            For j As Integer = 0 To 3
                Group = (Group << 6) Or Value(Line(i + j))
            Next
            Data.AddRange({CByte(Group >> 16 And &HFF), CByte(Group >> 8 And &HFF), CByte(Group And &HFF)})
        Next
        If Data.Count > Count Then Data.RemoveRange(Count, Data.Count - Count)
        Return Data.ToArray()
    End Function

    Private Shared Function Value(ByVal C As Char) As Integer
        Return If(C = "`"c, 0, (AscW(C) - 32) And &H3F)
    End Function
End Class
