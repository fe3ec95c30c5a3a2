' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library): Mono has no
' implementation of it and NuGet serves none. It holds only the members that the forms call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace VB6

    Public Module Support

        ''' <summary>Formats as VB6 did, by handing on to Microsoft.VisualBasic's Format.</summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Global.Microsoft.VisualBasic.Strings.Format(Expression, Style)
        End Function

        ''' <summary>A copy of the font with bold set or cleared.</summary>
        Public Function FontChangeBold(ByVal CurrentFont As Font, ByVal Bold As Boolean) As Font
            If Bold Then Return New Font(CurrentFont, CurrentFont.Style Or FontStyle.Bold)
            Return New Font(CurrentFont, CurrentFont.Style And Not FontStyle.Bold)
        End Function

    End Module

    ''' <summary>
    ''' A VB6 control array: the controls of one name, reached by their index. The events of a
    ''' control put into the array are raised by the array with the control as sender.
    ''' </summary>
    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Members As New Dictionary(Of Short, T)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Control As T, ByVal Index As Short)
            Members(Index) = Control
            HookUp(Control)
        End Sub

        Public Function GetIndex(ByVal Control As T) As Short
            For Each Member As KeyValuePair(Of Short, T) In Members
                If Member.Value Is Control Then Return Member.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Members(Index)
            End Get
        End Property

        Protected Overridable Sub HookUp(ByVal Control As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)

        Public Event Enter As EventHandler
        Public Event Leave As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUp(ByVal Control As TextBox)
            AddHandler Control.Enter, Sub(Sender, E) RaiseEvent Enter(Sender, E)
            AddHandler Control.Leave, Sub(Sender, E) RaiseEvent Leave(Sender, E)
        End Sub

    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUp(ByVal Control As RadioButton)
            AddHandler Control.CheckedChanged, Sub(Sender, E) RaiseEvent CheckedChanged(Sender, E)
        End Sub

    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

    End Class

End Namespace
