' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.ButtonArray, written for this project
' because the VB6 compatibility library is not to be had under Mono. It holds only the members
' that frmCalc calls: buttons given an index raise one Click event with the button as sender.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class ButtonArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly indices As New Dictionary(Of Button, Short)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal button As Button, ByVal index As Short)
            indices(button) = index
            AddHandler button.Click, AddressOf OnButtonClick
        End Sub

        Public Function GetIndex(ByVal button As Object) As Short
            Return indices(DirectCast(button, Button))
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As Button
            Get
                Return indices.First(Function(pair) pair.Value = index).Key
            End Get
        End Property

        Private Sub OnButtonClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
