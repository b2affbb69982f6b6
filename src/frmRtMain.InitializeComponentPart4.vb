Option Strict Off
Option Explicit On

Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Label9_17.Location = New System.Drawing.Point(400, 492)
		Me._Label9_17.Name = "_Label9_17"
		Me._Label9_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_17.Size = New System.Drawing.Size(9, 33)
		Me._Label9_17.TabIndex = 137
		Me._Label9_17.Text = "="
		Me._Label9_16.BackColor = System.Drawing.Color.Transparent
		Me._Label9_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_16.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_16.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_16, CType(16, Short))
		Me._Label9_16.Location = New System.Drawing.Point(568, 552)
		Me._Label9_16.Name = "_Label9_16"
		Me._Label9_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_16.Size = New System.Drawing.Size(9, 33)
		Me._Label9_16.TabIndex = 136
		Me._Label9_16.Text = ")"
		Me._Label9_15.BackColor = System.Drawing.Color.Transparent
		Me._Label9_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_15.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_15.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_15, CType(15, Short))
		Me._Label9_15.Location = New System.Drawing.Point(416, 552)
		Me._Label9_15.Name = "_Label9_15"
		Me._Label9_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_15.Size = New System.Drawing.Size(9, 33)
		Me._Label9_15.TabIndex = 135
		Me._Label9_15.Text = "("
		Me._Label5_41.BackColor = System.Drawing.Color.Transparent
		Me._Label5_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_41.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_41, CType(41, Short))
		Me._Label5_41.Location = New System.Drawing.Point(486, 560)
		Me._Label5_41.Name = "_Label5_41"
		Me._Label5_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_41.Size = New System.Drawing.Size(9, 17)
		Me._Label5_41.TabIndex = 134
		Me._Label5_41.Text = "+"
		Me._Label5_40.BackColor = System.Drawing.Color.Transparent
		Me._Label5_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_40.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_40, CType(40, Short))
		Me._Label5_40.Location = New System.Drawing.Point(552, 560)
		Me._Label5_40.Name = "_Label5_40"
		Me._Label5_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_40.Size = New System.Drawing.Size(9, 17)
		Me._Label5_40.TabIndex = 133
		Me._Label5_40.Text = "i"
		Me._Label5_40.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_14.BackColor = System.Drawing.Color.Transparent
		Me._Label9_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_14.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_14.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_14, CType(14, Short))
		Me._Label9_14.Location = New System.Drawing.Point(216, 520)
		Me._Label9_14.Name = "_Label9_14"
		Me._Label9_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_14.Size = New System.Drawing.Size(9, 33)
		Me._Label9_14.TabIndex = 132
		Me._Label9_14.Text = "/"
		Me._Label9_13.BackColor = System.Drawing.Color.Transparent
		Me._Label9_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_13.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_13.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_13, CType(13, Short))
		Me._Label9_13.Location = New System.Drawing.Point(368, 520)
		Me._Label9_13.Name = "_Label9_13"
		Me._Label9_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_13.Size = New System.Drawing.Size(9, 33)
		Me._Label9_13.TabIndex = 131
		Me._Label9_13.Text = ")"
		Me._Label9_12.BackColor = System.Drawing.Color.Transparent
		Me._Label9_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_12.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_12.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_12, CType(12, Short))
		Me._Label9_12.Location = New System.Drawing.Point(232, 520)
		Me._Label9_12.Name = "_Label9_12"
		Me._Label9_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_12.Size = New System.Drawing.Size(9, 33)
		Me._Label9_12.TabIndex = 130
		Me._Label9_12.Text = "("
		Me._Label5_39.BackColor = System.Drawing.Color.Transparent
		Me._Label5_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_39.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_39, CType(39, Short))
		Me._Label5_39.Location = New System.Drawing.Point(296, 528)
		Me._Label5_39.Name = "_Label5_39"
		Me._Label5_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_39.Size = New System.Drawing.Size(9, 17)
		Me._Label5_39.TabIndex = 129
		Me._Label5_39.Text = "+"
		Me._Label5_38.BackColor = System.Drawing.Color.Transparent
		Me._Label5_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_38.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_38, CType(38, Short))
		Me._Label5_38.Location = New System.Drawing.Point(352, 528)
		Me._Label5_38.Name = "_Label5_38"
		Me._Label5_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_38.Size = New System.Drawing.Size(9, 17)
		Me._Label5_38.TabIndex = 128
		Me._Label5_38.Text = "i"
		Me._Label5_38.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_11.BackColor = System.Drawing.Color.Transparent
		Me._Label9_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_11.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_11.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_11, CType(11, Short))
		Me._Label9_11.Location = New System.Drawing.Point(200, 520)
		Me._Label9_11.Name = "_Label9_11"
		Me._Label9_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_11.Size = New System.Drawing.Size(9, 33)
		Me._Label9_11.TabIndex = 127
		Me._Label9_11.Text = ")"
		Me._Label9_10.BackColor = System.Drawing.Color.Transparent
		Me._Label9_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_10.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_10.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_10, CType(10, Short))
		Me._Label9_10.Location = New System.Drawing.Point(64, 520)
		Me._Label9_10.Name = "_Label9_10"
		Me._Label9_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_10.Size = New System.Drawing.Size(9, 33)
		Me._Label9_10.TabIndex = 126
		Me._Label9_10.Text = "("
		Me._Label5_37.BackColor = System.Drawing.Color.Transparent
		Me._Label5_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_37.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_37, CType(37, Short))
		Me._Label5_37.Location = New System.Drawing.Point(128, 528)
		Me._Label5_37.Name = "_Label5_37"
		Me._Label5_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_37.Size = New System.Drawing.Size(9, 17)
		Me._Label5_37.TabIndex = 125
		Me._Label5_37.Text = "+"
		Me._Label5_36.BackColor = System.Drawing.Color.Transparent
		Me._Label5_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_36.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_36, CType(36, Short))
		Me._Label5_36.Location = New System.Drawing.Point(184, 528)
		Me._Label5_36.Name = "_Label5_36"
		Me._Label5_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_36.Size = New System.Drawing.Size(9, 17)
		Me._Label5_36.TabIndex = 124
		Me._Label5_36.Text = "i"
		Me._Label5_36.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_9.BackColor = System.Drawing.Color.Transparent
		Me._Label9_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_9.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_9.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_9, CType(9, Short))
		Me._Label9_9.Location = New System.Drawing.Point(568, 520)
		Me._Label9_9.Name = "_Label9_9"
		Me._Label9_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_9.Size = New System.Drawing.Size(9, 33)
		Me._Label9_9.TabIndex = 123
		Me._Label9_9.Text = ")"
		Me._Label9_8.BackColor = System.Drawing.Color.Transparent
		Me._Label9_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_8.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_8.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_8, CType(8, Short))
		Me._Label9_8.Location = New System.Drawing.Point(416, 520)
		Me._Label9_8.Name = "_Label9_8"
		Me._Label9_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_8.Size = New System.Drawing.Size(9, 33)
		Me._Label9_8.TabIndex = 122
		Me._Label9_8.Text = "("
		Me._Label5_35.BackColor = System.Drawing.Color.Transparent
		Me._Label5_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_35.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_35, CType(35, Short))
		Me._Label5_35.Location = New System.Drawing.Point(486, 528)
		Me._Label5_35.Name = "_Label5_35"
		Me._Label5_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_35.Size = New System.Drawing.Size(9, 17)
		Me._Label5_35.TabIndex = 121
		Me._Label5_35.Text = "+"
		Me._Label5_34.BackColor = System.Drawing.Color.Transparent
		Me._Label5_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_34.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_34, CType(34, Short))
		Me._Label5_34.Location = New System.Drawing.Point(552, 528)
		Me._Label5_34.Name = "_Label5_34"
		Me._Label5_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_34.Size = New System.Drawing.Size(9, 17)
		Me._Label5_34.TabIndex = 120
		Me._Label5_34.Text = "i"
		Me._Label5_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_7.BackColor = System.Drawing.Color.Transparent
		Me._Label9_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_7.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_7.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_7, CType(7, Short))
		Me._Label9_7.Location = New System.Drawing.Point(336, 552)
		Me._Label9_7.Name = "_Label9_7"
		Me._Label9_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_7.Size = New System.Drawing.Size(9, 33)
		Me._Label9_7.TabIndex = 119
		Me._Label9_7.Text = ")"
		Me._Label9_6.BackColor = System.Drawing.Color.Transparent
		Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_6.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_6.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_6, CType(6, Short))
		Me._Label9_6.Location = New System.Drawing.Point(200, 552)
		Me._Label9_6.Name = "_Label9_6"
		Me._Label9_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_6.Size = New System.Drawing.Size(9, 33)
		Me._Label9_6.TabIndex = 118
		Me._Label9_6.Text = "("
		Me._Label5_33.BackColor = System.Drawing.Color.Transparent
		Me._Label5_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_33.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_33, CType(33, Short))
		Me._Label5_33.Location = New System.Drawing.Point(264, 560)
		Me._Label5_33.Name = "_Label5_33"
		Me._Label5_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_33.Size = New System.Drawing.Size(9, 17)
		Me._Label5_33.TabIndex = 117
		Me._Label5_33.Text = "+"
		Me._Label5_32.BackColor = System.Drawing.Color.Transparent
		Me._Label5_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_32.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_32, CType(32, Short))
		Me._Label5_32.Location = New System.Drawing.Point(320, 560)
		Me._Label5_32.Name = "_Label5_32"
		Me._Label5_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_32.Size = New System.Drawing.Size(9, 17)
		Me._Label5_32.TabIndex = 116
		Me._Label5_32.Text = "i"
		Me._Label5_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_5.BackColor = System.Drawing.Color.Transparent
		Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_5.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_5.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_5, CType(5, Short))
		Me._Label9_5.Location = New System.Drawing.Point(352, 488)
		Me._Label9_5.Name = "_Label9_5"
		Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_5.Size = New System.Drawing.Size(9, 33)
		Me._Label9_5.TabIndex = 115
		Me._Label9_5.Text = ")"
		Me._Label9_4.BackColor = System.Drawing.Color.Transparent
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_4, CType(4, Short))
		Me._Label9_4.Location = New System.Drawing.Point(216, 488)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(9, 33)
		Me._Label9_4.TabIndex = 114
		Me._Label9_4.Text = "("
		Me._Label5_31.BackColor = System.Drawing.Color.Transparent
		Me._Label5_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_31.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_31, CType(31, Short))
		Me._Label5_31.Location = New System.Drawing.Point(280, 496)
		Me._Label5_31.Name = "_Label5_31"
		Me._Label5_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_31.Size = New System.Drawing.Size(9, 17)
		Me._Label5_31.TabIndex = 113
		Me._Label5_31.Text = "+"
		Me._Label5_30.BackColor = System.Drawing.Color.Transparent
		Me._Label5_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_30.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_30, CType(30, Short))
		Me._Label5_30.Location = New System.Drawing.Point(336, 496)
		Me._Label5_30.Name = "_Label5_30"
		Me._Label5_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_30.Size = New System.Drawing.Size(9, 17)
		Me._Label5_30.TabIndex = 112
		Me._Label5_30.Text = "i"
		Me._Label5_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_3.BackColor = System.Drawing.Color.Transparent
		Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_3.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_3, CType(3, Short))
		Me._Label9_3.Location = New System.Drawing.Point(200, 488)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_3.Size = New System.Drawing.Size(9, 33)
		Me._Label9_3.TabIndex = 111
		Me._Label9_3.Text = ")"
		Me._Label9_2.BackColor = System.Drawing.Color.Transparent
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(64, 488)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(9, 33)
		Me._Label9_2.TabIndex = 110
		Me._Label9_2.Text = "("
		Me._Label5_29.BackColor = System.Drawing.Color.Transparent
		Me._Label5_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_29.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_29, CType(29, Short))
		Me._Label5_29.Location = New System.Drawing.Point(128, 496)
		Me._Label5_29.Name = "_Label5_29"
		Me._Label5_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_29.Size = New System.Drawing.Size(9, 17)
		Me._Label5_29.TabIndex = 109
		Me._Label5_29.Text = "+"
		Me._Label5_28.BackColor = System.Drawing.Color.Transparent
		Me._Label5_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_28.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_28, CType(28, Short))
		Me._Label5_28.Location = New System.Drawing.Point(184, 496)
		Me._Label5_28.Name = "_Label5_28"
		Me._Label5_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_28.Size = New System.Drawing.Size(9, 17)
		Me._Label5_28.TabIndex = 108
		Me._Label5_28.Text = "i"
		Me._Label5_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_1.BackColor = System.Drawing.Color.Transparent
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(568, 488)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(9, 33)
		Me._Label9_1.TabIndex = 107
		Me._Label9_1.Text = ")"
		Me._Label9_0.BackColor = System.Drawing.Color.Transparent
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.SetIndex(Me._Label9_0, CType(0, Short))
		Me._Label9_0.Location = New System.Drawing.Point(416, 488)
		Me._Label9_0.Name = "_Label9_0"
		Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_0.Size = New System.Drawing.Size(9, 33)
		Me._Label9_0.TabIndex = 106
		Me._Label9_0.Text = "("
		Me._Label5_27.BackColor = System.Drawing.Color.Transparent
		Me._Label5_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_27.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_27, CType(27, Short))
		Me._Label5_27.Location = New System.Drawing.Point(486, 496)
		Me._Label5_27.Name = "_Label5_27"
		Me._Label5_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_27.Size = New System.Drawing.Size(9, 17)
		Me._Label5_27.TabIndex = 105
		Me._Label5_27.Text = "+"
		Me._Label5_26.BackColor = System.Drawing.Color.Transparent
		Me._Label5_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_26.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_26, CType(26, Short))
		Me._Label5_26.Location = New System.Drawing.Point(552, 496)
		Me._Label5_26.Name = "_Label5_26"
		Me._Label5_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_26.Size = New System.Drawing.Size(9, 17)
		Me._Label5_26.TabIndex = 104
		Me._Label5_26.Text = "i"
		Me._Label5_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(456, 208)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(97, 17)
		Me.Label8.TabIndex = 103
		Me.Label8.Text = "Solutions"
		Me._lblCRtAdd_2.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtAdd_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtAdd_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtAdd_2.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtAdd.SetIndex(Me._lblCRtAdd_2, CType(2, Short))
		Me._lblCRtAdd_2.Location = New System.Drawing.Point(590, 232)
		Me._lblCRtAdd_2.Name = "_lblCRtAdd_2"
		Me._lblCRtAdd_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtAdd_2.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtAdd_2.TabIndex = 102
		Me._lblCRtAdd_2.Text = "+"
		Me._lblCRtAdd_2.Visible = False
		Me._lblCRtAdd_3.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtAdd_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtAdd_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtAdd_3.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtAdd.SetIndex(Me._lblCRtAdd_3, CType(3, Short))
		Me._lblCRtAdd_3.Location = New System.Drawing.Point(590, 256)
		Me._lblCRtAdd_3.Name = "_lblCRtAdd_3"
		Me._lblCRtAdd_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtAdd_3.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtAdd_3.TabIndex = 101
		Me._lblCRtAdd_3.Text = "-"
		Me._lblCRtAdd_3.Visible = False
		Me._lblCRtI_2.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtI_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtI_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtI_2.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtI.SetIndex(Me._lblCRtI_2, CType(2, Short))
		Me._lblCRtI_2.Location = New System.Drawing.Point(664, 232)
		Me._lblCRtI_2.Name = "_lblCRtI_2"
		Me._lblCRtI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtI_2.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtI_2.TabIndex = 100
		Me._lblCRtI_2.Text = "i"
		Me._lblCRtI_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblCRtI_2.Visible = False
		Me._lblCRtI_3.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtI_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtI_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtI_3.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtI.SetIndex(Me._lblCRtI_3, CType(3, Short))
		Me._lblCRtI_3.Location = New System.Drawing.Point(664, 256)
		Me._lblCRtI_3.Name = "_lblCRtI_3"
		Me._lblCRtI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtI_3.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtI_3.TabIndex = 99
		Me._lblCRtI_3.Text = "i"
		Me._lblCRtI_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblCRtI_3.Visible = False
		Me._lblCRtI_1.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtI_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtI_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtI_1.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtI.SetIndex(Me._lblCRtI_1, CType(1, Short))
		Me._lblCRtI_1.Location = New System.Drawing.Point(632, 152)
		Me._lblCRtI_1.Name = "_lblCRtI_1"
		Me._lblCRtI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtI_1.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtI_1.TabIndex = 98
		Me._lblCRtI_1.Text = "i"
		Me._lblCRtI_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblCRtI_1.Visible = False
		Me._lblCRtI_0.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtI_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtI_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtI_0.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtI.SetIndex(Me._lblCRtI_0, CType(0, Short))
		Me._lblCRtI_0.Location = New System.Drawing.Point(632, 128)
		Me._lblCRtI_0.Name = "_lblCRtI_0"
		Me._lblCRtI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtI_0.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtI_0.TabIndex = 97
		Me._lblCRtI_0.Text = "i"
		Me._lblCRtI_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblCRtI_0.Visible = False
		Me._lblCRtAdd_1.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtAdd_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtAdd_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtAdd_1.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtAdd.SetIndex(Me._lblCRtAdd_1, CType(1, Short))
		Me._lblCRtAdd_1.Location = New System.Drawing.Point(560, 152)
		Me._lblCRtAdd_1.Name = "_lblCRtAdd_1"
		Me._lblCRtAdd_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtAdd_1.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtAdd_1.TabIndex = 96
		Me._lblCRtAdd_1.Text = "-"
		Me._lblCRtAdd_1.Visible = False
		Me._lblCRtAdd_0.BackColor = System.Drawing.Color.Transparent
		Me._lblCRtAdd_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCRtAdd_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._lblCRtAdd_0.ForeColor = System.Drawing.SystemColors.ControlText
		lblCRtAdd.SetIndex(Me._lblCRtAdd_0, CType(0, Short))
		Me._lblCRtAdd_0.Location = New System.Drawing.Point(560, 128)
		Me._lblCRtAdd_0.Name = "_lblCRtAdd_0"
		Me._lblCRtAdd_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCRtAdd_0.Size = New System.Drawing.Size(9, 17)
		Me._lblCRtAdd_0.TabIndex = 95
		Me._lblCRtAdd_0.Text = "+"
		Me._lblCRtAdd_0.Visible = False
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(488, 104)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(97, 17)
		Me.Label7.TabIndex = 94
		Me.Label7.Text = "Solutions"
		Me._Label5_11.BackColor = System.Drawing.Color.Transparent
		Me._Label5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_11.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_11.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_11, CType(11, Short))
		Me._Label5_11.Location = New System.Drawing.Point(280, 128)
		Me._Label5_11.Name = "_Label5_11"
		Me._Label5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_11.Size = New System.Drawing.Size(41, 17)
		Me._Label5_11.TabIndex = 93
		Me._Label5_11.Text = "= 0"
		Me._Label5_17.BackColor = System.Drawing.Color.Transparent
		Me._Label5_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_17.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_17.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_17, CType(17, Short))
		Me._Label5_17.Location = New System.Drawing.Point(304, 232)
		Me._Label5_17.Name = "_Label5_17"
		Me._Label5_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_17.Size = New System.Drawing.Size(41, 17)
		Me._Label5_17.TabIndex = 92
		Me._Label5_17.Text = "= 0"
		Me._Label5_16.BackColor = System.Drawing.Color.Transparent
		Me._Label5_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_16.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_16.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_16, CType(16, Short))
		Me._Label5_16.Location = New System.Drawing.Point(216, 128)
		Me._Label5_16.Name = "_Label5_16"
		Me._Label5_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_16.Size = New System.Drawing.Size(9, 17)
		Me._Label5_16.TabIndex = 91
		Me._Label5_16.Text = "+"
		Me._Label5_15.BackColor = System.Drawing.Color.Transparent
		Me._Label5_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_15.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_15.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_15, CType(15, Short))
		Me._Label5_15.Location = New System.Drawing.Point(240, 232)
		Me._Label5_15.Name = "_Label5_15"
		Me._Label5_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_15.Size = New System.Drawing.Size(9, 17)
		Me._Label5_15.TabIndex = 90
		Me._Label5_15.Text = "+"
		Me._Label5_14.BackColor = System.Drawing.Color.Transparent
		Me._Label5_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_14.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_14.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_14, CType(14, Short))
		Me._Label5_14.Location = New System.Drawing.Point(160, 232)
		Me._Label5_14.Name = "_Label5_14"
		Me._Label5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_14.Size = New System.Drawing.Size(9, 17)
		Me._Label5_14.TabIndex = 89
		Me._Label5_14.Text = "+"
		Me._Label5_13.BackColor = System.Drawing.Color.Transparent
		Me._Label5_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_13.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
		Me._Label5_13.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.SetIndex(Me._Label5_13, CType(13, Short))
		Me._Label5_13.Location = New System.Drawing.Point(80, 232)
		Me._Label5_13.Name = "_Label5_13"
	End Sub
#End Region 
End Class
