' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which is not to be
' had on this machine: the control arrays that the upgraded designers create. Each array keeps its
' member controls by index and raises their events with the member as sender.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New Dictionary(Of Short, T)

        ''' <summary>
        ''' In this stub every array relays only Click, TextChanged, KeyPress and KeyUp (plus
        ''' CheckStateChanged or CheckedChanged for check and option boxes), while the library's
        ''' control arrays also relay the members' other events, such as Enter, Leave, KeyDown and
        ''' the mouse events.
        ''' </summary>
        Public Event Click As EventHandler
        Public Event TextChanged As EventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyUp As KeyEventHandler

        Protected Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return members(index)
            End Get
        End Property

        Public Function GetIndex(ByVal ctl As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In members
                If pair.Value Is ctl Then Return pair.Key
            Next
            Return -1
        End Function

        Public Sub SetIndex(ByVal ctl As T, ByVal index As Short)
            members(index) = ctl
            AddHandler ctl.Click, AddressOf OnClick
            AddHandler ctl.TextChanged, AddressOf OnTextChanged
            AddHandler ctl.KeyPress, AddressOf OnKeyPress
            AddHandler ctl.KeyUp, AddressOf OnKeyUp
            HookEvents(ctl)
        End Sub

        ' Hooks the events that only this kind of member raises.
        Protected Overridable Sub HookEvents(ByVal ctl As T)
        End Sub

        Private Sub OnClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Private Sub OnTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TextChanged(sender, e)
        End Sub

        Private Sub OnKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Private Sub OnKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookEvents(ByVal ctl As CheckBox)
            AddHandler ctl.CheckStateChanged, AddressOf OnCheckStateChanged
        End Sub
        Private Sub OnCheckStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookEvents(ByVal ctl As RadioButton)
            AddHandler ctl.CheckedChanged, AddressOf OnCheckedChanged
        End Sub
        Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
