Partial Friend Class frmRtMain
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdUpgrd = New System.Windows.Forms.Button
        Me._txtQrtI_3 = New System.Windows.Forms.TextBox
        Me._txtQrtI_2 = New System.Windows.Forms.TextBox
        Me._txtQrtI_1 = New System.Windows.Forms.TextBox
        Me._txtQrtI_0 = New System.Windows.Forms.TextBox
        Me._txt4Var_1 = New System.Windows.Forms.TextBox
        Me._txt3Var_1 = New System.Windows.Forms.TextBox
        Me._txt2Var_1 = New System.Windows.Forms.TextBox
        Me.txt4ISol = New System.Windows.Forms.TextBox
        Me.txt4RSol = New System.Windows.Forms.TextBox
        Me._txt4Var_0 = New System.Windows.Forms.TextBox
        Me.txt3ISol = New System.Windows.Forms.TextBox
        Me.txt3RSol = New System.Windows.Forms.TextBox
        Me._txt3Var_0 = New System.Windows.Forms.TextBox
        Me.txt2ISol = New System.Windows.Forms.TextBox
        Me.txt2RSol = New System.Windows.Forms.TextBox
        Me._txt2Var_0 = New System.Windows.Forms.TextBox
        Me._txtQrtR_0 = New System.Windows.Forms.TextBox
        Me._txtQrtCo_0 = New System.Windows.Forms.TextBox
        Me._txtQrtCo_1 = New System.Windows.Forms.TextBox
        Me._txtQrtCo_2 = New System.Windows.Forms.TextBox
        Me._txtQrtCo_3 = New System.Windows.Forms.TextBox
        Me.cmdQuartic = New System.Windows.Forms.Button
        Me._txtQrtR_3 = New System.Windows.Forms.TextBox
        Me._txtQrtR_2 = New System.Windows.Forms.TextBox
        Me._txtQrtR_1 = New System.Windows.Forms.TextBox
        Me._txtCpxR_7 = New System.Windows.Forms.TextBox
        Me._txtCpxI_7 = New System.Windows.Forms.TextBox
        Me._txtCpxR_4 = New System.Windows.Forms.TextBox
        Me._txtCpxI_4 = New System.Windows.Forms.TextBox
        Me._txtCpxR_3 = New System.Windows.Forms.TextBox
        Me._txtCpxI_3 = New System.Windows.Forms.TextBox
        Me._txtCpxR_5 = New System.Windows.Forms.TextBox
        Me._txtCpxI_5 = New System.Windows.Forms.TextBox
        Me.cmdCpx = New System.Windows.Forms.Button
        Me.txtCpxE = New System.Windows.Forms.TextBox
        Me._txtCpxR_6 = New System.Windows.Forms.TextBox
        Me._txtCpxI_6 = New System.Windows.Forms.TextBox
        Me._txtCpxR_2 = New System.Windows.Forms.TextBox
        Me._txtCpxI_2 = New System.Windows.Forms.TextBox
        Me._txtCpxR_1 = New System.Windows.Forms.TextBox
        Me._txtCpxI_1 = New System.Windows.Forms.TextBox
        Me._txtCpxR_0 = New System.Windows.Forms.TextBox
        Me._txtCpxI_0 = New System.Windows.Forms.TextBox
        Me._txtCubeR_0 = New System.Windows.Forms.TextBox
        Me._txtCubeR_1 = New System.Windows.Forms.TextBox
        Me._txtCubeR_2 = New System.Windows.Forms.TextBox
        Me._txtCubeI_1 = New System.Windows.Forms.TextBox
        Me._txtCubeI_2 = New System.Windows.Forms.TextBox
        Me._txtQuadI_1 = New System.Windows.Forms.TextBox
        Me._txtQuadI_0 = New System.Windows.Forms.TextBox
        Me._txtQuadR_1 = New System.Windows.Forms.TextBox
        Me._txtQuadR_0 = New System.Windows.Forms.TextBox
        Me.cmdCubic = New System.Windows.Forms.Button
        Me.cmdQuadratic = New System.Windows.Forms.Button
        Me._txtQuadCo_2 = New System.Windows.Forms.TextBox
        Me._txtQuadCo_1 = New System.Windows.Forms.TextBox
        Me._txtQuadCo_0 = New System.Windows.Forms.TextBox
        Me._txtCubeCo_2 = New System.Windows.Forms.TextBox
        Me._txtCubeCo_1 = New System.Windows.Forms.TextBox
        Me._txtCubeCo_0 = New System.Windows.Forms.TextBox
        Me.cmdIntExt = New System.Windows.Forms.Button
        Me._Option1_1 = New System.Windows.Forms.RadioButton
        Me._Option1_0 = New System.Windows.Forms.RadioButton
        Me._txtInterpY_2 = New System.Windows.Forms.TextBox
        Me._txtInterpX_2 = New System.Windows.Forms.TextBox
        Me._txtInterpY_1 = New System.Windows.Forms.TextBox
        Me._txtInterpY_0 = New System.Windows.Forms.TextBox
        Me._txtInterpX_1 = New System.Windows.Forms.TextBox
        Me._txtInterpX_0 = New System.Windows.Forms.TextBox
        Me._Label5_20 = New System.Windows.Forms.Label
        Me._Label5_19 = New System.Windows.Forms.Label
        Me._Label5_18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me._lblCRtAdd_7 = New System.Windows.Forms.Label
        Me._lblCRtI_7 = New System.Windows.Forms.Label
        Me._lblCRtAdd_6 = New System.Windows.Forms.Label
        Me._lblCRtI_6 = New System.Windows.Forms.Label
        Me._lblCRtAdd_5 = New System.Windows.Forms.Label
        Me._lblCRtI_5 = New System.Windows.Forms.Label
        Me._lblCRtAdd_4 = New System.Windows.Forms.Label
        Me._lblCRtI_4 = New System.Windows.Forms.Label
        Me._Label5_64 = New System.Windows.Forms.Label
        Me._Label5_63 = New System.Windows.Forms.Label
        Me._Label5_62 = New System.Windows.Forms.Label
        Me._Label5_61 = New System.Windows.Forms.Label
        Me._Label5_60 = New System.Windows.Forms.Label
        Me._Label5_59 = New System.Windows.Forms.Label
        Me._Label5_58 = New System.Windows.Forms.Label
        Me._Label5_57 = New System.Windows.Forms.Label
        Me._Label5_56 = New System.Windows.Forms.Label
        Me._Label5_55 = New System.Windows.Forms.Label
        Me._Label5_54 = New System.Windows.Forms.Label
        Me._Label5_53 = New System.Windows.Forms.Label
        Me._Label5_52 = New System.Windows.Forms.Label
        Me._Label5_51 = New System.Windows.Forms.Label
        Me._Label5_50 = New System.Windows.Forms.Label
        Me._Label5_49 = New System.Windows.Forms.Label
        Me._Label5_48 = New System.Windows.Forms.Label
        Me._Label5_47 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._Label6_9 = New System.Windows.Forms.Label
        Me._Label5_46 = New System.Windows.Forms.Label
        Me._Label5_45 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me._Label6_8 = New System.Windows.Forms.Label
        Me._Label5_44 = New System.Windows.Forms.Label
        Me._Label6_7 = New System.Windows.Forms.Label
        Me._Label5_43 = New System.Windows.Forms.Label
        Me._Label5_42 = New System.Windows.Forms.Label
        Me._Label5_25 = New System.Windows.Forms.Label
        Me._Label5_24 = New System.Windows.Forms.Label
        Me._Label5_23 = New System.Windows.Forms.Label
        Me._Label5_22 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me._Label9_19 = New System.Windows.Forms.Label
        Me._Label9_18 = New System.Windows.Forms.Label
        Me._Label9_17 = New System.Windows.Forms.Label
        Me._Label9_16 = New System.Windows.Forms.Label
        Me._Label9_15 = New System.Windows.Forms.Label
        Me._Label5_41 = New System.Windows.Forms.Label
        Me._Label5_40 = New System.Windows.Forms.Label
        Me._Label9_14 = New System.Windows.Forms.Label
        Me._Label9_13 = New System.Windows.Forms.Label
        Me._Label9_12 = New System.Windows.Forms.Label
        Me._Label5_39 = New System.Windows.Forms.Label
        Me._Label5_38 = New System.Windows.Forms.Label
        Me._Label9_11 = New System.Windows.Forms.Label
        Me._Label9_10 = New System.Windows.Forms.Label
        Me._Label5_37 = New System.Windows.Forms.Label
        Me._Label5_36 = New System.Windows.Forms.Label
        Me._Label9_9 = New System.Windows.Forms.Label
        Me._Label9_8 = New System.Windows.Forms.Label
        Me._Label5_35 = New System.Windows.Forms.Label
        Me._Label5_34 = New System.Windows.Forms.Label
        Me._Label9_7 = New System.Windows.Forms.Label
        Me._Label9_6 = New System.Windows.Forms.Label
        Me._Label5_33 = New System.Windows.Forms.Label
        Me._Label5_32 = New System.Windows.Forms.Label
        Me._Label9_5 = New System.Windows.Forms.Label
        Me._Label9_4 = New System.Windows.Forms.Label
        Me._Label5_31 = New System.Windows.Forms.Label
        Me._Label5_30 = New System.Windows.Forms.Label
        Me._Label9_3 = New System.Windows.Forms.Label
        Me._Label9_2 = New System.Windows.Forms.Label
        Me._Label5_29 = New System.Windows.Forms.Label
        Me._Label5_28 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me._Label5_27 = New System.Windows.Forms.Label
        Me._Label5_26 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me._lblCRtAdd_2 = New System.Windows.Forms.Label
        Me._lblCRtAdd_3 = New System.Windows.Forms.Label
        Me._lblCRtI_2 = New System.Windows.Forms.Label
        Me._lblCRtI_3 = New System.Windows.Forms.Label
        Me._lblCRtI_1 = New System.Windows.Forms.Label
        Me._lblCRtI_0 = New System.Windows.Forms.Label
        Me._lblCRtAdd_1 = New System.Windows.Forms.Label
        Me._lblCRtAdd_0 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Label5_11 = New System.Windows.Forms.Label
        Me._Label5_17 = New System.Windows.Forms.Label
        Me._Label5_16 = New System.Windows.Forms.Label
        Me._Label5_15 = New System.Windows.Forms.Label
        Me._Label5_14 = New System.Windows.Forms.Label
        Me._Label5_13 = New System.Windows.Forms.Label
        Me._Label5_12 = New System.Windows.Forms.Label
        Me._Label5_10 = New System.Windows.Forms.Label
        Me._Label5_9 = New System.Windows.Forms.Label
        Me._Label5_8 = New System.Windows.Forms.Label
        Me._Label6_6 = New System.Windows.Forms.Label
        Me._Label5_7 = New System.Windows.Forms.Label
        Me._Label6_5 = New System.Windows.Forms.Label
        Me._Label5_6 = New System.Windows.Forms.Label
        Me._Label6_4 = New System.Windows.Forms.Label
        Me._Label5_5 = New System.Windows.Forms.Label
        Me._Label5_4 = New System.Windows.Forms.Label
        Me._Label6_3 = New System.Windows.Forms.Label
        Me._Label5_3 = New System.Windows.Forms.Label
        Me._Label6_2 = New System.Windows.Forms.Label
        Me._Label5_2 = New System.Windows.Forms.Label
        Me._Label6_1 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._Label6_0 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.lblCRtAdd = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblCRtI = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txt2Var = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt3Var = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt4Var = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCpxI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCpxR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCubeCo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCubeI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtCubeR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtInterpX = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtInterpY = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtQrtCo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtQrtI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtQrtR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtQuadCo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtQuadI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtQuadR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCRtAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCRtI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Var, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3Var, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4Var, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCpxI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCpxR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCubeCo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCubeI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCubeR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterpX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterpY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQrtCo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQrtI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQrtR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuadCo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuadI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuadR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdUpgrd
        '
        Me.cmdUpgrd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpgrd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUpgrd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpgrd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUpgrd.Location = New System.Drawing.Point(712, 16)
        Me.cmdUpgrd.Name = "cmdUpgrd"
        Me.cmdUpgrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUpgrd.Size = New System.Drawing.Size(65, 33)
        Me.cmdUpgrd.TabIndex = 185
        Me.cmdUpgrd.Text = "Upgrade"
        '
        '_txtQrtI_3
        '
        Me._txtQrtI_3.AcceptsReturn = True
        Me._txtQrtI_3.AutoSize = False
        Me._txtQrtI_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtI_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtI_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtI.SetIndex(Me._txtQrtI_3, CType(3, Short))
        Me._txtQrtI_3.Location = New System.Drawing.Point(602, 400)
        Me._txtQrtI_3.MaxLength = 0
        Me._txtQrtI_3.Name = "_txtQrtI_3"
        Me._txtQrtI_3.ReadOnly = True
        Me._txtQrtI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtI_3.Size = New System.Drawing.Size(64, 20)
        Me._txtQrtI_3.TabIndex = 182
        Me._txtQrtI_3.Text = ""
        Me._txtQrtI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtQrtI_3.Visible = False
        '
        '_txtQrtI_2
        '
        Me._txtQrtI_2.AcceptsReturn = True
        Me._txtQrtI_2.AutoSize = False
        Me._txtQrtI_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtI_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtI_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtI_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtI.SetIndex(Me._txtQrtI_2, CType(2, Short))
        Me._txtQrtI_2.Location = New System.Drawing.Point(602, 376)
        Me._txtQrtI_2.MaxLength = 0
        Me._txtQrtI_2.Name = "_txtQrtI_2"
        Me._txtQrtI_2.ReadOnly = True
        Me._txtQrtI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtI_2.Size = New System.Drawing.Size(64, 20)
        Me._txtQrtI_2.TabIndex = 179
        Me._txtQrtI_2.Text = ""
        Me._txtQrtI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtQrtI_2.Visible = False
        '
        '_txtQrtI_1
        '
        Me._txtQrtI_1.AcceptsReturn = True
        Me._txtQrtI_1.AutoSize = False
        Me._txtQrtI_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtI_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtI_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtI.SetIndex(Me._txtQrtI_1, CType(1, Short))
        Me._txtQrtI_1.Location = New System.Drawing.Point(602, 352)
        Me._txtQrtI_1.MaxLength = 0
        Me._txtQrtI_1.Name = "_txtQrtI_1"
        Me._txtQrtI_1.ReadOnly = True
        Me._txtQrtI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtI_1.Size = New System.Drawing.Size(64, 20)
        Me._txtQrtI_1.TabIndex = 176
        Me._txtQrtI_1.Text = ""
        Me._txtQrtI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtQrtI_1.Visible = False
        '
        '_txtQrtI_0
        '
        Me._txtQrtI_0.AcceptsReturn = True
        Me._txtQrtI_0.AutoSize = False
        Me._txtQrtI_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtI_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtI_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtI.SetIndex(Me._txtQrtI_0, CType(0, Short))
        Me._txtQrtI_0.Location = New System.Drawing.Point(602, 328)
        Me._txtQrtI_0.MaxLength = 0
        Me._txtQrtI_0.Name = "_txtQrtI_0"
        Me._txtQrtI_0.ReadOnly = True
        Me._txtQrtI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtI_0.Size = New System.Drawing.Size(64, 20)
        Me._txtQrtI_0.TabIndex = 173
        Me._txtQrtI_0.Text = ""
        Me._txtQrtI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._txtQrtI_0.Visible = False
        '
        '_txt4Var_1
        '
        Me._txt4Var_1.AcceptsReturn = True
        Me._txt4Var_1.AutoSize = False
        Me._txt4Var_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txt4Var_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4Var_1.Enabled = False
        Me._txt4Var_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt4Var_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4Var.SetIndex(Me._txt4Var_1, CType(1, Short))
        Me._txt4Var_1.Location = New System.Drawing.Point(152, 392)
        Me._txt4Var_1.MaxLength = 0
        Me._txt4Var_1.Name = "_txt4Var_1"
        Me._txt4Var_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4Var_1.Size = New System.Drawing.Size(41, 20)
        Me._txt4Var_1.TabIndex = 39
        Me._txt4Var_1.Text = ""
        Me._txt4Var_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txt3Var_1
        '
        Me._txt3Var_1.AcceptsReturn = True
        Me._txt3Var_1.AutoSize = False
        Me._txt3Var_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txt3Var_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt3Var_1.Enabled = False
        Me._txt3Var_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt3Var_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt3Var.SetIndex(Me._txt3Var_1, CType(1, Short))
        Me._txt3Var_1.Location = New System.Drawing.Point(152, 256)
        Me._txt3Var_1.MaxLength = 0
        Me._txt3Var_1.Name = "_txt3Var_1"
        Me._txt3Var_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt3Var_1.Size = New System.Drawing.Size(41, 20)
        Me._txt3Var_1.TabIndex = 25
        Me._txt3Var_1.Text = ""
        Me._txt3Var_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txt2Var_1
        '
        Me._txt2Var_1.AcceptsReturn = True
        Me._txt2Var_1.AutoSize = False
        Me._txt2Var_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txt2Var_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2Var_1.Enabled = False
        Me._txt2Var_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt2Var_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2Var.SetIndex(Me._txt2Var_1, CType(1, Short))
        Me._txt2Var_1.Location = New System.Drawing.Point(160, 152)
        Me._txt2Var_1.MaxLength = 0
        Me._txt2Var_1.Name = "_txt2Var_1"
        Me._txt2Var_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2Var_1.Size = New System.Drawing.Size(41, 20)
        Me._txt2Var_1.TabIndex = 13
        Me._txt2Var_1.Text = ""
        Me._txt2Var_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4ISol
        '
        Me.txt4ISol.AcceptsReturn = True
        Me.txt4ISol.AutoSize = False
        Me.txt4ISol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt4ISol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt4ISol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4ISol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4ISol.Location = New System.Drawing.Point(336, 392)
        Me.txt4ISol.MaxLength = 0
        Me.txt4ISol.Name = "txt4ISol"
        Me.txt4ISol.ReadOnly = True
        Me.txt4ISol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt4ISol.Size = New System.Drawing.Size(57, 20)
        Me.txt4ISol.TabIndex = 45
        Me.txt4ISol.Text = ""
        Me.txt4ISol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4RSol
        '
        Me.txt4RSol.AcceptsReturn = True
        Me.txt4RSol.AutoSize = False
        Me.txt4RSol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt4RSol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt4RSol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4RSol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4RSol.Location = New System.Drawing.Point(264, 392)
        Me.txt4RSol.MaxLength = 0
        Me.txt4RSol.Name = "txt4RSol"
        Me.txt4RSol.ReadOnly = True
        Me.txt4RSol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt4RSol.Size = New System.Drawing.Size(57, 20)
        Me.txt4RSol.TabIndex = 44
        Me.txt4RSol.Text = ""
        Me.txt4RSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txt4Var_0
        '
        Me._txt4Var_0.AcceptsReturn = True
        Me._txt4Var_0.AutoSize = False
        Me._txt4Var_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txt4Var_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4Var_0.Enabled = False
        Me._txt4Var_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt4Var_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4Var.SetIndex(Me._txt4Var_0, CType(0, Short))
        Me._txt4Var_0.Location = New System.Drawing.Point(96, 392)
        Me._txt4Var_0.MaxLength = 0
        Me._txt4Var_0.Name = "_txt4Var_0"
        Me._txt4Var_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4Var_0.Size = New System.Drawing.Size(41, 20)
        Me._txt4Var_0.TabIndex = 38
        Me._txt4Var_0.Text = ""
        Me._txt4Var_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3ISol
        '
        Me.txt3ISol.AcceptsReturn = True
        Me.txt3ISol.AutoSize = False
        Me.txt3ISol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt3ISol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt3ISol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3ISol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt3ISol.Location = New System.Drawing.Point(336, 256)
        Me.txt3ISol.MaxLength = 0
        Me.txt3ISol.Name = "txt3ISol"
        Me.txt3ISol.ReadOnly = True
        Me.txt3ISol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt3ISol.Size = New System.Drawing.Size(57, 20)
        Me.txt3ISol.TabIndex = 27
        Me.txt3ISol.Text = ""
        Me.txt3ISol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3RSol
        '
        Me.txt3RSol.AcceptsReturn = True
        Me.txt3RSol.AutoSize = False
        Me.txt3RSol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt3RSol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt3RSol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3RSol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt3RSol.Location = New System.Drawing.Point(264, 256)
        Me.txt3RSol.MaxLength = 0
        Me.txt3RSol.Name = "txt3RSol"
        Me.txt3RSol.ReadOnly = True
        Me.txt3RSol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt3RSol.Size = New System.Drawing.Size(57, 20)
        Me.txt3RSol.TabIndex = 26
        Me.txt3RSol.Text = ""
        Me.txt3RSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txt3Var_0
        '
        Me._txt3Var_0.AcceptsReturn = True
        Me._txt3Var_0.AutoSize = False
        Me._txt3Var_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txt3Var_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt3Var_0.Enabled = False
        Me._txt3Var_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt3Var_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt3Var.SetIndex(Me._txt3Var_0, CType(0, Short))
        Me._txt3Var_0.Location = New System.Drawing.Point(96, 256)
        Me._txt3Var_0.MaxLength = 0
        Me._txt3Var_0.Name = "_txt3Var_0"
        Me._txt3Var_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt3Var_0.Size = New System.Drawing.Size(41, 20)
        Me._txt3Var_0.TabIndex = 24
        Me._txt3Var_0.Text = ""
        Me._txt3Var_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2ISol
        '
        Me.txt2ISol.AcceptsReturn = True
        Me.txt2ISol.AutoSize = False
        Me.txt2ISol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt2ISol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt2ISol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2ISol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2ISol.Location = New System.Drawing.Point(344, 152)
        Me.txt2ISol.MaxLength = 0
        Me.txt2ISol.Name = "txt2ISol"
        Me.txt2ISol.ReadOnly = True
        Me.txt2ISol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt2ISol.Size = New System.Drawing.Size(57, 20)
        Me.txt2ISol.TabIndex = 19
        Me.txt2ISol.Text = ""
        Me.txt2ISol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2RSol
        '
        Me.txt2RSol.AcceptsReturn = True
        Me.txt2RSol.AutoSize = False
        Me.txt2RSol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt2RSol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt2RSol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2RSol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2RSol.Location = New System.Drawing.Point(272, 152)
        Me.txt2RSol.MaxLength = 0
        Me.txt2RSol.Name = "txt2RSol"
        Me.txt2RSol.ReadOnly = True
        Me.txt2RSol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt2RSol.Size = New System.Drawing.Size(57, 20)
        Me.txt2RSol.TabIndex = 18
        Me.txt2RSol.Text = ""
        Me.txt2RSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txt2Var_0
        '
        Me._txt2Var_0.AcceptsReturn = True
        Me._txt2Var_0.AutoSize = False
        Me._txt2Var_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txt2Var_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2Var_0.Enabled = False
        Me._txt2Var_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txt2Var_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2Var.SetIndex(Me._txt2Var_0, CType(0, Short))
        Me._txt2Var_0.Location = New System.Drawing.Point(104, 152)
        Me._txt2Var_0.MaxLength = 0
        Me._txt2Var_0.Name = "_txt2Var_0"
        Me._txt2Var_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2Var_0.Size = New System.Drawing.Size(41, 20)
        Me._txt2Var_0.TabIndex = 12
        Me._txt2Var_0.Text = ""
        Me._txt2Var_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtR_0
        '
        Me._txtQrtR_0.AcceptsReturn = True
        Me._txtQrtR_0.AutoSize = False
        Me._txtQrtR_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtR_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtR_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtR_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtR.SetIndex(Me._txtQrtR_0, CType(0, Short))
        Me._txtQrtR_0.Location = New System.Drawing.Point(528, 328)
        Me._txtQrtR_0.MaxLength = 0
        Me._txtQrtR_0.Name = "_txtQrtR_0"
        Me._txtQrtR_0.ReadOnly = True
        Me._txtQrtR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtR_0.Size = New System.Drawing.Size(57, 20)
        Me._txtQrtR_0.TabIndex = 40
        Me._txtQrtR_0.Text = ""
        Me._txtQrtR_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtCo_0
        '
        Me._txtQrtCo_0.AcceptsReturn = True
        Me._txtQrtCo_0.AutoSize = False
        Me._txtQrtCo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txtQrtCo_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtCo_0.Enabled = False
        Me._txtQrtCo_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtCo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtCo.SetIndex(Me._txtQrtCo_0, CType(0, Short))
        Me._txtQrtCo_0.Location = New System.Drawing.Point(88, 360)
        Me._txtQrtCo_0.MaxLength = 0
        Me._txtQrtCo_0.Name = "_txtQrtCo_0"
        Me._txtQrtCo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtCo_0.Size = New System.Drawing.Size(41, 20)
        Me._txtQrtCo_0.TabIndex = 33
        Me._txtQrtCo_0.Text = ""
        Me._txtQrtCo_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtCo_1
        '
        Me._txtQrtCo_1.AcceptsReturn = True
        Me._txtQrtCo_1.AutoSize = False
        Me._txtQrtCo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txtQrtCo_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtCo_1.Enabled = False
        Me._txtQrtCo_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtCo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtCo.SetIndex(Me._txtQrtCo_1, CType(1, Short))
        Me._txtQrtCo_1.Location = New System.Drawing.Point(168, 360)
        Me._txtQrtCo_1.MaxLength = 0
        Me._txtQrtCo_1.Name = "_txtQrtCo_1"
        Me._txtQrtCo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtCo_1.Size = New System.Drawing.Size(41, 20)
        Me._txtQrtCo_1.TabIndex = 34
        Me._txtQrtCo_1.Text = ""
        Me._txtQrtCo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtCo_2
        '
        Me._txtQrtCo_2.AcceptsReturn = True
        Me._txtQrtCo_2.AutoSize = False
        Me._txtQrtCo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txtQrtCo_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtCo_2.Enabled = False
        Me._txtQrtCo_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtCo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtCo.SetIndex(Me._txtQrtCo_2, CType(2, Short))
        Me._txtQrtCo_2.Location = New System.Drawing.Point(248, 360)
        Me._txtQrtCo_2.MaxLength = 0
        Me._txtQrtCo_2.Name = "_txtQrtCo_2"
        Me._txtQrtCo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtCo_2.Size = New System.Drawing.Size(41, 20)
        Me._txtQrtCo_2.TabIndex = 35
        Me._txtQrtCo_2.Text = ""
        Me._txtQrtCo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtCo_3
        '
        Me._txtQrtCo_3.AcceptsReturn = True
        Me._txtQrtCo_3.AutoSize = False
        Me._txtQrtCo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txtQrtCo_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtCo_3.Enabled = False
        Me._txtQrtCo_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtCo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtCo.SetIndex(Me._txtQrtCo_3, CType(3, Short))
        Me._txtQrtCo_3.Location = New System.Drawing.Point(328, 360)
        Me._txtQrtCo_3.MaxLength = 0
        Me._txtQrtCo_3.Name = "_txtQrtCo_3"
        Me._txtQrtCo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtCo_3.Size = New System.Drawing.Size(41, 20)
        Me._txtQrtCo_3.TabIndex = 36
        Me._txtQrtCo_3.Text = ""
        Me._txtQrtCo_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdQuartic
        '
        Me.cmdQuartic.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQuartic.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQuartic.Enabled = False
        Me.cmdQuartic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQuartic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQuartic.Location = New System.Drawing.Point(192, 315)
        Me.cmdQuartic.Name = "cmdQuartic"
        Me.cmdQuartic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQuartic.Size = New System.Drawing.Size(81, 25)
        Me.cmdQuartic.TabIndex = 37
        Me.cmdQuartic.Text = "Solve"
        '
        '_txtQrtR_3
        '
        Me._txtQrtR_3.AcceptsReturn = True
        Me._txtQrtR_3.AutoSize = False
        Me._txtQrtR_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtR_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtR_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtR_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtR.SetIndex(Me._txtQrtR_3, CType(3, Short))
        Me._txtQrtR_3.Location = New System.Drawing.Point(528, 400)
        Me._txtQrtR_3.MaxLength = 0
        Me._txtQrtR_3.Name = "_txtQrtR_3"
        Me._txtQrtR_3.ReadOnly = True
        Me._txtQrtR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtR_3.Size = New System.Drawing.Size(57, 20)
        Me._txtQrtR_3.TabIndex = 43
        Me._txtQrtR_3.Text = ""
        Me._txtQrtR_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtR_2
        '
        Me._txtQrtR_2.AcceptsReturn = True
        Me._txtQrtR_2.AutoSize = False
        Me._txtQrtR_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtR_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtR_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtR_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtR.SetIndex(Me._txtQrtR_2, CType(2, Short))
        Me._txtQrtR_2.Location = New System.Drawing.Point(528, 376)
        Me._txtQrtR_2.MaxLength = 0
        Me._txtQrtR_2.Name = "_txtQrtR_2"
        Me._txtQrtR_2.ReadOnly = True
        Me._txtQrtR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtR_2.Size = New System.Drawing.Size(57, 20)
        Me._txtQrtR_2.TabIndex = 42
        Me._txtQrtR_2.Text = ""
        Me._txtQrtR_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtQrtR_1
        '
        Me._txtQrtR_1.AcceptsReturn = True
        Me._txtQrtR_1.AutoSize = False
        Me._txtQrtR_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtQrtR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtQrtR_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtQrtR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQrtR.SetIndex(Me._txtQrtR_1, CType(1, Short))
        Me._txtQrtR_1.Location = New System.Drawing.Point(528, 352)
        Me._txtQrtR_1.MaxLength = 0
        Me._txtQrtR_1.Name = "_txtQrtR_1"
        Me._txtQrtR_1.ReadOnly = True
        Me._txtQrtR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtQrtR_1.Size = New System.Drawing.Size(57, 20)
        Me._txtQrtR_1.TabIndex = 41
        Me._txtQrtR_1.Text = ""
        Me._txtQrtR_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCpxR_7
        '
        Me._txtCpxR_7.AcceptsReturn = True
        Me._txtCpxR_7.AutoSize = False
        Me._txtCpxR_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtCpxR_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCpxR_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCpxR_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCpxR.SetIndex(Me._txtCpxR_7, CType(7, Short))
        Me._txtCpxR_7.Location = New System.Drawing.Point(432, 560)
        Me._txtCpxR_7.MaxLength = 0
        Me._txtCpxR_7.Name = "_txtCpxR_7"
        Me._txtCpxR_7.ReadOnly = True
        Me._txtCpxR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCpxR_7.Size = New System.Drawing.Size(49, 20)
        Me._txtCpxR_7.TabIndex = 62
        Me._txtCpxR_7.Text = ""
        Me._txtCpxR_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCpxI_7
        '
        Me._txtCpxI_7.AcceptsReturn = True
        Me._txtCpxI_7.AutoSize = False
        Me._txtCpxI_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtCpxI_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCpxI_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCpxI_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCpxI.SetIndex(Me._txtCpxI_7, CType(7, Short))
        Me._txtCpxI_7.Location = New System.Drawing.Point(496, 560)
        Me._txtCpxI_7.MaxLength = 0
        Me._txtCpxI_7.Name = "_txtCpxI_7"
        Me._txtCpxI_7.ReadOnly = True
        Me._txtCpxI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCpxI_7.Size = New System.Drawing.Size(57, 20)
        Me._txtCpxI_7.TabIndex = 63
        Me._txtCpxI_7.Text = ""
        Me._txtCpxI_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCpxR_4
        '
        Me._txtCpxR_4.AcceptsReturn = True
        Me._txtCpxR_4.AutoSize = False
        Me._txtCpxR_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txtCpxR_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCpxR_4.Enabled = False
        Me._txtCpxR_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCpxR_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCpxR.SetIndex(Me._txtCpxR_4, CType(4, Short))
        Me._txtCpxR_4.Location = New System.Drawing.Point(248, 528)
        Me._txtCpxR_4.MaxLength = 0
        Me._txtCpxR_4.Name = "_txtCpxR_4"
        Me._txtCpxR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCpxR_4.Size = New System.Drawing.Size(41, 20)
        Me._txtCpxR_4.TabIndex = 52
        Me._txtCpxR_4.Text = ""
        Me._txtCpxR_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtCpxI_4
        '
        Me._txtCpxI_4.AcceptsReturn = True
        Me._txtCpxI_4.AutoSize = False
        Me._txtCpxI_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._txtCpxI_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCpxI_4.Enabled = False
        Me._txtCpxI_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtCpxI_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCpxI.SetIndex(Me._txtCpxI_4, CType(4, Short))
        Me._txtCpxI_4.Location = New System.Drawing.Point(312, 528)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
