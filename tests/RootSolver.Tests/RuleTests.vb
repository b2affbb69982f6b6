' The rules, branches and error paths that the jobs rest on.
Public Class RuleTests
	<Fact>
	Public Sub MissingInputsShowTheirMessageAndComputeNothing()
		Using Form = ShowForm(Upgraded:=True)
			' An empty coefficient brings the unrecognized message; a zero leading coefficient
			' brings the (0) error and leaves the root boxes empty.
			Type(Form.txtQuadCo, "1", "", "2")
			Assert.Equal({"Unrecognized Quadratic Coefficient(s)"}, Click(Form.cmdQuadratic))
			Type(Form.txtQuadCo, "0", "1", "2")
			Assert.Equal({"Second Order Coefficient Error (0)"}, Click(Form.cmdQuadratic))
			Assert.Equal("", Form.txtQuadR(0).Text)

			' The cubic and quartic reject a missing coefficient the same way and write no roots.
			Type(Form.txtCubeCo, "1", "2", "")
			Assert.Equal({"Unrecognized Cubic Coefficient(s)"}, Click(Form.cmdCubic))
			Assert.Equal("", Form.txtCubeR(0).Text)

			Type(Form.txtQrtCo, "1", "2", "3", "")
			Assert.Equal({"Unrecognized Quartic Coefficient(s)"}, Click(Form.cmdQuartic))
			Assert.Equal("", Form.txtQrtR(0).Text)

			' Interpolation needs the target x in box 0 and both points' x; an empty one of either
			' gives the same message and no y.
			Type(Form.txtInterpX, "3", "0", "")
			Type(Form.txtInterpY, "", "1", "5")
			Assert.Equal({"Unrecognized Interpolation Point(s)"}, Click(Form.cmdIntExt))
			Assert.Equal("", Form.txtInterpY(0).Text)
			Type(Form.txtInterpX, "", "0", "2")
			Assert.Equal({"Unrecognized Interpolation Point(s)"}, Click(Form.cmdIntExt))
		End Using
	End Sub

	<Fact>
	Public Sub ExponentMustBeAPositiveIntegerAndZeroGivesOne()
		Using Form = ShowForm(Upgraded:=True)
			Type(Form.txtCpxR, "", "", "", "", "", "", "1")
			Type(Form.txtCpxI, "", "", "", "", "", "", "1")
			' A negative or fractional exponent is refused and the power box stays empty, while 0
			' gives 1 + 0i.
			Form.txtCpxE.Text = "-0.5"
			Assert.Equal({"Exponent Must Positive Integer"}, Click(Form.cmdCpx))
			Assert.Equal("", Form.txtCpxR(7).Text)

			Form.txtCpxE.Text = "0"
			Click(Form.cmdCpx)
			Assert.Equal({"1.000", "0.000"}, {Form.txtCpxR(7).Text, Form.txtCpxI(7).Text})
		End Using
	End Sub

	' D > 0 and D < 0 are in the cubic job's test; D = 0 gives equal roots, with Q = 0 or not.
	<Fact>
	Public Sub CubicWithAZeroDiscriminantGivesEqualRoots()
		Using Form = ShowForm(Upgraded:=True)
			' x³ - 3x² + 3x - 1 = (x - 1)³ gives 1 three times; x³ - 3x + 2 = (x - 1)²(x + 2)
			' gives -2, 1, 1, and the label counts all three as real.
			Type(Form.txtCubeCo, "-3", "3", "-1")
			Click(Form.cmdCubic)
			Assert.Equal({"1.0000", "1.0000", "1.0000"}, Texts(Form.txtCubeR, 0, 1, 2))

			Type(Form.txtCubeCo, "0", "-3", "2")
			Click(Form.cmdCubic)
			Assert.Equal({"-2.0000", "1.0000", "1.0000"}, Texts(Form.txtCubeR, 0, 1, 2))
			Assert.Equal("Roots:           All 3 Roots   are REAL", Form.Label12.Text)
		End Using
	End Sub

	' A zero constant term makes x = 0 a root and solves the cubic left over.
	<Fact>
	Public Sub QuarticWithAZeroConstantTerm()
		Using Form = ShowForm(Upgraded:=True)
			' x⁴ + x³ + 2x² + 3x = x(x³ + x² + 2x + 3): root 0 shows unformatted as 0, the cubic
			' left over gives -1.2757 and 0.137841 ± 1.5273i, and at 1 + i the quartic is -4 + (-2
			' + 2i) + 4i + (3 + 3i) = -3 + 9i.
			Type(Form.txtQrtCo, "1", "2", "3", "0")
			Type(Form.txt4Var, "1", "1")
			Click(Form.cmdQuartic)
			Assert.Equal({"0", "-1.2757", "0.137841", "0.137841"}, Texts(Form.txtQrtR, 0, 1, 2, 3))
			Assert.Equal({"1.5273", "-1.5273"}, Texts(Form.txtQrtI, 2, 3))
			Assert.Equal({"-3.0000", "9.0000"}, {Form.txt4RSol.Text, Form.txt4ISol.Text})
			Assert.True(Form.lblCRtAdd(7).Visible)
			Assert.Equal("+", Form.lblCRtAdd(7).Text)

			' x(x - 1)(x - 2)(x - 3) has only real roots, so the imaginary boxes for roots 2 and 3
			' stay hidden.
			Type(Form.txtQrtCo, "-6", "11", "-6", "0")
			Click(Form.cmdQuartic)
			Assert.Equal({"0", "1.0000", "3.0000", "2.0000"}, Texts(Form.txtQrtR, 0, 1, 2, 3))
			Assert.False(Form.txtQrtI(2).Visible Or Form.txtQrtI(3).Visible)
		End Using
	End Sub

	<Fact>
	Public Sub ResultsShowFewerDecimalsAsTheyGrow()
		Using Form = ShowForm()
			' Multiplying each value by 1 + 0i shows it formatted in box 0: 12345 keeps no
			' decimals, 1234.5 gets two, 3.14159 four and 0.3 six, while 2000000 and 1E+10 turn to
			' exponent form with two decimals.
			Type(Form.txtCpxR, "", "", "1")
			Type(Form.txtCpxI, "", "0", "0")
			For Each Shown In {({"12345", "12345"}), ({"1234.5", "1234.50"}), ({"3.14159", "3.1416"}), ({"0.3", "0.300000"}), ({"2000000", "2.00E+06"}), ({"1E+10", "1.00E+10"})}
				Form.txtCpxR(1).Text = Shown(0)
				Click(Form.cmdCpx)
				Assert.Equal(Shown(1), Form.txtCpxR(0).Text)
			Next
		End Using
	End Sub
End Class
