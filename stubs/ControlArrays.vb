' Stand-in for the VB6 compatibility library's control arrays, which are not to be had here.
' A control registered with SetIndex is reached by its index, and its events are raised again
' by the array with that control as the sender, so the form's Handles clauses on the array run.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
	Public MustInherit Class ControlArray(Of T As Control)
		Inherits Component
		Implements ISupportInitialize

		Private ReadOnly Members As New Dictionary(Of Short, T)

		Public Sub New(ByVal Container As IContainer)
			Container.Add(Me)
		End Sub

		Default Public ReadOnly Property Item(ByVal Index As Short) As T
			Get
				Return Members(Index)
			End Get
		End Property

		Public Sub SetIndex(ByVal Ctl As T, ByVal Index As Short)
			Members(Index) = Ctl
			Hook(Ctl)
		End Sub

		Public Function GetIndex(ByVal Ctl As T) As Short
			For Each Member As KeyValuePair(Of Short, T) In Members
				If Member.Value Is Ctl Then Return Member.Key
			Next
			Return -1
		End Function

		' Each kind of array passes on the events that the form handles.
		Protected Overridable Sub Hook(ByVal Ctl As T)
		End Sub

		Public Sub BeginInit() Implements ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements ISupportInitialize.EndInit
		End Sub
	End Class

	Public Class LabelArray
		Inherits ControlArray(Of Label)

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub
	End Class

	Public Class RadioButtonArray
		Inherits ControlArray(Of RadioButton)

		Public Event CheckedChanged As EventHandler

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub

		Protected Overrides Sub Hook(ByVal Ctl As RadioButton)
			AddHandler Ctl.CheckedChanged, Sub(Sender, E) RaiseEvent CheckedChanged(Sender, E)
		End Sub
	End Class

	Public Class TextBoxArray
		Inherits ControlArray(Of TextBox)

		Public Event Enter As EventHandler
		Public Event Leave As EventHandler
		Public Event TextChanged As EventHandler

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub

		Protected Overrides Sub Hook(ByVal Ctl As TextBox)
			AddHandler Ctl.Enter, Sub(Sender, E) RaiseEvent Enter(Sender, E)
			AddHandler Ctl.Leave, Sub(Sender, E) RaiseEvent Leave(Sender, E)
			AddHandler Ctl.TextChanged, Sub(Sender, E) RaiseEvent TextChanged(Sender, E)
		End Sub
	End Class
End Namespace
