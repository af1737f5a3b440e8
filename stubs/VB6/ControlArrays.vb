' Stand-in for the VB6 control arrays of Microsoft.VisualBasic.Compatibility.VB6, which is not to
' be had here. Written from the program's own designer files and forms: each array holds the
' controls given to SetIndex under their index, hands them back by index (Item) or tells a
' control's index (GetIndex), and raises the event its forms handle, with the control as sender.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Enum CheckState
        Unchecked = 0
        Checked = 1
    End Enum

    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly indexed_controls As New Dictionary(Of Short, T)

        Protected Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            indexed_controls(index) = control
            HookUpEvents(control)
        End Sub

        Public Function GetIndex(ByVal control As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In indexed_controls
                If pair.Value Is control Then Return pair.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return indexed_controls(index)
            End Get
        End Property

        Protected Overridable Sub HookUpEvents(ByVal control As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)

        Public Event CheckStateChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal control As CheckBox)
            AddHandler control.CheckStateChanged, Sub(sender, e) RaiseEvent CheckStateChanged(sender, e)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal control As Button)
            AddHandler control.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits BaseControlArray(Of PictureBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TabControlArray
        Inherits BaseControlArray(Of TabControl)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
