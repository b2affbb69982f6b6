' Stand-in for the program's licence check, whose key scheme is not in this source: it refuses
' every password, so the program stays locked.
Public Module Licence
	Public Function ValidPWD(ByVal ExecID As String, ByVal Pwd As String) As Boolean
		Return False
	End Function

	' Asks for the upgrade password; a valid one is stored where the form's Load reads it back.
	Public Function Upgrade(ByVal ExecName As String, ByVal ExecID As String) As Boolean
		Dim Pwd As String = InputBox("Enter the upgrade password:", ExecName)
		If Pwd = "" Then Return False
		If ValidPWD(ExecID, Pwd) Then
			SaveSetting(ExecName, "Startup", "Password", Pwd)
			Return True
		End If
		MsgBox("The password is not valid.", MsgBoxStyle.OkOnly, ExecName)
		Return False
	End Function
End Module
