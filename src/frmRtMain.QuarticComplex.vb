' Handlers behind the form's quartic, complex-arithmetic and interpolation panels. The quartic
' handler reads the coefficients of x^4 + a x^3 + b x^2 + c x + d, passes a cubic to CubicSolve,
' splits the quartic into candidate quadratic factors for QuadSolve, and keeps only those roots
' that QrtEq confirms by substitution. QrtEq and the complex panel build on CpxMult and CpxExp,
' and numeric results are written back through DisNum. The remaining handlers preselect text on
' entry, clear stale results when inputs change, and move focus to the matching compute button
' after the last input.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Solves the monic quartic whose coefficients a, b, c, d sit in txtQrtCo(0..3), fills the four
    ''' root rows, and then evaluates the quartic at the optional complex point in txt4Var.
    ''' </summary>
    Private Sub cmdQuartic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuartic.Click
		Dim A, H As Short
		Dim B, C, D As Double
		Dim Reduced As Boolean
		Dim ConstCo(1), ResolventRts(2), LinearCo(1), QuadR, QuadI, CheckedRts(12, 1), CoefA, CoefB, CoefC, CoefD, Rt1, Rt2, Rt3, Answer, Answer2, RealPart, Imaginary As Double
		Dim SolCount, N, K, StartK, I, J As Short
		Dim TempX, TempY As Double
		Dim ImagRts, CmpxRt As Boolean
		' All four coefficients must be present; the assignments below rely on Option Strict Off
		' to turn the text into Double.
		If txtQrtCo(0).Text = "" Or txtQrtCo(1).Text = "" Or txtQrtCo(2).Text = "" Or txtQrtCo(3).Text = "" Then
            MsgBox("Unrecognized Quartic Coefficient(s)", MsgBoxStyle.OkOnly, "Coefficient ERROR")
			Exit Sub
		Else
            CoefA = txtQrtCo(0).Text
            CoefB = txtQrtCo(1).Text
            CoefC = txtQrtCo(2).Text
            CoefD = txtQrtCo(3).Text
		End If
		' With d = 0, x = 0 is a root and what remains is x^3 + a x^2 + b x + c, so the cubic
		' takes a, b, c directly.
		If CoefD = 0 Then
			Reduced = True
			B = CoefA
			C = CoefB
			D = CoefC
		Else
			Reduced = False
			' Otherwise the cubic is the resolvent y^3 - b y^2 + (ac - 4d) y + (4bd - a^2 d -
			' c^2); for x^4 - 1 (a = b = c = 0, d = -1) it is y^3 + 4y.
			B = -1 * (CoefB)
			C = CoefA * CoefC - 4 * CoefD
			D = 4 * CoefB * CoefD - (CoefA ^ 2) * CoefD - CoefC ^ 2
		End If
		CubicSolve(B, C, D, ImagRts, Rt1, Rt2, Rt3)
		If Reduced Then
            ' The factored-out root 0 always occupies the first row.
            txtQrtR(0).Text = "0"
            txtQrtI(0).Visible = False
            lblCRtAdd(4).Visible = False 'adding small 'i'
            lblCRtI(4).Visible = False 'small 'i'
            txtQrtR(1).Text = DisNum(Rt1)
            txtQrtI(1).Visible = False
            lblCRtAdd(5).Visible = False
            lblCRtI(5).Visible = False
			' When ImagRts is set, Rt2 and Rt3 are shown as the real and imaginary parts. Otherwise
			' they are shown as two further real roots.
			If ImagRts Then
                txtQrtR(2).Text = DisNum(Rt2)
                txtQrtI(2).Visible = True
                txtQrtI(2).Text = DisNum(Rt3)
                lblCRtAdd(6).Visible = True
                lblCRtI(6).Visible = True
                txtQrtR(3).Text = DisNum(Rt2)
                txtQrtI(3).Visible = True
                txtQrtI(3).Text = DisNum(-Rt3)
                lblCRtAdd(7).Visible = True
                lblCRtI(7).Visible = True
			Else
                txtQrtR(2).Text = DisNum(Rt2)
                txtQrtI(2).Visible = False
                lblCRtAdd(6).Visible = False
                lblCRtI(6).Visible = False
                txtQrtR(3).Text = DisNum(Rt3)
                txtQrtI(3).Visible = False
                lblCRtAdd(7).Visible = False
                lblCRtI(7).Visible = False
			End If
		Else
			'reduces cubic function to single root
			If ImagRts Then
				' When CubicSolve reports complex roots, only the real root Rt1 serves as the
				' resolvent root.
				SolCount = 0
                ResolventRts(0) = Rt1
			Else
				' Starting at -1 makes the first accepted root land in index 0; if none passes,
				' SolCount stays -1 and the factoring loop below never runs.
				SolCount = -1
				' These two tests keep the square roots below non-negative: y >= b - a^2/4 makes
				' a^2/4 + y - b >= 0, and y^2 >= 4d makes (y/2)^2 - d >= 0.
				If Rt1 >= (CoefB - (CoefA ^ 2) / 4) And Rt1 ^ 2 >= 4 * CoefD Then
					SolCount = SolCount + 1
                    ResolventRts(SolCount) = Rt1
				End If
				If Rt2 >= (CoefB - (CoefA ^ 2) / 4) And Rt2 ^ 2 >= 4 * CoefD Then
					SolCount = SolCount + 1
                    ResolventRts(SolCount) = Rt2
				End If
				If Rt3 >= (CoefB - (CoefA ^ 2) / 4) And Rt3 ^ 2 >= 4 * CoefD Then
					SolCount = SolCount + 1
                    ResolventRts(SolCount) = Rt3
				End If
			End If
			' K is the last filled slot of CheckedRts, which is filled from slot 1 across all
			' resolvent roots; StartK marks where each root's batch begins.
			K = 0
			For N = 0 To SolCount
                StartK = K
                ' For x^4 - 1 the resolvent root y = 0 gives both linear terms 0 and constants +1
                ' and -1, so the factors tried are x^2 + 1 and x^2 - 1.
                LinearCo(0) = (CoefA / 2) + System.Math.Sqrt((CoefA ^ 2) / 4 + ResolventRts(N) - CoefB)
                LinearCo(1) = (CoefA / 2) - System.Math.Sqrt((CoefA ^ 2) / 4 + ResolventRts(N) - CoefB)
				ConstCo(0) = (ResolventRts(N) / 2) + System.Math.Sqrt(System.Math.Abs((ResolventRts(N) / 2) ^ 2 - CoefD))
				ConstCo(1) = (ResolventRts(N) / 2) - System.Math.Sqrt(System.Math.Abs((ResolventRts(N) / 2) ^ 2 - CoefD))
				' LinearCo holds the two candidate linear coefficients and ConstCo the two candidate
				' constant terms of the quadratic factors. Which sign pairs with which is not
				' known here, so all four combinations are tried and each result is checked
				' against the quartic itself.
				For A = 0 To 1
					For H = 0 To 1
						' QuadSolve is given the monic quadratic x^2 + L x + C; when its roots are
						' real they are QuadR + QuadI and QuadR - QuadI, and otherwise QuadR ±
						' i·QuadI.
						QuadSolve(1, LinearCo(A), ConstCo(H), CmpxRt, QuadR, QuadI)
						If Not CmpxRt Then
							Answer = QuadR + QuadI
							' A candidate is accepted when the quartic's value there is smaller
							' than 1e-5 times the candidate itself; for x = 1 in x^4 - 1 the value
							' is 0, so it is kept.
							QrtEq(CSng(Answer), 0, RealPart, Imaginary)
							If System.Math.Abs(RealPart) < System.Math.Abs(0.00001 * CSng(Answer)) Then
								K = K + 1
                                CheckedRts(K, 0) = Answer
                                CheckedRts(K, 1) = 0
							End If
							Answer2 = QuadR - QuadI
							QrtEq(CSng(Answer2), 0, RealPart, Imaginary)
							If System.Math.Abs(RealPart) < System.Math.Abs(0.00001 * CSng(Answer2)) Then
								K = K + 1
                                CheckedRts(K, 0) = Answer2
                                CheckedRts(K, 1) = 0
							End If
						Else
							' Complex candidates need both residual parts within 1e-5 of the
							' matching part of the candidate; the conjugate is then tested the
							' same way.
							QrtEq(CSng(QuadR), CSng(QuadI), RealPart, Imaginary)
							If System.Math.Abs(RealPart) <= System.Math.Abs(0.00001 * CSng(QuadR)) And System.Math.Abs(Imaginary) <= System.Math.Abs(0.00001 * CSng(QuadI)) Then
								K = K + 1
                                CheckedRts(K, 0) = QuadR
                                CheckedRts(K, 1) = QuadI
							End If
							QrtEq(CSng(QuadR), -1 * CSng(QuadI), RealPart, Imaginary)
							If System.Math.Abs(RealPart) <= System.Math.Abs(0.00001 * CSng(QuadR)) And System.Math.Abs(Imaginary) <= System.Math.Abs(0.00001 * CSng(QuadI)) Then
								K = K + 1
                                CheckedRts(K, 0) = QuadR
                                CheckedRts(K, 1) = -1 * QuadI
							End If
						End If
                        ' When the two constants coincide, a second pass over H would only repeat
                        ' the same quadratic, so the inner loop stops; the test on LinearCo below
                        ' does the same for the outer loop.
                        If ConstCo(1) = ConstCo(0) Then
                            Exit For
                        End If
					Next H
                    If LinearCo(1) = LinearCo(0) Then
                        Exit For
                    End If
				Next A
				' Orders the current batch by ascending real part with a selection-style swap,
				' moving the real and imaginary parts together.
				If K > StartK Then
					For J = StartK + 1 To K
						For I = J + 1 To K
                            If CheckedRts(J, 0) > CheckedRts(I, 0) Then
                                TempX = CheckedRts(J, 0)
                                TempY = CheckedRts(J, 1)
                                CheckedRts(J, 0) = CheckedRts(I, 0)
                                CheckedRts(J, 1) = CheckedRts(I, 1)
                                CheckedRts(I, 0) = TempX
                                CheckedRts(I, 1) = TempY
                            End If
						Next I
                        ' For a batch starting at slot 5 or later, each sorted entry is copied
                        ' four slots back wherever it differs from what is already there.
                        If StartK >= 4 Then
                            If Not (CheckedRts(J, 0) = CheckedRts(J - 4, 0) And CheckedRts(J, 1) = CheckedRts(J - 4, 1)) Then
                                CheckedRts(J - 4, 0) = CheckedRts(J, 0)
                                CheckedRts(J - 4, 1) = CheckedRts(J, 1)
                            End If
                        End If
					Next J
				End If
			Next N
			' Only slots 1 to 4 are shown, in rows 0 to 3; a zero imaginary part hides that row's
			' "+ … i" label and box.
			For J = 1 To 4
                If CheckedRts(J, 1) = 0 Then
                    lblCRtAdd(J + 3).Visible = False
                    lblCRtI(J + 3).Visible = False
                    txtQrtI(J - 1).Visible = False
                    txtQrtR(J - 1).Text = DisNum(CheckedRts(J, 0))
                Else
                    lblCRtAdd(J + 3).Visible = True
                    lblCRtI(J + 3).Visible = True
                    txtQrtI(J - 1).Visible = True
                    txtQrtR(J - 1).Text = DisNum(CheckedRts(J, 0))
                    txtQrtI(J - 1).Text = DisNum(CheckedRts(J, 1))
                End If
			Next J
		End If
		' Evaluates the quartic at txt4Var(0) + i·txt4Var(1), both narrowed to Single, and hides
		' the imaginary result when it is zero.
		If txt4Var(0).Text <> "" And txt4Var(1).Text <> "" Then
            QrtEq(CSng(txt4Var(0).Text), CSng(txt4Var(1).Text), RealPart, Imaginary)
			txt4RSol.Text = DisNum(RealPart)
			If Imaginary = 0 Then
                Label5(61).Visible = False
                Label5(64).Visible = False
                txt4ISol.Visible = False
            Else
                Label5(61).Visible = True
                Label5(64).Visible = True
                txt4ISol.Visible = True
                txt4ISol.Text = DisNum(Imaginary)
            End If
		End If
	End Sub
	''' <summary>
	''' Computes x^4 + a x^3 + b x^2 + c x + d at the complex point RVar + i·IVar, reading the
	''' coefficients afresh from txtQrtCo on every call; d affects only the real part, and powers
	''' come from CpxExp, which rounds near-integer parts.
	''' </summary>
	Private Sub QrtEq(ByRef RVar As Double, ByRef IVar As Double, ByRef RealSol As Double, ByRef ImagSol As Double)
		Dim Re2, Im2, Re3, Im3, Re4, Im4 As Double
        CpxExp(RVar, IVar, 4, Re4, Im4)
        CpxExp(RVar, IVar, 3, Re3, Im3)
        CpxExp(RVar, IVar, 2, Re2, Im2)
		RealSol = Re4 + CSng(txtQrtCo(0).Text) * Re3 + CSng(txtQrtCo(1).Text) * Re2 + CSng(txtQrtCo(2).Text) * RVar + CSng(txtQrtCo(3).Text)
		ImagSol = Im4 + CSng(txtQrtCo(0).Text) * Im3 + CSng(txtQrtCo(1).Text) * Im2 + CSng(txtQrtCo(2).Text) * IVar
	End Sub
	''' <summary>
	''' Selecting the first nine characters on entry lets typing replace a previous entry; the other
	''' Enter handlers do the same for their boxes.
	''' </summary>
	Private Sub txtQuadCo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuadCo.Enter
		Dim Index As Short = txtQuadCo.GetIndex(eventSender)
        txtQuadCo(Index).SelectionStart = 0
        txtQuadCo(Index).SelectionLength = 9
	End Sub

	Private Sub txtCubeCo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCubeCo.Enter
		Dim Index As Short = txtCubeCo.GetIndex(eventSender)
        txtCubeCo(Index).SelectionStart = 0
        txtCubeCo(Index).SelectionLength = 9
	End Sub
	Private Sub txtQrtCo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQrtCo.Enter
		Dim Index As Short = txtQrtCo.GetIndex(eventSender)
        txtQrtCo(Index).SelectionStart = 0
        txtQrtCo(Index).SelectionLength = 9
	End Sub

    Private Sub txt2Var_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt2Var.Enter
        Dim Index As Short = txt2Var.GetIndex(eventSender)
        txt2Var(Index).SelectionStart = 0
        txt2Var(Index).SelectionLength = 9
    End Sub

    ''' <summary>
    ''' Changing an input clears the old result so it cannot be mistaken for the new one.
    ''' </summary>
    Private Sub txt2Var_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt2Var.TextChanged
        txt2RSol.Text = ""
        txt2ISol.Text = ""

    End Sub

    ''' <summary>
    ''' Leaving the second input box moves focus to the compute button.
    ''' </summary>
    Private Sub txt2Var_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt2Var.Leave
        Dim Index As Short = txt2Var.GetIndex(eventSender)
        If Index = 1 Then cmdQuadratic.Focus()

    End Sub

    Private Sub txt3Var_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt3Var.Enter
        Dim Index As Short = txt3Var.GetIndex(eventSender)
        txt3Var(Index).SelectionStart = 0
        txt3Var(Index).SelectionLength = 9
    End Sub

    Private Sub txt3Var_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt3Var.TextChanged
        txt3RSol.Text = ""
        txt3ISol.Text = ""
    End Sub

    Private Sub txt3Var_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt3Var.Leave
        Dim Index As Short = txt3Var.GetIndex(eventSender)
        If Index = 1 Then cmdCubic.Focus()
    End Sub

    Private Sub txt4Var_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt4Var.Enter
        Dim Index As Short = txt4Var.GetIndex(eventSender)
        txt4Var(Index).SelectionStart = 0
        txt4Var(Index).SelectionLength = 9
    End Sub

    Private Sub txt4Var_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt4Var.TextChanged
        txt4RSol.Text = ""
        txt4ISol.Text = ""
    End Sub

    Private Sub txt4Var_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt4Var.Leave
        Dim Index As Short = txt4Var.GetIndex(eventSender)
        If Index = 1 Then cmdQuartic.Focus()
    End Sub
	Private Sub txtCpxR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCpxR.Enter
		Dim Index As Short = txtCpxR.GetIndex(eventSender)
        txtCpxR(Index).SelectionStart = 0
        txtCpxR(Index).SelectionLength = 9
	End Sub
	Private Sub txtCpxI_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCpxI.Enter
		Dim Index As Short = txtCpxI.GetIndex(eventSender)
        txtCpxI(Index).SelectionStart = 0
        txtCpxI(Index).SelectionLength = 9
	End Sub
	Private Sub txtCpxI_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCpxI.Leave
		Dim Index As Short = txtCpxI.GetIndex(eventSender)
        ' Boxes 2 and 4 hold the imaginary parts of the second operands of the product and the
        ' quotient, so leaving either one moves to the compute button.
        If Index = 2 Or Index = 4 Then cmdCpx.Focus()
	End Sub
	
	Private Sub txtCpxE_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCpxE.Enter
        txtCpxE.SelectionStart = 0
        txtCpxE.SelectionLength = 2
	End Sub
	''' <summary>
	''' Fills the product of pairs 1 and 2 into slot 0 and the quotient of pair 3 by pair 4 into
	''' slot 5, each only when its four boxes are all filled, then raises pair 6 to the exponent
	''' into slot 7.
	''' </summary>
	Private Sub cmdCpx_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCpx.Click
		Dim RSquare, RatioR, RatioI As Double
		Dim I As Short
		Dim RealPart, Imaginary As Double

        For I = 1 To 2
            If txtCpxR(I).Text = "" Or txtCpxI(I).Text = "" Then Exit For
        Next I
        If I > 2 Then
            CpxMult(CSng(txtCpxR(1).Text), CSng(txtCpxI(1).Text), CSng(txtCpxR(2).Text), CSng(txtCpxI(2).Text), RealPart, Imaginary)
            txtCpxR(0).Text = DisNum(RealPart)
            txtCpxI(0).Text = DisNum(Imaginary)
        End If
        For I = 3 To 4
            If txtCpxR(I).Text = "" Or txtCpxI(I).Text = "" Then Exit For
        Next I
        If I > 4 Then
            ' Multiplies by the conjugate of the divisor: (1+2i)/(3+4i) gives RSquare 25, RatioR
            ' (3+8)/25 = 0.44 and RatioI (3·2 - 1·4)/25 = 0.08.
            RSquare = CSng(txtCpxR(4).Text) ^ 2 + CSng(txtCpxI(4).Text) ^ 2
            RatioR = (CSng(txtCpxR(3).Text) * CSng(txtCpxR(4).Text) + CSng(txtCpxI(3).Text) * CSng(txtCpxI(4).Text)) / RSquare
            RatioI = (CSng(txtCpxR(4).Text) * CSng(txtCpxI(3).Text) - CSng(txtCpxR(3).Text) * CSng(txtCpxI(4).Text)) / RSquare
            txtCpxR(5).Text = DisNum(RatioR)
            txtCpxI(5).Text = DisNum(RatioI)
        End If
        'exponents
        If txtCpxE.Text = "" Then Exit Sub
        ' Int rounds down, so 2.7 becomes 2 and -0.5 becomes -1, which the next check rejects.
        txtCpxE.Text = CStr(Int(CDbl(txtCpxE.Text)))

        If CDbl(txtCpxE.Text) < 0 Then
            MsgBox("Exponent Must Positive Integer", MsgBoxStyle.OkOnly, "Exponent ERROR")
            Exit Sub
        End If
        ' Exponents 0 and 1 are answered here because CpxExp's loop does not run below 2 and its
        ' result would stay at zero.
        If CShort(txtCpxE.Text) = 0 Then
            txtCpxR(7).Text = VB6.Format(1, "0.000")
            txtCpxI(7).Text = VB6.Format(0, "0.000")
            Exit Sub
        Else
            If CShort(txtCpxE.Text) = 1 Then
                txtCpxR(7).Text = VB6.Format(txtCpxR(6).Text, "0.000")
                txtCpxI(7).Text = VB6.Format(txtCpxI(6).Text, "0.000")
                Exit Sub
            End If
        End If
        ' The base is needed only for exponents of 2 and above, so the checks above do not look at
        ' it.
        If txtCpxR(6).Text = "" Or txtCpxI(6).Text = "" Then Exit Sub
        CpxExp(CSng(txtCpxR(6).Text), CSng(txtCpxI(6).Text), CShort(txtCpxE.Text), RealPart, Imaginary)
        txtCpxR(7).Text = DisNum(RealPart)
        txtCpxI(7).Text = DisNum(Imaginary)
    End Sub

    ''' <summary>
    ''' Linear inter- or extrapolation: the line through (x1, y1) and (x2, y2) is evaluated at x0;
    ''' for points (1, 2) and (3, 6) with x0 = 2, the slope is 2 and the result is 4.
    ''' </summary>
    Private Sub cmdIntExt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIntExt.Click
		Dim Slope As Double
        If txtInterpX(1).Text = "" Or txtInterpX(2).Text = "" Or txtInterpY(1).Text = "" Or txtInterpY(2).Text = "" Or txtInterpX(0).Text = "" Then
            MsgBox("Unrecognized Interpolation Point(s)", MsgBoxStyle.OkOnly, "Input ERROR")
            Exit Sub
        End If
        ' With Option Strict Off the text operands of - and + are converted to numbers, so these
        ' are arithmetic and not string operations.
        Slope = (txtInterpY(2).Text - txtInterpY(1).Text) / (txtInterpX(2).Text - txtInterpX(1).Text)
        txtInterpY(0).Text = Slope * (txtInterpX(0).Text - txtInterpX(1).Text) + txtInterpY(1).Text
    End Sub

    ''' <summary>
    ''' (a + bi)(c + di) = (ac - bd) + (bc + ad)i; the inputs are ByRef but are not changed.
    ''' </summary>
    Private Sub CpxMult(ByRef Real1 As Double, ByRef Imag1 As Double, ByRef Real2 As Double, ByRef Imag2 As Double, ByRef RealSol As Double, ByRef ImagSol As Double)
        RealSol = Real1 * Real2 - Imag1 * Imag2
        ImagSol = Imag1 * Real2 + Real1 * Imag2
    End Sub

    ''' <summary>
    ''' Raises Real + i·Imag to Expo by multiplying by the base Expo - 1 times; (1 + i)^2 gives 0 +
    ''' 2i.
    ''' </summary>
    Private Sub CpxExp(ByRef Real As Double, ByRef Imag As Double, ByRef Expo As Short, ByRef RealSol As Double, ByRef ImagSol As Double)
        ''  *** Answer Real and Imag Parts cycled into Next Iteration 
        Dim I As Short
        Dim ResI, ResR As Double
        Dim TempR, TempI As Double

        TempR = Real
        TempI = Imag

        For I = 2 To Expo
            CpxMult(Real, Imag, TempR, TempI, ResR, ResI)
            TempR = ResR
            TempI = ResI
        Next I
        ' Parts within 1e-6 of a whole number are rounded to it, which removes floating-point
        ' noise from results such as 2 or 0.
        If System.Math.Abs(ResR - System.Math.Round(ResR)) < 0.000001 Then
            RealSol = System.Math.Round(ResR)
        Else
            RealSol = ResR
        End If
        If System.Math.Abs(ResI - System.Math.Round(ResI)) < 0.000001 Then
            ImagSol = System.Math.Round(ResI)
        Else
            ImagSol = ResI
        End If
    End Sub
    '' Format Function Into Better Readable Variable Format
    Private Function DisNum(ByRef Value As Double) As String
        ' Magnitude starts at Integer.MaxValue so values too large for CInt skip the conversion
        ' and fall through to scientific format.
        Dim Magnitude As Integer
        Magnitude = Integer.MaxValue
        ' CInt rounds to the nearest integer with ties to even, so 0.4 gives 0, 0.6 gives 1 and
        ' 250.5 gives 250.
        If System.Math.Abs(Value) < Magnitude Then Magnitude = CInt(System.Math.Abs(Value))
        ' The first matching Case wins: 3.14159 has magnitude 3 and gives "3.1416", 250 gives two
        ' decimals, 0 gives six, and anything above 1000000 is shown in scientific format.
        Select Case Magnitude
            Case 10000 To 1000000
                DisNum = Format(Value, "#0")
            Case 11000 To 100000
                DisNum = Format(Value, "#0.0")
            Case 100 To 10000
                DisNum = Format(Value, "#0.00")
            Case 10 To 1000
                DisNum = Format(Value, "#0.000")
            Case 1 To 100
                DisNum = Format(Value, "#0.0000")
            Case 1 To 10
                DisNum = Format(Value, "#0.00000")
            Case 0 To 1
                DisNum = Format(Value, "#0.000000")
            Case 0 To 0
                DisNum = Format(Value, "#0.0000000")
            Case 0 To 0
                DisNum = Format(Value, "#0.00000000")
            Case Else
                DisNum = Format(Value, "SCIENTIFIC")
        End Select

    End Function

End Class
