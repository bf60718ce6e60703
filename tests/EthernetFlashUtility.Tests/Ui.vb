Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs every test body on one thread that owns all the windows, as the program's own thread does.
''' While a body runs, a timer closes each message box the program shows (answering with its first
''' button) and keeps its text and caption, and accepts an open-file dialog with the name set before,
''' or cancels it while Cancelling is set.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public Cancelling As Boolean
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Closer As System.Windows.Forms.Timer

    Sub New()
        Dim Owner As New Thread(Sub()
                                    Closer = New System.Windows.Forms.Timer With {.Interval = 50}
                                    AddHandler Closer.Tick, AddressOf CloseDialogs
                                    For Each Job As Action In Work.GetConsumingEnumerable()
                                        Job()
                                    Next
                                End Sub)
        Owner.IsBackground = True
        Owner.SetApartmentState(ApartmentState.STA)
        Owner.Start()
    End Sub

    ''' <summary>Runs Body on the window thread and waits for it; its failure is the test's.</summary>
    Public Sub Run(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Messages.Clear()
                     Cancelling = False
                     Closer.Start()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     Closer.Stop()
                     ' Mono's drawing library is not thread-safe: the windows' dropped fonts and
                     ' brushes are finalized here, while this thread draws nothing.
                     GC.Collect()
                     GC.WaitForPendingFinalizers()
                     Done.Set()
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>Lets the window thread handle its messages for a while.</summary>
    Public Sub Pump(Optional ByVal Milliseconds As Integer = 200)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Private Sub CloseDialogs(ByVal Sender As Object, ByVal E As EventArgs)
        For Each Open As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            Dim Text As FieldInfo = Open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If Text IsNot Nothing Then
                Messages.Add(Text.GetValue(Open) & " | " & Open.Text)
                Open.DialogResult = DialogResult.OK
                Open.Close()
            ElseIf Open.Modal Then
                For Each Button As Button In Descendants(Open).OfType(Of Button)()
                    Dim Name As String = Button.Text.Replace("&", "")
                    If If(Cancelling, Name = "Cancel", Name = "Open" Or Name = "Save") Then Button.PerformClick()
                Next
            End If
        Next
    End Sub

    Private Function Descendants(ByVal Parent As Control) As IEnumerable(Of Control)
        Dim All As New List(Of Control)
        For Each Child As Control In Parent.Controls
            All.Add(Child)
            All.AddRange(Descendants(Child))
        Next
        Return All
    End Function

    ''' <summary>Calls a private member of the window, as its own events do.</summary>
    Public Function Invoke(ByVal Target As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        Return Target.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Target, Args)
    End Function
End Module

Friend Module Windows
    ''' <summary>The program's default instance of the main window, shown.</summary>
    Public Function MainWindow() As Form1
        If start.CmdOptions.ArgDefined Is Nothing Then start.CmdOptions.Initialize()
        Dim Window As Form1 = Global.Ethernet_Flash_Utility.My.MyProject.Forms.Form1
        If Not Window.Visible Then Window.Show()
        Ui.Pump(100)
        Return Window
    End Function

    Public Function FlashWindow() As Flash_Buffer
        MainWindow().FlashBufferMenu.PerformClick()
        Ui.Pump(100)
        Return Global.Ethernet_Flash_Utility.My.MyProject.Forms.Flash_Buffer
    End Function

    Public Function RamWindow() As RAM_Buffer
        MainWindow().RAMBufferMenu.PerformClick()
        Ui.Pump(100)
        Return Global.Ethernet_Flash_Utility.My.MyProject.Forms.RAM_Buffer
    End Function

    ''' <summary>Closes the main window, as the user ends the program.</summary>
    Public Sub CloseMainWindow()
        Dim Window As Form1 = Global.Ethernet_Flash_Utility.My.MyProject.Forms.Form1
        If Window.Visible Then Window.Close()
    End Sub

    ''' <summary>Starts the program through Sub Main with these words and runs Check once its window is up.</summary>
    Public Sub StartProgram(ByVal Check As Action(Of Form1), ParamArray Words() As String)
        Dim Window As Form1 = Global.Ethernet_Flash_Utility.My.MyProject.Forms.Form1
        AddHandler Window.Shown, Sub()
                                     Ui.Pump(100)
                                     Check(Window)
                                     Window.Close()
                                 End Sub
        start.Main(Words)
    End Sub
End Module
