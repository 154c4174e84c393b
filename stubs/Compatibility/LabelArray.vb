' Stand-in for LabelArray of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which is not to be had here: a control array of labels, with only the members that Autorun calls.

Namespace Microsoft.VisualBasic.Compatibility.VB6
	Public Class LabelArray
		Inherits Component
		Implements ISupportInitialize

		Private ReadOnly mIndexes As New Dictionary(Of Label, Short)
		Private ReadOnly mLabels As New Dictionary(Of Short, Label)

		Public Event Click As EventHandler
		Public Event DoubleClick As EventHandler
		Public Event MouseMove As MouseEventHandler

		Public Sub New(ByVal Container As IContainer)
			Container.Add(Me)
		End Sub

		''' <summary>
		''' Makes the label element Index of the array; its events are raised by the array with the
		''' label as sender.
		''' </summary>
		Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
			mIndexes(o) = Index
			mLabels(Index) = o
			AddHandler o.Click, Sub(sender, e) RaiseEvent Click(sender, e)
			AddHandler o.DoubleClick, Sub(sender, e) RaiseEvent DoubleClick(sender, e)
			AddHandler o.MouseMove, Sub(sender, e) RaiseEvent MouseMove(sender, e)
		End Sub

		Public Function GetIndex(ByVal o As Label) As Short
			Return mIndexes(o)
		End Function

		Default Public ReadOnly Property Item(ByVal Index As Short) As Label
			Get
				Return mLabels(Index)
			End Get
		End Property

		Public Sub BeginInit() Implements ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements ISupportInitialize.EndInit
		End Sub
	End Class
End Namespace
