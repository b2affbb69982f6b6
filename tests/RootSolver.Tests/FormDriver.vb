Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports Microsoft.VisualBasic.Compatibility.VB6

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives a real frmRtMain as a person would: shown, typed into, clicked.
Friend Module FormDriver
	Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

	' Upgraded begins behind the licence check, as cmdUpgrd_Click does after a valid password.
	Function ShowForm(Optional ByVal Upgraded As Boolean = False) As frmRtMain
		Dim Form As New frmRtMain()
		Form.Show()
		Application.DoEvents()
		If Upgraded Then
			GetType(frmRtMain).GetField("Upgrd", Hidden).SetValue(Form, True)
			GetType(frmRtMain).GetMethod("FormInit", Hidden).Invoke(Form, Nothing)
		End If
		Return Form
	End Function

	Sub Type(ByVal Boxes As TextBoxArray, ByVal ParamArray Values() As String)
		For Index As Short = 0 To Values.Length - 1
			Boxes(Index).Text = Values(Index)
		Next
	End Sub

	Function Texts(ByVal Boxes As TextBoxArray, ByVal ParamArray Indexes() As Short) As String()
		Return Indexes.Select(Function(Index) Boxes(Index).Text).ToArray()
	End Function

	' Clicks the button and answers each dialog it opens: a message box is closed and its text
	' kept; the password prompt gets Reply and OK, or Cancel where Reply is empty.
	Function Click(ByVal Button As Button, Optional ByVal Reply As String = "") As List(Of String)
		Dim Shown As New List(Of String)
		Dim Answered As New List(Of Form)
		Dim Watch As New Timer() With {.Interval = 50}
		AddHandler Watch.Tick, Sub()
			For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
				If Dialog Is Button.FindForm() OrElse Answered.Contains(Dialog) Then Continue For
				Answered.Add(Dialog)
				Dim Message As FieldInfo = Dialog.GetType().GetField("msgbox_text", Hidden)
				If Message IsNot Nothing Then
					Shown.Add(Message.GetValue(Dialog))
					Dialog.Close()
				Else
					Dialog.Controls.OfType(Of TextBox)().First().Text = Reply
					Dialog.Controls.OfType(Of Button)().First(Function(B) B.Text = If(Reply = "", "Cancel", "OK")).PerformClick()
				End If
			Next
		End Sub
		Watch.Start()
		Button.PerformClick()
		Watch.Dispose()
		Return Shown
	End Function
End Module
