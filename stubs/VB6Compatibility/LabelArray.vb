' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.LabelArray of the VB6 compatibility
' library, which is not to be had here: the members the program calls, with a Click event that
' any of its labels raises, the label being the sender.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly labels As New Dictionary(Of Short, Label)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Puts the label at the index and passes its clicks on as this array's Click.</summary>
        Public Sub SetIndex(ByVal o As Label, ByVal index As Short)
            labels(index) = o
            AddHandler o.Click, AddressOf OnLabelClick
        End Sub

        Public Function GetIndex(ByVal o As Label) As Short
            For Each entry As KeyValuePair(Of Short, Label) In labels
                If entry.Value Is o Then Return entry.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As Label
            Get
                Return labels(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return labels.Count
            End Get
        End Property

        Private Sub OnLabelClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
