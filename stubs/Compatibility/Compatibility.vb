' Stand-in for Microsoft.VisualBasic.Compatibility, the VB6 compatibility library: a Windows-only
' Microsoft library that can't be had here. It holds only the members the programs call.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace VB6

    Public Module Support

        ' A list item that carries its VB6 ItemData; the list shows its text.
        Private Class DataItem
            Public ReadOnly Text As String
            Public ReadOnly Data As Integer

            Public Sub New(ByVal text As String, ByVal data As Integer)
                Me.Text = text
                Me.Data = data
            End Sub

            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Public Sub SetItemData(ByVal list As ComboBox, ByVal index As Integer, ByVal data As Integer)
            list.Items(index) = New DataItem(GetItemString(list, index), data)
        End Sub

        Public Function GetItemData(ByVal list As ComboBox, ByVal index As Integer) As Integer
            Dim item As DataItem = TryCast(list.Items(index), DataItem)
            If item Is Nothing Then Return 0
            Return item.Data
        End Function

        Public Function GetItemString(ByVal list As ComboBox, ByVal index As Integer) As String
            Return list.GetItemText(list.Items(index))
        End Function

    End Module

    ' A VB6 control array of text boxes: each box has an index, and the array raises TextChanged
    ' for every box in it, with the box as sender.
    Public Class TextBoxArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly boxes As New Dictionary(Of Short, TextBox)

        Public Event TextChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal box As TextBox, ByVal index As Short)
            boxes(index) = box
            AddHandler box.TextChanged, AddressOf OnTextChanged
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return boxes.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Short) As TextBox
            Get
                Return boxes(index)
            End Get
        End Property

        Private Sub OnTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TextChanged(sender, e)
        End Sub

        ' The designer brackets its SetIndex calls with these; the array needs nothing then.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
