' Defines the startup form's entry point, constructor and disposal, and declares the controls it
' exposes as public WithEvents fields. Main builds one instance and runs it as the application's
' message loop. The constructor may record that instance in the shared field m_vb6FormDefInstance
' as the default instance, and only then builds the controls through InitializeComponent. Dispose
' releases the designer's components container before the base form tears down its window.
Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Windows Forms needs a single-threaded apartment for clipboard, drag-and-drop and common
	''' dialogs, so the attribute must stay on the entry method.
	''' </summary>
	<System.STAThread()> _
	Public Shared Sub Main()
		' Run shows the form and blocks until it closes, after which Main returns and the process
		' ends.
		System.Windows.Forms.Application.Run(New frmRtMain())
	End Sub
	Public Sub New()
		MyBase.New()
		' Only the first qualifying instance becomes the default, and later instances leave the
		' stored one unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			' While m_InitializingDefInstance is set, the instance under construction is taken as
			' the default with no further check.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' The empty Catch swallows any failure of the entry-point check, such as
				' EntryPoint being Nothing in an assembly with no entry point, and leaves the
				' default unset.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True on an explicit Dispose call and False from finalization, where other
		' managed objects must not be touched.
		If Disposing Then
			' The components container is only created when the designer adds components, so it
			' can be Nothing.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs in both cases so the form's own window resources are always released.
		MyBase.Dispose(Disposing)
	End Sub
    ''' <summary>
    ''' WithEvents lets event handlers attach to these fields through Handles clauses, and
    ''' reassigning a field moves those handlers to the new control.
    ''' </summary>
    Public WithEvents cmdUpgrd As System.Windows.Forms.Button
    ''' <summary>
    ''' The numeric suffix after the underscore numbers controls within a group sharing the same
    ''' prefix, such as the four _txtQrtI boxes numbered 0 to 3.
    ''' </summary>
    Public WithEvents _txtQrtI_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtI_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtI_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtI_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt4Var_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt3Var_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt2Var_1 As System.Windows.Forms.TextBox
    Public WithEvents txt4RSol As System.Windows.Forms.TextBox
    Public WithEvents _txt4Var_0 As System.Windows.Forms.TextBox
    Public WithEvents txt3ISol As System.Windows.Forms.TextBox
    Public WithEvents txt3RSol As System.Windows.Forms.TextBox
    Public WithEvents _txt3Var_0 As System.Windows.Forms.TextBox
    Public WithEvents txt2ISol As System.Windows.Forms.TextBox
    Public WithEvents txt2RSol As System.Windows.Forms.TextBox
    Public WithEvents _txt2Var_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtCo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtCo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtCo_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtCo_3 As System.Windows.Forms.TextBox
    Public WithEvents cmdQuartic As System.Windows.Forms.Button
    Public WithEvents _txtQrtR_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtQrtR_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_5 As System.Windows.Forms.TextBox
    Public WithEvents cmdCpx As System.Windows.Forms.Button
    Public WithEvents txtCpxE As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtCpxI_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeR_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeI_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeI_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtQuadI_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtQuadI_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtQuadR_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtQuadR_0 As System.Windows.Forms.TextBox
    Public WithEvents cmdCubic As System.Windows.Forms.Button
    Public WithEvents cmdQuadratic As System.Windows.Forms.Button
    Public WithEvents _txtQuadCo_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtQuadCo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtQuadCo_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeCo_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeCo_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtCubeCo_0 As System.Windows.Forms.TextBox
    Public WithEvents cmdIntExt As System.Windows.Forms.Button
    Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
    Public WithEvents _txtInterpY_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtInterpX_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtInterpY_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtInterpY_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtInterpX_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtInterpX_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only three labels of this prefix are declared here, numbered 18 to 20.
    ''' </summary>
    Public WithEvents _Label5_20 As System.Windows.Forms.Label
    Public WithEvents _Label5_19 As System.Windows.Forms.Label
    Public WithEvents _Label5_18 As System.Windows.Forms.Label
#End Region
End Class
