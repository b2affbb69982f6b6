' Solves quadratic and monic cubic equations whose coefficients are typed into text-box arrays,
' shows the roots, and evaluates the polynomial at a complex point the user enters. Each button
' handler validates its boxes, calls QuadSolve or CubicSolve to get roots through ByRef
' parameters, and writes them with DisNum, showing the imaginary-part boxes and labels only for
' complex roots. The shared Upgrd flag is set either by the stored-password check at load or by
' the upgrade button. It decides which inputs FormInit enables and how many cubic roots are
' displayed. QuadEq and CubEq re-read the coefficient boxes, so they run only after the handlers
' have checked those boxes.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Creates the form lazily and again after disposal, raising m_InitializingDefInstance only
	''' while the constructor runs.
	''' </summary>
	Public Shared Property DefInstance() As frmRtMain
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmRtMain()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	'CONTROL EVENTS
	Private Sub cmdUpgrd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUpgrd.Click
		' FormInit is re-run only when Upgrade succeeds, so the locked controls unlock without
		' reloading the form.
		If Upgrade(ExecName, ExecID) Then
			Upgrd = True
			FormInit()
		End If
	End Sub
	Private Sub frmRtMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Pwd As String
		' The default "NONE" means no password is stored, so the security check is skipped and
		' Upgrd keeps its current value.
		Pwd = GetSetting(ExecName, "Startup", "Password", "NONE")
		If Not Pwd = "NONE" Then
			'Security Check
			If ValidPWD(ExecID, Pwd) Then Upgrd = True
		End If
		FormInit()
	End Sub
	'FORM PROCS
	Private Sub FormInit()
		' Controls are only ever enabled here, never disabled, so once unlocked they stay enabled
		' for the life of the form.
		If Upgrd Then
			cmdUpgrd.Visible = False
			txt2Var(0).Enabled = True
			txt2Var(1).Enabled = True
			txt3Var(0).Enabled = True
			txt3Var(1).Enabled = True
			txt4Var(0).Enabled = True
			txt4Var(1).Enabled = True
			txtCpxR(3).Enabled = True
			txtCpxI(3).Enabled = True
			txtCpxR(4).Enabled = True
			txtCpxI(4).Enabled = True
			txtCpxE.Enabled = True
			cmdQuartic.Enabled = True
			Dim I As Short
			For I = 0 To 3
				txtQrtCo(I).Enabled = True
			Next I
		End If
	End Sub
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Option1 is a control array and both the unchecked and checked buttons raise this event,
		' so only the checked one moves the interpolation boxes and labels between the two
		' layouts.
		If eventSender.Checked Then
			Dim Index As Short = Option1.GetIndex(eventSender)
			Select Case Index
				Case 0
					txtInterpX(0).Left = 408
					txtInterpY(0).Top = 16
					txtInterpY(0).Left = 408
					Label5(4).Left = VB6.TwipsToPixelsX(5880)
					Label5(5).Top = VB6.TwipsToPixelsY(240)
					Label5(5).Left = VB6.TwipsToPixelsX(5880)
					txtInterpX(2).Left = VB6.TwipsToPixelsX(7560)
					txtInterpY(2).Top = VB6.TwipsToPixelsY(120)
					txtInterpY(2).Left = VB6.TwipsToPixelsX(7560)
					Label5(1).Left = VB6.TwipsToPixelsX(7320)
					Label5(3).Top = VB6.TwipsToPixelsY(120)
					Label5(3).Left = VB6.TwipsToPixelsX(7320)
					Label6(1).Left = VB6.TwipsToPixelsX(7440)
					Label6(3).Top = VB6.TwipsToPixelsY(204)
					Label6(3).Left = VB6.TwipsToPixelsX(7440)
				Case Else
					txtInterpX(0).Left = VB6.TwipsToPixelsX(7800)
					txtInterpY(0).Top = VB6.TwipsToPixelsY(120)
					txtInterpY(0).Left = VB6.TwipsToPixelsX(7800)
					Label5(4).Left = VB6.TwipsToPixelsX(7560)
					Label5(5).Top = VB6.TwipsToPixelsY(120)
					Label5(5).Left = VB6.TwipsToPixelsX(7560)
					txtInterpX(2).Left = VB6.TwipsToPixelsX(6360)
					txtInterpY(2).Top = VB6.TwipsToPixelsY(240)
					txtInterpY(2).Left = VB6.TwipsToPixelsX(6360)
					Label5(1).Left = VB6.TwipsToPixelsX(6120)
					Label5(3).Top = VB6.TwipsToPixelsY(240)
					Label5(3).Left = VB6.TwipsToPixelsX(6120)
					Label6(1).Left = VB6.TwipsToPixelsX(6240)
					Label6(3).Top = VB6.TwipsToPixelsY(324)
					Label6(3).Left = VB6.TwipsToPixelsX(6240)
			End Select
		End If
	End Sub
	Private Sub cmdQuadratic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuadratic.Click
		Dim Real As Double
		Dim Root As Double
		Dim CmpxRt As Boolean
		Dim RealPart As Double
		Dim Imaginary As Double
		' Blank boxes are caught here, but non-numeric text still raises a conversion exception in
		' CSng or CDbl below.
		If txtQuadCo(0).Text = "" Or txtQuadCo(1).Text = "" Or txtQuadCo(2).Text = "" Then
			MsgBox("Unrecognized Quadratic Coefficient(s)", MsgBoxStyle.OKOnly, "Coefficient ERROR")
		ElseIf CSng(txtQuadCo(0).Text) = 0 Then 
			' A zero leading coefficient is rejected because QuadSolve divides by A.
			MsgBox("Second Order Coefficient Error (0)", MsgBoxStyle.OKOnly, "Coefficient ERROR")
		Else
			Call QuadSolve(CDbl(txtQuadCo(0).Text), CDbl(txtQuadCo(1).Text), CDbl(txtQuadCo(2).Text), CmpxRt, Real, Root)
			' For complex roots both rows get the same real part and the same imaginary magnitude,
			' and the labels show the two conjugates.
			If CmpxRt Then
				txtQuadI(0).Visible = True
				txtQuadI(1).Visible = True
				lblCRtAdd(0).Visible = True
				lblCRtAdd(1).Visible = True
				lblCRtI(0).Visible = True
				lblCRtI(1).Visible = True
				txtQuadR(0).Text = DisNum(Real)
				txtQuadI(0).Text = DisNum(Root)
				txtQuadR(1).Text = DisNum(Real)
				txtQuadI(1).Text = DisNum(Root)
			Else
				txtQuadI(0).Visible = False
				txtQuadI(1).Visible = False
				lblCRtAdd(0).Visible = False
				lblCRtAdd(1).Visible = False
				lblCRtI(0).Visible = False
				lblCRtI(1).Visible = False
				' E.g. A=1, B=-3, C=2 gives Real=1.5 and Root=0.5, so the roots are 2 and 1.
				txtQuadR(0).Text = DisNum(Real + Root)
				txtQuadR(1).Text = DisNum(Real - Root)
			End If
			'Quadratic Equation Solving
			If Not (txt2Var(0).Text = "" Or txt2Var(1).Text = "") Then
				QuadEq(CSng(txt2Var(0).Text), CSng(txt2Var(1).Text), RealPart, Imaginary)
				txt2RSol.Text = DisNum(RealPart)
				txt2ISol.Text = DisNum(Imaginary)
			End If
		End If
	End Sub
	Sub QuadSolve(ByVal A As Double, ByVal B As Double, ByVal C As Double, ByRef SolType As Boolean, ByRef Real As Double, ByRef Root As Double)
		' Real is the vertex -B/(2A), and Root is the offset from it, so the roots are Real±Root
		' or Real±Root·i.
		Real = -1 * B / 2 / A
		Dim Disc As Double = B ^ 2 - 4 * A * C
		' E.g. A=1, B=2, C=5 gives Disc=-16, Real=-1 and Root=2, so the roots are -1±2i. With a
		' negative A, Root is negative and the order of the real roots swaps.
		If Disc < 0 Then
			SolType = True
			Root = System.Math.Sqrt(4 * A * C - B ^ 2) / 2 / A
		Else
			SolType = False
			Root = System.Math.Sqrt(B ^ 2 - 4 * A * C) / 2 / A
		End If
	End Sub
	Private Sub QuadEq(ByRef RVar As Double, ByRef IVar As Double, ByRef RealSol As Double, ByRef ImagSol As Double)
		Dim Im2 As Double
		Dim Re2 As Double
		' CpxExp's outputs for power 2 are used as the real and imaginary parts of z squared,
		' where z = RVar + IVar·i.
		Call CpxExp(RVar, IVar, 2, Re2, Im2)
		RealSol = CDbl(txtQuadCo(0).Text) * Re2 + CSng(txtQuadCo(1).Text) * RVar + CSng(txtQuadCo(2).Text)
		ImagSol = CDbl(txtQuadCo(0).Text) * Im2 + CSng(txtQuadCo(1).Text) * IVar
	End Sub
	Private Sub cmdCubic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCubic.Click
		Dim I As Short
		Dim A As Double
		Dim B As Double
		Dim C As Double
		Dim Rt1 As Double
		Dim Rt2 As Double
		Dim Rt3 As Double
		Dim CmpxRt As Boolean
		Dim RealPart As Double
		Dim Imaginary As Double
		' The cubic is treated as x^3 + A·x^2 + B·x + C, so there is no leading coefficient to
		' check, and A=0 is allowed.
		If txtCubeCo(0).Text = "" Or txtCubeCo(1).Text = "" Or txtCubeCo(2).Text = "" Then
			MsgBox("Unrecognized Cubic Coefficient(s)", MsgBoxStyle.OKOnly, "Coefficient ERROR")
		Else
			A = CDbl(txtCubeCo(0).Text)
			B = CDbl(txtCubeCo(1).Text)
			C = CDbl(txtCubeCo(2).Text)
			'solution provide
			Call CubicSolve(A, B, C, CmpxRt, Rt1, Rt2, Rt3)
			Label12.Visible = True
			If CmpxRt Then
				For I = 1 To 2
					txtCubeI(I).Visible = True
					lblCRtAdd(I + 1).Visible = True
					lblCRtI(I + 1).Visible = True
				Next I
				txtCubeR(0).Top = VB6.TwipsToPixelsY(2880)
				txtCubeR(0).Left = VB6.TwipsToPixelsX(5760)
				txtCubeR(0).Text = DisNum(Rt1)
				' Without the upgrade, only the first root is written and Label12 explains why the
				' others are missing.
				If Upgrd Then
					txtCubeR(1).Text = DisNum(Rt2)
					txtCubeR(2).Text = DisNum(Rt2)
					txtCubeI(1).Text = DisNum(Rt3)
					txtCubeI(2).Text = DisNum(Rt3)
					Label12.Text = "Roots:     1 REAL and 2 COMPLEX"
				Else
					Label12.Text = "Complex Rts Shown on Upgrade ver"
				End If
				Label12.Top = VB6.TwipsToPixelsY(2520)
				Label12.Left = VB6.TwipsToPixelsX(6960)
				Label12.Height = VB6.TwipsToPixelsY(252)
				Label12.Width = VB6.TwipsToPixelsX(2530)
			Else
				For I = 1 To 2
					txtCubeI(I).Visible = False
					lblCRtAdd(I + 1).Visible = False
					lblCRtI(I + 1).Visible = False
				Next I
				txtCubeR(0).Top = VB6.TwipsToPixelsY(2520)
				txtCubeR(0).Left = VB6.TwipsToPixelsX(6960)
				txtCubeR(0).Text = DisNum(Rt1)
				If Upgrd Then
					txtCubeR(1).Text = DisNum(Rt2)
					txtCubeR(2).Text = DisNum(Rt3)
					Label12.Top = VB6.TwipsToPixelsY(2760)
					Label12.Left = VB6.TwipsToPixelsX(6000)
					Label12.Height = VB6.TwipsToPixelsY(612)
					Label12.Width = VB6.TwipsToPixelsX(852)
					Label12.Text = "Roots:           All 3 Roots   are REAL"
				Else
					Label12.Text = "Other Rts Shown on Upgrade ver"
				End If
			End If
			'CUBIC EQUATION SOLVING
			If Not (txt3Var(0).Text = "" Or txt3Var(1).Text = "") Then
				Call CubEq(CSng(txt3Var(0).Text), CSng(txt3Var(1).Text), RealPart, Imaginary)
				txt3RSol.Text = DisNum(RealPart)
				txt3ISol.Text = DisNum(Imaginary)
			End If
		End If
	End Sub
	'SUBROUTINES
	Private Sub CubicSolve(ByRef A As Double, ByRef B As Double, ByRef C As Double, ByRef SolType As Boolean, ByRef RealRt As Double, ByRef Root1 As Double, ByRef Root2 As Double)
		Dim Q As Double
		Dim S As Double
		Dim T As Double
		Dim U As Double
		Dim V As Double
		Dim Theta As Double
		Dim Shft As Double
		Dim M As Double
		Dim Rad As Short
		Dim IndRts(2) As Double
		Dim J As Short
		'Method of Solution
		'IF the discriminent D=Q^3+S^2 then
		'Condition one
		'A) D> 0; one Real root and two complex conjugate pairs
		'Condition two
		'B) D= 0;All roots are real and at least two are equal
		'Condition three
		'C) D< 0; all roots are real and unequal
		Q = B / 3 - (A ^ 2) / 9
		' S is the negative of the usual R term of the depressed cubic, so -S appears in T and
		' Theta below.
		S = A ^ 3 / 27 - (A * B - 3 * C) / 6
		Dim D As Double = Q ^ 3 + S ^ 2
		' E.g. x^3-1 (A=0, B=0, C=-1) gives Q=0, S=-0.5 and D=0.25. Then U=1 and V=0, so RealRt=1,
		' Root1=-0.5 and Root2≈0.866, i.e. the roots are 1 and -0.5±0.866i.
		If D > 0 Then
			'CASE ONE (Single Real Root, 2 Complex Conjugates)
			SolType = True 'COMPLEX ROOTS (2 Complex conj.)
			T = - S + System.Math.Sqrt(D)
			Theta = - S - System.Math.Sqrt(D)
			' The sign is split off before taking the 1/3 power because a fractional power of a
			' negative Double gives NaN rather than the real cube root.
			U = IIf(T < 0, - 1, 1) * System.Math.Abs(T) ^ (1 / 3)
			V = IIf(Theta < 0, - 1, 1) * System.Math.Abs(Theta) ^ (1 / 3)
			RealRt = U + V - A / 3
			Root1 = (U + V) / -2 - A / 3
			' In the complex case Root1 holds the shared real part and Root2 the imaginary
			' magnitude of the conjugate pair.
			Root2 = System.Math.Sqrt(3 / 4) * (U - V)
		Else
			'CASES B AND C (3 REAL ROOTS)
			SolType = False 
			' Q=0 would make Shft divide by zero. With M=0 every root falls to -A/3.
			If Q = 0 Then
				M = 0
				Shft = 0
			Else
				M = System.Math.Sqrt( - 1 * Q)
				Shft = S / M ^ 3
			End If
			Select Case A
				Case Is < 0
					If S = 0 Then
						Rad = 1
					Else
						Rad = - 1
					End If
				Case 0
					Rad = - 1
				Case Is > 0
					If S > 0 Or Shft = - 1 Then
						Rad = 1
					Else
						Rad = - 1
					End If
			End Select
			' Because J is -Rad, each root reduces to -2·M·cos(angle) - A/3 whichever sign Rad
			' takes.
			J = - 1 * Rad
			'Principle angle of resultant
			Theta = System.Math.Acos(Shft) / 3
			'Put angle into trig function of solution
			For I As Short = 0 To 2
				' E.g. x^3-x gives Q=-1/3, S=0, M≈0.577, Shft=0 and Theta=π/6, so the three angles
				' yield -1, 1 and a value near 0.
				Dim ArgTheta As Double = I * 2 * PI / 3 + Theta
				Dim LongRt As Double = System.Math.Cos(ArgTheta) * 2 * M * Rad
				IndRts(I) = (LongRt + Rad * A / 3) * J
				' Values within a relative 1e-5 of an integer are snapped to it, e.g. 1.999999
				' becomes 2 because 1e-6 < 2e-5.
				If System.Math.Abs(IndRts(I) - System.Math.Round(IndRts(I))) < System.Math.Abs(0.00001 * IndRts(I)) Then IndRts(I) = System.Math.Round(IndRts(I))
			Next I
			RealRt = IndRts(0)
			Root1 = IndRts(1)
			Root2 = IndRts(2)
		End If
	End Sub
	Private Sub CubEq(ByRef RVar As Double, ByRef IVar As Double, ByRef RealSol As Double, ByRef ImagSol As Double)
		Dim Im3 As Double
		Dim Re3 As Double
		Dim Im2 As Double
		Dim Re2 As Double
		' Both powers of z come from CpxExp, so the result is the complex value of the monic cubic
		' at RVar + IVar·i.
		Call CpxExp(RVar, IVar, 3, Re3, Im3)
		Call CpxExp(RVar, IVar, 2, Re2, Im2)
		RealSol = Re3 + CSng(txtCubeCo(0).Text) * Re2 + CSng(txtCubeCo(1).Text) * RVar + CSng(txtCubeCo(2).Text)
		ImagSol = Im3 + CSng(txtCubeCo(0).Text) * Im2 + CSng(txtCubeCo(1).Text) * IVar
	End Sub
End Class
