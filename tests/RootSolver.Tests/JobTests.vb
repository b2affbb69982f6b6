' One test a job, through the window as the program joins it.
Public Class JobTests
	<Fact>
	Public Sub QuadraticRootsRealAndComplex()
		Using Form = ShowForm()
			' Coefficients 1, -3, 2 make x² - 3x + 2 = (x - 2)(x - 1), so the real roots come out
			' 2 then 1, no message box opens and the imaginary boxes stay hidden.
			Type(Form.txtQuadCo, "1", "-3", "2")
			Assert.Empty(Click(Form.cmdQuadratic))
			Assert.Equal({"2.0000", "1.0000"}, Texts(Form.txtQuadR, 0, 1))
			Assert.False(Form.txtQuadI(0).Visible)

			' x² + 2x + 5 has discriminant 4 - 20 = -16, giving -1 ± 2i, so both parts are filled
			' and the imaginary boxes show.
			Type(Form.txtQuadCo, "1", "2", "5")
			Click(Form.cmdQuadratic)
			Assert.Equal({"-1.0000", "-1.0000"}, Texts(Form.txtQuadR, 0, 1))
			Assert.Equal({"2.0000", "2.0000"}, Texts(Form.txtQuadI, 0, 1))
			Assert.True(Form.txtQuadI(0).Visible And Form.txtQuadI(1).Visible)
		End Using
	End Sub

	<Fact>
	Public Sub CubicRootsShowAllOnlyWhenUpgraded()
		Using Form = ShowForm()
			' Three coefficients give the monic x³ - 6x² + 11x - 6 = (x - 1)(x - 2)(x - 3); while
			' locked, only the first root, 1, is written and the label points to the upgrade.
			Type(Form.txtCubeCo, "-6", "11", "-6")
			Click(Form.cmdCubic)
			Assert.Equal("1.0000", Form.txtCubeR(0).Text)
			Assert.Equal("", Form.txtCubeR(1).Text)
			Assert.Equal("Other Rts Shown on Upgrade ver", Form.Label12.Text)
		End Using
		Using Form = ShowForm(Upgraded:=True)
			Type(Form.txtCubeCo, "-6", "11", "-6")
			Click(Form.cmdCubic)
			' Once upgraded, all three roots appear, in the order 1, 3, 2.
			Assert.Equal({"1.0000", "3.0000", "2.0000"}, Texts(Form.txtCubeR, 0, 1, 2))

			' x³ - 1 has the real root 1 and the pair -0.5 ± 0.866i.
			Type(Form.txtCubeCo, "0", "0", "-1")
			Click(Form.cmdCubic)
			Assert.Equal({"1.0000", "-0.500000", "-0.500000"}, Texts(Form.txtCubeR, 0, 1, 2))
			Assert.Equal({"0.8660", "0.8660"}, Texts(Form.txtCubeI, 1, 2))
			Assert.Equal("Roots:     1 REAL and 2 COMPLEX", Form.Label12.Text)
		End Using
	End Sub

	<Fact>
	Public Sub QuarticRoots()
		Using Form = ShowForm(Upgraded:=True)
			' The monic quartic here is (x - 1)(x - 2)(x - 3)(x - 4), so all four roots are real.
			Type(Form.txtQrtCo, "-10", "35", "-50", "24")
			Assert.Empty(Click(Form.cmdQuartic))
			Assert.Equal({"1.0000", "2.0000", "3.0000", "4.0000"}, Texts(Form.txtQrtR, 0, 1, 2, 3))
			Assert.False(Form.txtQrtI(0).Visible)
		End Using
	End Sub

	<Fact>
	Public Sub PolynomialsAtAComplexPoint()
		Using Form = ShowForm(Upgraded:=True)
			Type(Form.txtQuadCo, "1", "-3", "2")
			' txt2Var holds a point's real and imaginary parts; at 1 + i the quadratic is 2i - 3 -
			' 3i + 2 = -1 - i.
			Type(Form.txt2Var, "1", "1")
			Click(Form.cmdQuadratic)
			Assert.Equal({"-1.0000", "-1.0000"}, {Form.txt2RSol.Text, Form.txt2ISol.Text})

			Type(Form.txtCubeCo, "-6", "11", "-6")
			' At 1 + i the cubic is (-2 + 2i) - 6(2i) + 11(1 + i) - 6 = 3 + i.
			Type(Form.txt3Var, "1", "1")
			Click(Form.cmdCubic)
			Assert.Equal({"3.0000", "1.0000"}, {Form.txt3RSol.Text, Form.txt3ISol.Text})

			Type(Form.txtQrtCo, "-10", "35", "-50", "24")
			' At i the quartic is 1 + 10i - 35 - 50i + 24 = -10 - 40i.
			Type(Form.txt4Var, "0", "1")
			Click(Form.cmdQuartic)
			Assert.Equal({"-10.000", "-40.000"}, {Form.txt4RSol.Text, Form.txt4ISol.Text})
			Assert.True(Form.txt4ISol.Visible)
		End Using
	End Sub

	<Fact>
	Public Sub ComplexMultiplyDivideAndPower()
		Using Form = ShowForm()
			' While locked, boxes 1 and 2 are multiplied into box 0: (1 + 2i)(3 + 4i) = 3 + 10i -
			' 8 = -5 + 10i, and the exponent box is disabled.
			Type(Form.txtCpxR, "", "1", "3")
			Type(Form.txtCpxI, "", "2", "4")
			Click(Form.cmdCpx)
			Assert.Equal("-5.0000", Form.txtCpxR(0).Text)
			Assert.Equal("10.000", Form.txtCpxI(0).Text)
			Assert.False(Form.txtCpxE.Enabled)
		End Using
		Using Form = ShowForm(Upgraded:=True)
			' Once upgraded, box 5 gets box 3 divided by box 4: (1 + 2i)(3 - 4i) / 25 = (11 + 2i)
			' / 25 = 0.44 + 0.08i; box 7 gets box 6 raised to txtCpxE: (1 + i)² = 2i.
			Type(Form.txtCpxR, "", "", "", "1", "3", "", "1")
			Type(Form.txtCpxI, "", "", "", "2", "4", "", "1")
			Form.txtCpxE.Text = "2"
			Click(Form.cmdCpx)
			Assert.Equal({"0.440000", "0.080000"}, {Form.txtCpxR(5).Text, Form.txtCpxI(5).Text})
			Assert.Equal({"0.000000", "2.0000"}, {Form.txtCpxR(7).Text, Form.txtCpxI(7).Text})

			' An exponent of 1 gives 1 + i back, shown as 1.000.
			Form.txtCpxE.Text = "1"
			Click(Form.cmdCpx)
			Assert.Equal({"1.000", "1.000"}, {Form.txtCpxR(7).Text, Form.txtCpxI(7).Text})

			' An empty exponent, or an exponent with no number to raise, leaves the power alone.
			Form.txtCpxE.Text = ""
			Click(Form.cmdCpx)
			Form.txtCpxE.Text = "2"
			Form.txtCpxR(6).Text = ""
			Click(Form.cmdCpx)
			Assert.Equal({"1.000", "1.000"}, {Form.txtCpxR(7).Text, Form.txtCpxI(7).Text})

			' Dividing by 0 + 0i shows NaN rather than stopping the program.
			Type(Form.txtCpxR, "", "", "", "1", "0")
			Type(Form.txtCpxI, "", "", "", "2", "0")
			Click(Form.cmdCpx)
			Assert.Equal({"NaN", "NaN"}, {Form.txtCpxR(5).Text, Form.txtCpxI(5).Text})
		End Using
	End Sub

	<Fact>
	Public Sub InterpolateThenExtrapolate()
		Using Form = ShowForm()
			' The target x = 3 is in box 0 and the points are (0, 1) and (2, 5): the line has
			' slope 2, so y = 1 + 2 × 3 = 7.
			Type(Form.txtInterpX, "3", "0", "2")
			Type(Form.txtInterpY, "", "1", "5")
			Click(Form.cmdIntExt)
			Assert.Equal("7", Form.txtInterpY(0).Text)

			' Choosing the second option moves the target box to 520 and the last point to 424,
			' and the result is still 7; the first option puts the target back at 408.
			Form.Option1(1).Checked = True
			Assert.Equal(520, Form.txtInterpX(0).Left)
			Assert.Equal(424, Form.txtInterpX(2).Left)
			Form.txtInterpY(0).Text = ""
			Click(Form.cmdIntExt)
			Assert.Equal("7", Form.txtInterpY(0).Text)

			Form.Option1(0).Checked = True
			Assert.Equal(408, Form.txtInterpX(0).Left)
		End Using
	End Sub

	<Fact>
	Public Sub LicenceRefusesAndStaysLocked()
		Using Form = ShowForm()
			' An empty reply cancels the prompt with no message, while a wrong one brings the
			' refusal message; either way the upgrade-only controls stay disabled.
			Assert.Empty(Click(Form.cmdUpgrd, Reply:=""))
			Assert.Equal({"The password is not valid."}, Click(Form.cmdUpgrd, Reply:="secret"))
			Assert.False(Form.cmdQuartic.Enabled Or Form.txtCpxE.Enabled Or Form.txtCpxR(3).Enabled)
			Assert.True(Form.cmdUpgrd.Visible)
		End Using
		' A password stored where Load reads it is still refused by ValidPWD, so the form starts
		' locked; Finally deletes the setting so later tests start without it.
		SaveSetting("RootSolver", "Startup", "Password", "secret")
		Try
			Using Form = ShowForm()
				Assert.False(Form.cmdQuartic.Enabled)
			End Using
		Finally
			DeleteSetting("RootSolver", "Startup")
		End Try
	End Sub

	<Fact>
	Public Sub FieldHelpers()
		Using Form = ShowForm(Upgraded:=True)
			' Selecting a coefficient box selects its whole text, here all 4 characters.
			Form.txtQuadCo(1).Text = "12.5"
			Form.txtQuadCo(1).Select()
			Assert.Equal(0, Form.txtQuadCo(1).SelectionStart)
			Assert.Equal(4, Form.txtQuadCo(1).SelectionLength)

			' Editing the point clears the old value, and stepping back from the imaginary to the
			' real point box leaves focus on the quadratic's button.
			Form.txt2RSol.Text = "5.0000"
			Form.txt2Var(0).Text = "2"
			Assert.Equal("", Form.txt2RSol.Text)

			Form.txt2Var(1).Select()
			Form.txt2Var(0).Select()
			Assert.True(Form.cmdQuadratic.Focused)
		End Using
	End Sub
End Class
