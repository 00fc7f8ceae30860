' Stand-in for Microsoft.VisualBasic.Compatibility, the VB6 compatibility library, which is not to
' be had here. It holds only the members that the forms call: the button, label and text box
' control arrays, GetPath and GetItemString.
Imports System.ComponentModel

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>
        ''' The folder that PFAS.exe is in, without a trailing separator.
        ''' </summary>
        Public Function GetPath() As String
            Return IO.Path.GetDirectoryName(GetType(Support).Assembly.Location)
        End Function

        Public Function GetItemString(ByVal LB As ComboBox, ByVal Index As Integer) As String
            Return LB.Items(Index).ToString()
        End Function
    End Module

    ''' <summary>
    ''' A VB6 control array: the controls registered with SetIndex, each under its index, and their
    ''' Click, TextChanged and KeyPress events raised again with that control as sender.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly indices As New Dictionary(Of T, Short)

        Public Event Click As EventHandler
        Public Event TextChanged As EventHandler
        Public Event KeyPress As KeyPressEventHandler

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            indices(o) = Index
            AddHandler o.Click, AddressOf ControlClick
            AddHandler o.TextChanged, AddressOf ControlTextChanged
            AddHandler o.KeyPress, AddressOf ControlKeyPress
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            Return indices(o)
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return indices.First(Function(pair) pair.Value = Index).Key
            End Get
        End Property

        Private Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Private Sub ControlTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TextChanged(sender, e)
        End Sub

        Private Sub ControlKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
