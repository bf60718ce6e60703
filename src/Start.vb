Option Strict Off
Option Explicit On
Module start
    'Store the running mode.  TRUE = Auto
    Public AutoMode As Boolean
    'Stores all of the variables as extracted from the command line, if any.
    'The parts apply as follows
    '0->3 - Baud rate
    '4->7 - Crystal frequency
    '8 - Device Number
    '9 - Input File Name
    '10 - Auto Connect
    Public Structure Arguments
        ''' <summary>
        ''' VBFixedArray(10) gives 11 elements, indexes 0 to 10.
        ''' </summary>
        <VBFixedArray(10)> Dim ArgText() As String  'The command text
        <VBFixedArray(10)> Dim ArgDefined() As Boolean  'True if defined by command line

        ''' <summary>
        ''' Call Initialize before use, because the arrays in a new structure start as Nothing.
        ''' </summary>
        Sub Initialize()
            ReDim ArgText(10)
            ReDim ArgDefined(10)
        End Sub
    End Structure
    Public CmdOptions As Arguments

    Public Const MaxFlash As Integer = 516096
    Public Const MaxRAM As Integer = 131072

    Public MaxSize As Integer
    Public RAMSize As Integer
    'The start and end address for copy to and from RAM
    Public MaxRAMAdd As Integer
    Public MinRAMAdd As Integer
    'The start and end address that can be given to Start_Address by other subs
    Public MaxAdd As Integer
    Public MinAdd As Integer


    Public Buffer(MaxFlash) As Byte
    Public BufferChange(MaxFlash) As Boolean

    ''' <summary>
    ''' RAMBuffer and RAMBufferChange are indexed by offset from &amp;H40000000. Upper bounds are
    ''' inclusive, so each array holds its bound plus one element.
    ''' </summary>
    Public RAMBuffer(MaxFlash) As Byte
    Public RAMBufferChange(MaxRAM) As Boolean

    ''' <summary>
    ''' Fills CmdOptions from the positional words of the command line, in the order of the parts
    ''' above, and runs the default instance of Form1, the one the buffer windows call.
    ''' </summary>
    Public Sub Main(ByVal Words() As String)
        Dim Parts() As Short = {0, 4, 8, 9, 10}
        Dim i As Integer
        CmdOptions.Initialize()
        For i = 0 To Math.Min(Words.Length, Parts.Length) - 1
            CmdOptions.ArgText(Parts(i)) = Words(i)
            CmdOptions.ArgDefined(Parts(i)) = True
        Next i
        AutoMode = CmdOptions.ArgDefined(10)
        Application.Run(Form1)
    End Sub

End Module
