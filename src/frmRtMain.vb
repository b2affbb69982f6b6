' Windows Forms form that declares a tooltip, two shared default-instance fields, and constant
' name, ID and pi values.
Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmRtMain
	Private Shared m_InitializingDefInstance As Boolean
#End Region 
	
	Const ExecName As String = "RootSolver"
	Const ExecID As String = "M5C4"
	Dim Upgrd As Boolean
	''' <summary>
	''' Pi written out to 14 decimal places as a Double constant.
	''' </summary>
	Private Const PI As Double = 3.14159265358979
	
End Class
