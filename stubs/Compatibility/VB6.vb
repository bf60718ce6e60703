' Stand-in for the VB6 compatibility library (assembly Microsoft.VisualBasic.Compatibility), which
' is not to be had under Mono. It holds only the members the program calls: the control arrays the
' designers build, GetItemString and TwipsToPixelsY.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>The text of the list item at Index, or "" when no item is chosen.</summary>
        Public Function GetItemString(ByVal List As ListControl, ByVal Index As Integer) As String
            Dim Box As ComboBox = DirectCast(List, ComboBox)
            If Index < 0 OrElse Index >= Box.Items.Count Then Return ""
            Return Box.GetItemText(Box.Items(Index))
        End Function

        ''' <summary>Twips (1/1440 inch) to pixels at the screen's vertical resolution.</summary>
        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Using Screen As New Bitmap(1, 1), G As Graphics = Graphics.FromImage(Screen)
                Return Y * G.DpiY / 1440
            End Using
        End Function

    End Module

    ''' <summary>
    ''' Controls joined under one name by index. The events of every member are raised as the
    ''' array's own, with the member as sender, once the designer has ended its initialization.
    ''' </summary>
    Public MustInherit Class BaseControlArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Controls As New Dictionary(Of Short, Control)
        Protected Initializing As Boolean

        Protected Sub New(ByVal Container As IContainer)
            If Container IsNot Nothing Then Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Ctl As Control, ByVal Index As Short)
            Controls(Index) = Ctl
            HookEvents(Ctl)
        End Sub

        Public Function GetIndex(ByVal Ctl As Control) As Short
            For Each Pair As KeyValuePair(Of Short, Control) In Controls
                If Pair.Value Is Ctl Then Return Pair.Key
            Next
            Return -1
        End Function

        Protected Function GetItem(ByVal Index As Short) As Control
            Return Controls(Index)
        End Function

        Protected MustOverride Sub HookEvents(ByVal Ctl As Control)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As RadioButton
            Get
                Return DirectCast(GetItem(Index), RadioButton)
            End Get
        End Property

        Protected Overrides Sub HookEvents(ByVal Ctl As Control)
            AddHandler DirectCast(Ctl, RadioButton).CheckedChanged,
                Sub(Sender As Object, E As EventArgs)
                    If Not Initializing Then RaiseEvent CheckedChanged(Sender, E)
                End Sub
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray

        Public Event Validating As CancelEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As TextBox
            Get
                Return DirectCast(GetItem(Index), TextBox)
            End Get
        End Property

        Protected Overrides Sub HookEvents(ByVal Ctl As Control)
            AddHandler Ctl.Validating,
                Sub(Sender As Object, E As CancelEventArgs)
                    If Not Initializing Then RaiseEvent Validating(Sender, E)
                End Sub
        End Sub
    End Class

End Namespace
