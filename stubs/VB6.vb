' Stand-in for Microsoft.VisualBasic.Compatibility.VB6, which no registry serves and Mono lacks:
' only the control arrays and the Format that frmMMMain calls.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

	Public Module Support
		Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
			Return Strings.Format(Expression, Style)
		End Function
	End Module

	' A VB6 control array: controls reached by the index the designer gives each of them.
	Public MustInherit Class ControlArray(Of T As Control)
		Inherits Component
		Implements ISupportInitialize

		Private ReadOnly Items As New Dictionary(Of Short, T)

		Protected Sub New(ByVal Container As IContainer)
			Container.Add(Me)
		End Sub

		Public Sub BeginInit() Implements ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements ISupportInitialize.EndInit
		End Sub

		Public Sub SetIndex(ByVal Ctl As T, ByVal Index As Short)
			Items(Index) = Ctl
			Hook(Ctl)
		End Sub

		Public Function GetIndex(ByVal Ctl As T) As Short
			Return Items.First(Function(Pair) Pair.Value Is Ctl).Key
		End Function

		Default Public ReadOnly Property Item(ByVal Index As Short) As T
			Get
				Return Items(Index)
			End Get
		End Property

		' Passes the control's own event on to the array's, with the control as sender.
		Protected MustOverride Sub Hook(ByVal Ctl As T)
	End Class

	Public Class TextBoxArray
		Inherits ControlArray(Of TextBox)

		Public Event Enter As EventHandler

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub

		Protected Overrides Sub Hook(ByVal Ctl As TextBox)
			AddHandler Ctl.Enter, AddressOf OnEnter
		End Sub

		Private Sub OnEnter(ByVal sender As Object, ByVal e As EventArgs)
			RaiseEvent Enter(sender, e)
		End Sub
	End Class

	Public Class RadioButtonArray
		Inherits ControlArray(Of RadioButton)

		Public Event CheckedChanged As EventHandler

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub

		Protected Overrides Sub Hook(ByVal Ctl As RadioButton)
			AddHandler Ctl.CheckedChanged, AddressOf OnCheckedChanged
		End Sub

		Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
			RaiseEvent CheckedChanged(sender, e)
		End Sub
	End Class

End Namespace
