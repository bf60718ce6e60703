Imports System.IO

''' <summary>
''' The board stand-in for the tests: serial through a socat pseudo-terminal pair linked as COM1 in
''' a folder of its own (the program's working folder), and UDP on 127.0.0.1:47000.
''' </summary>
Friend Module BoardLink
    Public ReadOnly Board As New Stand_In.Board(&H7D000, &H8000, 2)
    Public Const BoardPort As String = "47000"

    Sub New()
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "board-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Dim Socat As Process = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=COM1 pty,raw,echo=0,link=board.tty") With {.UseShellExecute = False})
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            Socat.Kill()
                                                            Directory.Delete(Folder, True)
                                                        End Sub
        Do Until File.Exists("board.tty")
            Threading.Thread.Sleep(20)
        Loop
        Board.ServeSerial(Path.Combine(Folder, "board.tty"))
        Board.ServeUdp(CInt(BoardPort))
    End Sub

    ''' <summary>The main window on the serial link, COM1, with DTR/RTS resetting the board.</summary>
    Public Function OnSerial() As Form1
        Dim Window As Form1 = MainWindow()
        Window.Serial.Checked = True
        Window.Com_Number.SelectedIndex = 0
        Window.DTR_RTS_Box.CheckState = CheckState.Checked
        Window.Auto_Exec.CheckState = CheckState.Unchecked
        Return Window
    End Function

    ''' <summary>The main window on the network link to the stand-in.</summary>
    Public Function OnNetwork() As Form1
        Dim Window As Form1 = MainWindow()
        Window.Network.Checked = True
        Window.MAC_ADDRESS.Text = "00:1A:2B:3C:4D:5E"
        Window.IP_Address.Text = "127.0.0.1"
        Window.Port_Address.Text = BoardPort
        Window.Port_Source.Text = "47001"
        Window.Auto_Exec.CheckState = CheckState.Unchecked
        Return Window
    End Function

    ''' <summary>Has the stand-in garble the next data line it receives or sends.</summary>
    Public Sub GarbleNextDataLine()
        Board.NoisyLine = CInt(GetType(Stand_In.Board).GetField("DataLines", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Board)) + 1
    End Sub

    ''' <summary>Writes Data from address Base (within one 64 KB page) as an Intel HEX file and gives its name.</summary>
    Public Function HexFile(ByVal Data() As Byte, Optional ByVal Base As Integer = 0) As String
        Dim Name As String = Path.GetFullPath("test.hex")
        Dim Lines As New List(Of String)
        If Base <> 0 Then Lines.Add(":02000004" & (Base >> 16).ToString("X4") & ((256 - 6 - (Base >> 24 And &HFF) - (Base >> 16 And &HFF)) And &HFF).ToString("X2"))
        For Address As Integer = 0 To Data.Length - 1 Step 16
            Dim Count As Integer = Math.Min(16, Data.Length - Address)
            Dim Where As Integer = (Base And &HFFFF) + Address
            Dim Record As New List(Of Byte) From {CByte(Count), CByte(Where >> 8), CByte(Where And &HFF), 0}
            Record.AddRange(Data.Skip(Address).Take(Count))
            Record.Add(CByte((256 - Record.Sum(Function(B) CInt(B)) Mod 256) Mod 256))
            Lines.Add(":" & String.Concat(Record.Select(Function(B) B.ToString("X2"))))
        Next
        Lines.Add(":00000001FF")
        File.WriteAllLines(Name, Lines)
        Return Name
    End Function

    ''' <summary>64 bytes of code: 0, 1, 2, ... 63.</summary>
    Public Function Code() As Byte()
        Return Enumerable.Range(0, 64).Select(Function(i) CByte(i)).ToArray()
    End Function
End Module
