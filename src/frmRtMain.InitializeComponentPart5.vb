Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form
#Region "Designer"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRtMain))
        _Label5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_13.Size = New System.Drawing.Size(9, 17)
        _Label5_13.TabIndex = 88
        _Label5_13.Text = "+"
        _Label5_12.BackColor = System.Drawing.Color.Transparent
        _Label5_12.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_12.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_12.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_12, CType(12, Short))
        _Label5_12.Location = New System.Drawing.Point(136, 128)
        _Label5_12.Name = "_Label5_12"
        _Label5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_12.Size = New System.Drawing.Size(9, 17)
        _Label5_12.TabIndex = 87
        _Label5_12.Text = "+"
        _Label5_10.BackColor = System.Drawing.Color.Transparent
        _Label5_10.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_10.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_10.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_10, CType(10, Short))
        _Label5_10.Location = New System.Drawing.Point(224, 232)
        _Label5_10.Name = "_Label5_10"
        _Label5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_10.Size = New System.Drawing.Size(17, 17)
        _Label5_10.TabIndex = 86
        _Label5_10.Text = "X"
        _Label5_9.BackColor = System.Drawing.Color.Transparent
        _Label5_9.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_9.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_9.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_9, CType(9, Short))
        _Label5_9.Location = New System.Drawing.Point(200, 128)
        _Label5_9.Name = "_Label5_9"
        _Label5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_9.Size = New System.Drawing.Size(17, 17)
        _Label5_9.TabIndex = 85
        _Label5_9.Text = "X"
        _Label5_8.BackColor = System.Drawing.Color.Transparent
        _Label5_8.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_8.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_8.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_8, CType(8, Short))
        _Label5_8.Location = New System.Drawing.Point(64, 232)
        _Label5_8.Name = "_Label5_8"
        _Label5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_8.Size = New System.Drawing.Size(17, 17)
        _Label5_8.TabIndex = 84
        _Label5_8.Text = "X"
        _Label6_6.BackColor = System.Drawing.Color.Transparent
        _Label6_6.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_6.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_6, CType(6, Short))
        _Label6_6.Location = New System.Drawing.Point(72, 224)
        _Label6_6.Name = "_Label6_6"
        _Label6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_6.Size = New System.Drawing.Size(16, 17)
        _Label6_6.TabIndex = 83
        _Label6_6.Text = "3"
        _Label6_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label5_7.BackColor = System.Drawing.Color.Transparent
        _Label5_7.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_7.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_7.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_7, CType(7, Short))
        _Label5_7.Location = New System.Drawing.Point(144, 232)
        _Label5_7.Name = "_Label5_7"
        _Label5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_7.Size = New System.Drawing.Size(17, 17)
        _Label5_7.TabIndex = 82
        _Label5_7.Text = "X"
        _Label6_5.BackColor = System.Drawing.Color.Transparent
        _Label6_5.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_5.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_5, CType(5, Short))
        _Label6_5.Location = New System.Drawing.Point(156, 224)
        _Label6_5.Name = "_Label6_5"
        _Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_5.Size = New System.Drawing.Size(9, 17)
        _Label6_5.TabIndex = 81
        _Label6_5.Text = "2"
        _Label5_6.BackColor = System.Drawing.Color.Transparent
        _Label5_6.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_6.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_6.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_6, CType(6, Short))
        _Label5_6.Location = New System.Drawing.Point(120, 128)
        _Label5_6.Name = "_Label5_6"
        _Label5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_6.Size = New System.Drawing.Size(17, 17)
        _Label5_6.TabIndex = 80
        _Label5_6.Text = "X"
        _Label6_4.BackColor = System.Drawing.Color.Transparent
        _Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_4, CType(4, Short))
        _Label6_4.Location = New System.Drawing.Point(132, 120)
        _Label6_4.Name = "_Label6_4"
        _Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_4.Size = New System.Drawing.Size(8, 24)
        _Label6_4.TabIndex = 79
        _Label6_4.Text = "2"
        _Label5_5.BackColor = System.Drawing.Color.Transparent
        _Label5_5.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_5.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_5, CType(5, Short))
        _Label5_5.Location = New System.Drawing.Point(392, 16)
        _Label5_5.Name = "_Label5_5"
        _Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_5.Size = New System.Drawing.Size(9, 17)
        _Label5_5.TabIndex = 76
        _Label5_5.Text = "Y"
        _Label5_4.BackColor = System.Drawing.Color.Transparent
        _Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_4, CType(4, Short))
        _Label5_4.Location = New System.Drawing.Point(392, 56)
        _Label5_4.Name = "_Label5_4"
        _Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_4.Size = New System.Drawing.Size(9, 17)
        _Label5_4.TabIndex = 75
        _Label5_4.Text = "X"
        _Label6_3.BackColor = System.Drawing.Color.Transparent
        _Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_3, CType(3, Short))
        _Label6_3.Location = New System.Drawing.Point(496, 14)
        _Label6_3.Name = "_Label6_3"
        _Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_3.Size = New System.Drawing.Size(9, 17)
        _Label6_3.TabIndex = 74
        _Label6_3.Text = "2"
        _Label5_3.BackColor = System.Drawing.Color.Transparent
        _Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_3, CType(3, Short))
        _Label5_3.Location = New System.Drawing.Point(488, 8)
        _Label5_3.Name = "_Label5_3"
        _Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_3.Size = New System.Drawing.Size(9, 17)
        _Label5_3.TabIndex = 73
        _Label5_3.Text = "Y"
        _Label6_2.BackColor = System.Drawing.Color.Transparent
        _Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_2, CType(2, Short))
        _Label6_2.Location = New System.Drawing.Point(328, 30)
        _Label6_2.Name = "_Label6_2"
        _Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_2.Size = New System.Drawing.Size(9, 17)
        _Label6_2.TabIndex = 72
        _Label6_2.Text = "1"
        _Label5_2.BackColor = System.Drawing.Color.Transparent
        _Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_2, CType(2, Short))
        _Label5_2.Location = New System.Drawing.Point(320, 24)
        _Label5_2.Name = "_Label5_2"
        _Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_2.Size = New System.Drawing.Size(9, 17)
        _Label5_2.TabIndex = 71
        _Label5_2.Text = "Y"
        _Label6_1.BackColor = System.Drawing.Color.Transparent
        _Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_1, CType(1, Short))
        _Label6_1.Location = New System.Drawing.Point(496, 62)
        _Label6_1.Name = "_Label6_1"
        _Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_1.Size = New System.Drawing.Size(9, 17)
        _Label6_1.TabIndex = 70
        _Label6_1.Text = "2"
        _Label5_1.BackColor = System.Drawing.Color.Transparent
        _Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_1, CType(1, Short))
        _Label5_1.Location = New System.Drawing.Point(488, 56)
        _Label5_1.Name = "_Label5_1"
        _Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_1.Size = New System.Drawing.Size(9, 17)
        _Label5_1.TabIndex = 69
        _Label5_1.Text = "X"
        _Label6_0.BackColor = System.Drawing.Color.Transparent
        _Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        _Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_0, CType(0, Short))
        _Label6_0.Location = New System.Drawing.Point(328, 62)
        _Label6_0.Name = "_Label6_0"
        _Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_0.Size = New System.Drawing.Size(9, 17)
        _Label6_0.TabIndex = 68
        _Label6_0.Text = "1"
        _Label5_0.BackColor = System.Drawing.Color.Transparent
        _Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label5_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        _Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.SetIndex(_Label5_0, CType(0, Short))
        _Label5_0.Location = New System.Drawing.Point(320, 56)
        _Label5_0.Name = "_Label5_0"
        _Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label5_0.Size = New System.Drawing.Size(9, 17)
        _Label5_0.TabIndex = 67
        _Label5_0.Text = "X"
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Cursor = System.Windows.Forms.Cursors.Default
        Label4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0)
        Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Label4.Location = New System.Drawing.Point(48, 464)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(209, 25)
        Label4.TabIndex = 66
        Label4.Text = "Complex Multiplication"
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Cursor = System.Windows.Forms.Cursors.Default
        Label3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0)
        Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.Location = New System.Drawing.Point(40, 200)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label3.Size = New System.Drawing.Size(97, 25)
        Label3.TabIndex = 65
        Label3.Text = "Cubic Roots"
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0)
        Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.Location = New System.Drawing.Point(48, 104)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(129, 25)
        Label2.TabIndex = 64
        Label2.Text = "Quadratic Roots"
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0)
        Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.Location = New System.Drawing.Point(8, 8)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(209, 25)
        Label1.TabIndex = 0
        Label1.Text = "Interpolation / Extrapolation"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(804, 605)
        Me.Controls.Add(cmdUpgrd)
        Me.Controls.Add(_txtQrtI_3)
        Me.Controls.Add(_txtQrtI_2)
        Me.Controls.Add(_txtQrtI_1)
        Me.Controls.Add(_txtQrtI_0)
        Me.Controls.Add(_txt4Var_1)
        Me.Controls.Add(_txt3Var_1)
        Me.Controls.Add(_txt2Var_1)
        Me.Controls.Add(txt4ISol)
        Me.Controls.Add(txt4RSol)
        Me.Controls.Add(_txt4Var_0)
        Me.Controls.Add(txt3ISol)
        Me.Controls.Add(txt3RSol)
        Me.Controls.Add(_txt3Var_0)
        Me.Controls.Add(txt2ISol)
        Me.Controls.Add(txt2RSol)
        Me.Controls.Add(_txt2Var_0)
        Me.Controls.Add(_txtQrtR_0)
        Me.Controls.Add(_txtQrtCo_0)
        Me.Controls.Add(_txtQrtCo_1)
        Me.Controls.Add(_txtQrtCo_2)
        Me.Controls.Add(_txtQrtCo_3)
        Me.Controls.Add(cmdQuartic)
        Me.Controls.Add(_txtQrtR_3)
        Me.Controls.Add(_txtQrtR_2)
        Me.Controls.Add(_txtQrtR_1)
        Me.Controls.Add(_txtCpxR_7)
        Me.Controls.Add(_txtCpxI_7)
        Me.Controls.Add(_txtCpxR_4)
        Me.Controls.Add(_txtCpxI_4)
        Me.Controls.Add(_txtCpxR_3)
        Me.Controls.Add(_txtCpxI_3)
        Me.Controls.Add(_txtCpxR_5)
        Me.Controls.Add(_txtCpxI_5)
        Me.Controls.Add(cmdCpx)
        Me.Controls.Add(txtCpxE)
        Me.Controls.Add(_txtCpxR_6)
        Me.Controls.Add(_txtCpxI_6)
        Me.Controls.Add(_txtCpxR_2)
        Me.Controls.Add(_txtCpxI_2)
        Me.Controls.Add(_txtCpxR_1)
        Me.Controls.Add(_txtCpxI_1)
        Me.Controls.Add(_txtCpxR_0)
        Me.Controls.Add(_txtCpxI_0)
        Me.Controls.Add(_txtCubeR_0)
        Me.Controls.Add(_txtCubeR_1)
        Me.Controls.Add(_txtCubeR_2)
        Me.Controls.Add(_txtCubeI_1)
        Me.Controls.Add(_txtCubeI_2)
        Me.Controls.Add(_txtQuadI_1)
        Me.Controls.Add(_txtQuadI_0)
        Me.Controls.Add(_txtQuadR_1)
        Me.Controls.Add(_txtQuadR_0)
        Me.Controls.Add(cmdCubic)
        Me.Controls.Add(cmdQuadratic)
        Me.Controls.Add(_txtQuadCo_2)
        Me.Controls.Add(_txtQuadCo_1)
        Me.Controls.Add(_txtQuadCo_0)
        Me.Controls.Add(_txtCubeCo_2)
        Me.Controls.Add(_txtCubeCo_1)
        Me.Controls.Add(_txtCubeCo_0)
        Me.Controls.Add(cmdIntExt)
        Me.Controls.Add(_Option1_1)
        Me.Controls.Add(_Option1_0)
        Me.Controls.Add(_txtInterpY_2)
        Me.Controls.Add(_txtInterpX_2)
        Me.Controls.Add(_txtInterpY_1)
        Me.Controls.Add(_txtInterpY_0)
        Me.Controls.Add(_txtInterpX_1)
        Me.Controls.Add(_txtInterpX_0)
        Me.Controls.Add(_Label5_20)
        Me.Controls.Add(_Label5_19)
        Me.Controls.Add(_Label5_18)
        Me.Controls.Add(Label13)
        Me.Controls.Add(_lblCRtAdd_7)
        Me.Controls.Add(_lblCRtI_7)
        Me.Controls.Add(_lblCRtAdd_6)
        Me.Controls.Add(_lblCRtI_6)
        Me.Controls.Add(_lblCRtAdd_5)
        Me.Controls.Add(_lblCRtI_5)
        Me.Controls.Add(_lblCRtAdd_4)
        Me.Controls.Add(_lblCRtI_4)
        Me.Controls.Add(_Label5_64)
        Me.Controls.Add(_Label5_63)
        Me.Controls.Add(_Label5_62)
        Me.Controls.Add(_Label5_61)
        Me.Controls.Add(_Label5_60)
        Me.Controls.Add(_Label5_59)
        Me.Controls.Add(_Label5_58)
        Me.Controls.Add(_Label5_57)
        Me.Controls.Add(_Label5_56)
        Me.Controls.Add(_Label5_55)
        Me.Controls.Add(_Label5_54)
        Me.Controls.Add(_Label5_53)
        Me.Controls.Add(_Label5_52)
        Me.Controls.Add(_Label5_51)
        Me.Controls.Add(_Label5_50)
        Me.Controls.Add(_Label5_49)
        Me.Controls.Add(_Label5_48)
        Me.Controls.Add(_Label5_47)
        Me.Controls.Add(Label12)
        Me.Controls.Add(_Label6_9)
        Me.Controls.Add(_Label5_46)
        Me.Controls.Add(_Label5_45)
        Me.Controls.Add(Line5)
        Me.Controls.Add(Line4)
        Me.Controls.Add(Line3)
        Me.Controls.Add(Line2)
        Me.Controls.Add(Label11)
        Me.Controls.Add(_Label6_8)
        Me.Controls.Add(_Label5_44)
        Me.Controls.Add(_Label6_7)
        Me.Controls.Add(_Label5_43)
        Me.Controls.Add(_Label5_42)
        Me.Controls.Add(_Label5_25)
        Me.Controls.Add(_Label5_24)
        Me.Controls.Add(_Label5_23)
        Me.Controls.Add(_Label5_22)
        Me.Controls.Add(Label10)
        Me.Controls.Add(_Label9_19)
        Me.Controls.Add(_Label9_18)
        Me.Controls.Add(_Label9_17)
        Me.Controls.Add(_Label9_16)
        Me.Controls.Add(_Label9_15)
        Me.Controls.Add(_Label5_41)
        Me.Controls.Add(_Label5_40)
        Me.Controls.Add(_Label9_14)
        Me.Controls.Add(_Label9_13)
        Me.Controls.Add(_Label9_12)
        Me.Controls.Add(_Label5_39)
        Me.Controls.Add(_Label5_38)
        Me.Controls.Add(_Label9_11)
        Me.Controls.Add(_Label9_10)
        Me.Controls.Add(_Label5_37)
        Me.Controls.Add(_Label5_36)
        Me.Controls.Add(_Label9_9)
        Me.Controls.Add(_Label9_8)
        Me.Controls.Add(_Label5_35)
        Me.Controls.Add(_Label5_34)
        Me.Controls.Add(_Label9_7)
        Me.Controls.Add(_Label9_6)
        Me.Controls.Add(_Label5_33)
        Me.Controls.Add(_Label5_32)
        Me.Controls.Add(_Label9_5)
        Me.Controls.Add(_Label9_4)
        Me.Controls.Add(_Label5_31)
        Me.Controls.Add(_Label5_30)
        Me.Controls.Add(_Label9_3)
        Me.Controls.Add(_Label9_2)
        Me.Controls.Add(_Label5_29)
        Me.Controls.Add(_Label5_28)
        Me.Controls.Add(_Label9_1)
        Me.Controls.Add(_Label9_0)
        Me.Controls.Add(_Label5_27)
        Me.Controls.Add(_Label5_26)
        Me.Controls.Add(Label8)
        Me.Controls.Add(_lblCRtAdd_2)
        Me.Controls.Add(_lblCRtAdd_3)
        Me.Controls.Add(_lblCRtI_2)
        Me.Controls.Add(_lblCRtI_3)
        Me.Controls.Add(_lblCRtI_1)
        Me.Controls.Add(_lblCRtI_0)
        Me.Controls.Add(_lblCRtAdd_1)
        Me.Controls.Add(_lblCRtAdd_0)
        Me.Controls.Add(Label7)
        Me.Controls.Add(_Label5_11)
        Me.Controls.Add(_Label5_17)
        Me.Controls.Add(_Label5_16)
        Me.Controls.Add(_Label5_15)
        Me.Controls.Add(_Label5_14)
        Me.Controls.Add(_Label5_13)
        Me.Controls.Add(_Label5_12)
        Me.Controls.Add(_Label5_10)
        Me.Controls.Add(_Label5_9)
        Me.Controls.Add(_Label5_8)
        Me.Controls.Add(_Label6_6)
        Me.Controls.Add(_Label5_7)
        Me.Controls.Add(_Label6_5)
        Me.Controls.Add(_Label5_6)
        Me.Controls.Add(_Label6_4)
        Me.Controls.Add(_Label5_5)
        Me.Controls.Add(_Label5_4)
        Me.Controls.Add(_Label6_3)
        Me.Controls.Add(_Label5_3)
        Me.Controls.Add(_Label6_2)
        Me.Controls.Add(_Label5_2)
        Me.Controls.Add(_Label6_1)
        Me.Controls.Add(_Label5_1)
        Me.Controls.Add(_Label6_0)
        Me.Controls.Add(_Label5_0)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(2, 22)
        Me.MaximizeBox = False
        Me.Name = "frmRtMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Root Calculator"
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCRtAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCRtI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2Var, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3Var, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4Var, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCpxI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCpxR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCubeCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCubeI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCubeR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterpX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterpY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQrtCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQrtI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQrtR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuadCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuadI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuadR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
