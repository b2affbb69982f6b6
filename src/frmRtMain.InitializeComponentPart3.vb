Option Strict Off
Option Explicit On 
Partial Friend Class frmRtMain
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._Label5_20.Name = "_Label5_20"
        Me._Label5_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_20.Size = New System.Drawing.Size(33, 25)
        Me._Label5_20.TabIndex = 189
        Me._Label5_20.Text = "f(x)="
        Me._Label5_19.BackColor = System.Drawing.Color.Transparent
        Me._Label5_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_19.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_19, CType(19, Short))
        Me._Label5_19.Location = New System.Drawing.Point(24, 232)
        Me._Label5_19.Name = "_Label5_19"
        Me._Label5_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_19.Size = New System.Drawing.Size(33, 25)
        Me._Label5_19.TabIndex = 188
        Me._Label5_19.Text = "f(x)="
        Me._Label5_18.BackColor = System.Drawing.Color.Transparent
        Me._Label5_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_18.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_18, CType(18, Short))
        Me._Label5_18.Location = New System.Drawing.Point(24, 128)
        Me._Label5_18.Name = "_Label5_18"
        Me._Label5_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_18.Size = New System.Drawing.Size(33, 25)
        Me._Label5_18.TabIndex = 187
        Me._Label5_18.Text = "f(x)="
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 576)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(121, 17)
        Me.Label13.TabIndex = 186
        Me.Label13.Text = "www.vendor.example"
        Me._lblCRtAdd_7.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtAdd_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtAdd_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtAdd_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtAdd.SetIndex(Me._lblCRtAdd_7, CType(7, Short))
        Me._lblCRtAdd_7.Location = New System.Drawing.Point(592, 400)
        Me._lblCRtAdd_7.Name = "_lblCRtAdd_7"
        Me._lblCRtAdd_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtAdd_7.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtAdd_7.TabIndex = 184
        Me._lblCRtAdd_7.Text = "+"
        Me._lblCRtAdd_7.Visible = False
        Me._lblCRtI_7.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtI_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtI_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtI_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtI.SetIndex(Me._lblCRtI_7, CType(7, Short))
        Me._lblCRtI_7.Location = New System.Drawing.Point(664, 400)
        Me._lblCRtI_7.Name = "_lblCRtI_7"
        Me._lblCRtI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtI_7.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtI_7.TabIndex = 183
        Me._lblCRtI_7.Text = "i"
        Me._lblCRtI_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblCRtI_7.Visible = False
        Me._lblCRtAdd_6.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtAdd_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtAdd_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtAdd_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtAdd.SetIndex(Me._lblCRtAdd_6, CType(6, Short))
        Me._lblCRtAdd_6.Location = New System.Drawing.Point(592, 376)
        Me._lblCRtAdd_6.Name = "_lblCRtAdd_6"
        Me._lblCRtAdd_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtAdd_6.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtAdd_6.TabIndex = 181
        Me._lblCRtAdd_6.Text = "+"
        Me._lblCRtAdd_6.Visible = False
        Me._lblCRtI_6.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtI_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtI_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtI_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtI.SetIndex(Me._lblCRtI_6, CType(6, Short))
        Me._lblCRtI_6.Location = New System.Drawing.Point(664, 376)
        Me._lblCRtI_6.Name = "_lblCRtI_6"
        Me._lblCRtI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtI_6.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtI_6.TabIndex = 180
        Me._lblCRtI_6.Text = "i"
        Me._lblCRtI_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblCRtI_6.Visible = False
        Me._lblCRtAdd_5.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtAdd_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtAdd_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtAdd_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtAdd.SetIndex(Me._lblCRtAdd_5, CType(5, Short))
        Me._lblCRtAdd_5.Location = New System.Drawing.Point(592, 352)
        Me._lblCRtAdd_5.Name = "_lblCRtAdd_5"
        Me._lblCRtAdd_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtAdd_5.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtAdd_5.TabIndex = 178
        Me._lblCRtAdd_5.Text = "+"
        Me._lblCRtAdd_5.Visible = False
        Me._lblCRtI_5.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtI_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtI_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtI_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtI.SetIndex(Me._lblCRtI_5, CType(5, Short))
        Me._lblCRtI_5.Location = New System.Drawing.Point(664, 352)
        Me._lblCRtI_5.Name = "_lblCRtI_5"
        Me._lblCRtI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtI_5.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtI_5.TabIndex = 177
        Me._lblCRtI_5.Text = "i"
        Me._lblCRtI_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblCRtI_5.Visible = False
        Me._lblCRtAdd_4.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtAdd_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtAdd_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtAdd_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtAdd.SetIndex(Me._lblCRtAdd_4, CType(4, Short))
        Me._lblCRtAdd_4.Location = New System.Drawing.Point(592, 328)
        Me._lblCRtAdd_4.Name = "_lblCRtAdd_4"
        Me._lblCRtAdd_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtAdd_4.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtAdd_4.TabIndex = 175
        Me._lblCRtAdd_4.Text = "+"
        Me._lblCRtAdd_4.Visible = False
        Me._lblCRtI_4.BackColor = System.Drawing.Color.Transparent
        Me._lblCRtI_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCRtI_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCRtI_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCRtI.SetIndex(Me._lblCRtI_4, CType(4, Short))
        Me._lblCRtI_4.Location = New System.Drawing.Point(664, 328)
        Me._lblCRtI_4.Name = "_lblCRtI_4"
        Me._lblCRtI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCRtI_4.Size = New System.Drawing.Size(9, 17)
        Me._lblCRtI_4.TabIndex = 174
        Me._lblCRtI_4.Text = "i"
        Me._lblCRtI_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblCRtI_4.Visible = False
        Me._Label5_64.BackColor = System.Drawing.Color.Transparent
        Me._Label5_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_64.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_64, CType(64, Short))
        Me._Label5_64.Location = New System.Drawing.Point(392, 392)
        Me._Label5_64.Name = "_Label5_64"
        Me._Label5_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_64.Size = New System.Drawing.Size(17, 17)
        Me._Label5_64.TabIndex = 172
        Me._Label5_64.Text = "i"
        Me._Label5_64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_63.BackColor = System.Drawing.Color.Transparent
        Me._Label5_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_63.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_63, CType(63, Short))
        Me._Label5_63.Location = New System.Drawing.Point(392, 256)
        Me._Label5_63.Name = "_Label5_63"
        Me._Label5_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_63.Size = New System.Drawing.Size(17, 17)
        Me._Label5_63.TabIndex = 171
        Me._Label5_63.Text = "i"
        Me._Label5_63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_62.BackColor = System.Drawing.Color.Transparent
        Me._Label5_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_62.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_62, CType(62, Short))
        Me._Label5_62.Location = New System.Drawing.Point(400, 152)
        Me._Label5_62.Name = "_Label5_62"
        Me._Label5_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_62.Size = New System.Drawing.Size(17, 17)
        Me._Label5_62.TabIndex = 170
        Me._Label5_62.Text = "i"
        Me._Label5_62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_61.BackColor = System.Drawing.Color.Transparent
        Me._Label5_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_61.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_61, CType(61, Short))
        Me._Label5_61.Location = New System.Drawing.Point(320, 392)
        Me._Label5_61.Name = "_Label5_61"
        Me._Label5_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_61.Size = New System.Drawing.Size(17, 17)
        Me._Label5_61.TabIndex = 169
        Me._Label5_61.Text = "+"
        Me._Label5_61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_60.BackColor = System.Drawing.Color.Transparent
        Me._Label5_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_60.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_60, CType(60, Short))
        Me._Label5_60.Location = New System.Drawing.Point(320, 256)
        Me._Label5_60.Name = "_Label5_60"
        Me._Label5_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_60.Size = New System.Drawing.Size(17, 17)
        Me._Label5_60.TabIndex = 168
        Me._Label5_60.Text = "+"
        Me._Label5_60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_59.BackColor = System.Drawing.Color.Transparent
        Me._Label5_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_59.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_59, CType(59, Short))
        Me._Label5_59.Location = New System.Drawing.Point(328, 152)
        Me._Label5_59.Name = "_Label5_59"
        Me._Label5_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_59.Size = New System.Drawing.Size(17, 17)
        Me._Label5_59.TabIndex = 167
        Me._Label5_59.Text = "+"
        Me._Label5_59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_58.BackColor = System.Drawing.Color.Transparent
        Me._Label5_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_58.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_58, CType(58, Short))
        Me._Label5_58.Location = New System.Drawing.Point(192, 392)
        Me._Label5_58.Name = "_Label5_58"
        Me._Label5_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_58.Size = New System.Drawing.Size(17, 17)
        Me._Label5_58.TabIndex = 166
        Me._Label5_58.Text = "i"
        Me._Label5_58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_57.BackColor = System.Drawing.Color.Transparent
        Me._Label5_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_57.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_57, CType(57, Short))
        Me._Label5_57.Location = New System.Drawing.Point(192, 256)
        Me._Label5_57.Name = "_Label5_57"
        Me._Label5_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_57.Size = New System.Drawing.Size(17, 17)
        Me._Label5_57.TabIndex = 165
        Me._Label5_57.Text = "i"
        Me._Label5_57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_56.BackColor = System.Drawing.Color.Transparent
        Me._Label5_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_56.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_56, CType(56, Short))
        Me._Label5_56.Location = New System.Drawing.Point(200, 152)
        Me._Label5_56.Name = "_Label5_56"
        Me._Label5_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_56.Size = New System.Drawing.Size(17, 17)
        Me._Label5_56.TabIndex = 164
        Me._Label5_56.Text = "i"
        Me._Label5_56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_55.BackColor = System.Drawing.Color.Transparent
        Me._Label5_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_55.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_55, CType(55, Short))
        Me._Label5_55.Location = New System.Drawing.Point(136, 392)
        Me._Label5_55.Name = "_Label5_55"
        Me._Label5_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_55.Size = New System.Drawing.Size(17, 17)
        Me._Label5_55.TabIndex = 163
        Me._Label5_55.Text = "+"
        Me._Label5_55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_54.BackColor = System.Drawing.Color.Transparent
        Me._Label5_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_54.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_54, CType(54, Short))
        Me._Label5_54.Location = New System.Drawing.Point(136, 256)
        Me._Label5_54.Name = "_Label5_54"
        Me._Label5_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_54.Size = New System.Drawing.Size(17, 17)
        Me._Label5_54.TabIndex = 162
        Me._Label5_54.Text = "+"
        Me._Label5_54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_53.BackColor = System.Drawing.Color.Transparent
        Me._Label5_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_53.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_53, CType(53, Short))
        Me._Label5_53.Location = New System.Drawing.Point(144, 152)
        Me._Label5_53.Name = "_Label5_53"
        Me._Label5_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_53.Size = New System.Drawing.Size(17, 17)
        Me._Label5_53.TabIndex = 161
        Me._Label5_53.Text = "+"
        Me._Label5_53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label5_52.BackColor = System.Drawing.Color.Transparent
        Me._Label5_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_52.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_52, CType(52, Short))
        Me._Label5_52.Location = New System.Drawing.Point(232, 392)
        Me._Label5_52.Name = "_Label5_52"
        Me._Label5_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_52.Size = New System.Drawing.Size(33, 25)
        Me._Label5_52.TabIndex = 160
        Me._Label5_52.Text = "f(x)="
        Me._Label5_51.BackColor = System.Drawing.Color.Transparent
        Me._Label5_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_51.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_51, CType(51, Short))
        Me._Label5_51.Location = New System.Drawing.Point(232, 256)
        Me._Label5_51.Name = "_Label5_51"
        Me._Label5_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_51.Size = New System.Drawing.Size(33, 25)
        Me._Label5_51.TabIndex = 159
        Me._Label5_51.Text = "f(x)="
        Me._Label5_50.BackColor = System.Drawing.Color.Transparent
        Me._Label5_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_50.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_50, CType(50, Short))
        Me._Label5_50.Location = New System.Drawing.Point(240, 152)
        Me._Label5_50.Name = "_Label5_50"
        Me._Label5_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_50.Size = New System.Drawing.Size(33, 25)
        Me._Label5_50.TabIndex = 158
        Me._Label5_50.Text = "f(x)="
        Me._Label5_49.BackColor = System.Drawing.Color.Transparent
        Me._Label5_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_49.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_49, CType(49, Short))
        Me._Label5_49.Location = New System.Drawing.Point(48, 392)
        Me._Label5_49.Name = "_Label5_49"
        Me._Label5_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_49.Size = New System.Drawing.Size(49, 17)
        Me._Label5_49.TabIndex = 157
        Me._Label5_49.Text = "=>  x="
        Me._Label5_48.BackColor = System.Drawing.Color.Transparent
        Me._Label5_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_48.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_48, CType(48, Short))
        Me._Label5_48.Location = New System.Drawing.Point(48, 256)
        Me._Label5_48.Name = "_Label5_48"
        Me._Label5_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_48.Size = New System.Drawing.Size(49, 17)
        Me._Label5_48.TabIndex = 156
        Me._Label5_48.Text = "=>  x="
        Me._Label5_47.BackColor = System.Drawing.Color.Transparent
        Me._Label5_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_47.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_47, CType(47, Short))
        Me._Label5_47.Location = New System.Drawing.Point(56, 152)
        Me._Label5_47.Name = "_Label5_47"
        Me._Label5_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_47.Size = New System.Drawing.Size(49, 17)
        Me._Label5_47.TabIndex = 155
        Me._Label5_47.Text = "=>  x="
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(528, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(192, 17)
        Me.Label12.TabIndex = 154
        Me.Label12.Text = "Roots:     1 REAL and 2 COMPLEX"
        Me.Label12.Visible = False
        Me._Label6_9.BackColor = System.Drawing.Color.Transparent
        Me._Label6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_9, CType(9, Short))
        Me._Label6_9.Location = New System.Drawing.Point(68, 352)
        Me._Label6_9.Name = "_Label6_9"
        Me._Label6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_9.Size = New System.Drawing.Size(9, 17)
        Me._Label6_9.TabIndex = 153
        Me._Label6_9.Text = "4"
        Me._Label5_46.BackColor = System.Drawing.Color.Transparent
        Me._Label5_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_46.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_46, CType(46, Short))
        Me._Label5_46.Location = New System.Drawing.Point(56, 360)
        Me._Label5_46.Name = "_Label5_46"
        Me._Label5_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_46.Size = New System.Drawing.Size(17, 17)
        Me._Label5_46.TabIndex = 152
        Me._Label5_46.Text = "X"
        Me._Label5_45.BackColor = System.Drawing.Color.Transparent
        Me._Label5_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_45.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_45, CType(45, Short))
        Me._Label5_45.Location = New System.Drawing.Point(72, 360)
        Me._Label5_45.Name = "_Label5_45"
        Me._Label5_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_45.Size = New System.Drawing.Size(9, 17)
        Me._Label5_45.TabIndex = 151
        Me._Label5_45.Text = "+"
        Me.Line5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line5.Location = New System.Drawing.Point(0, 448)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(792, 1)
        Me.Line5.TabIndex = 190
        Me.Line4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line4.Location = New System.Drawing.Point(0, 304)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(792, 1)
        Me.Line4.TabIndex = 191
        Me.Line3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line3.Location = New System.Drawing.Point(0, 192)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(792, 1)
        Me.Line3.TabIndex = 192
        Me.Line2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line2.Location = New System.Drawing.Point(0, 88)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(792, 1)
        Me.Line2.TabIndex = 193
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(40, 320)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(112, 25)
        Me.Label11.TabIndex = 150
        Me.Label11.Text = "Quartic Roots"
        Me._Label6_8.BackColor = System.Drawing.Color.Transparent
        Me._Label6_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_8, CType(8, Short))
        Me._Label6_8.Location = New System.Drawing.Point(228, 352)
        Me._Label6_8.Name = "_Label6_8"
        Me._Label6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_8.Size = New System.Drawing.Size(9, 17)
        Me._Label6_8.TabIndex = 149
        Me._Label6_8.Text = "2"
        Me._Label5_44.BackColor = System.Drawing.Color.Transparent
        Me._Label5_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_44.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_44, CType(44, Short))
        Me._Label5_44.Location = New System.Drawing.Point(216, 360)
        Me._Label5_44.Name = "_Label5_44"
        Me._Label5_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_44.Size = New System.Drawing.Size(17, 17)
        Me._Label5_44.TabIndex = 148
        Me._Label5_44.Text = "X"
        Me._Label6_7.BackColor = System.Drawing.Color.Transparent
        Me._Label6_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_7, CType(7, Short))
        Me._Label6_7.Location = New System.Drawing.Point(148, 352)
        Me._Label6_7.Name = "_Label6_7"
        Me._Label6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_7.Size = New System.Drawing.Size(9, 17)
        Me._Label6_7.TabIndex = 147
        Me._Label6_7.Text = "3"
        Me._Label5_43.BackColor = System.Drawing.Color.Transparent
        Me._Label5_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_43.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_43, CType(43, Short))
        Me._Label5_43.Location = New System.Drawing.Point(136, 360)
        Me._Label5_43.Name = "_Label5_43"
        Me._Label5_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_43.Size = New System.Drawing.Size(17, 17)
        Me._Label5_43.TabIndex = 146
        Me._Label5_43.Text = "X"
        Me._Label5_42.BackColor = System.Drawing.Color.Transparent
        Me._Label5_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_42.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_42, CType(42, Short))
        Me._Label5_42.Location = New System.Drawing.Point(296, 360)
        Me._Label5_42.Name = "_Label5_42"
        Me._Label5_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_42.Size = New System.Drawing.Size(17, 17)
        Me._Label5_42.TabIndex = 145
        Me._Label5_42.Text = "X"
        Me._Label5_25.BackColor = System.Drawing.Color.Transparent
        Me._Label5_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_25.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_25, CType(25, Short))
        Me._Label5_25.Location = New System.Drawing.Point(152, 360)
        Me._Label5_25.Name = "_Label5_25"
        Me._Label5_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_25.Size = New System.Drawing.Size(9, 17)
        Me._Label5_25.TabIndex = 144
        Me._Label5_25.Text = "+"
        Me._Label5_24.BackColor = System.Drawing.Color.Transparent
        Me._Label5_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_24.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_24, CType(24, Short))
        Me._Label5_24.Location = New System.Drawing.Point(232, 360)
        Me._Label5_24.Name = "_Label5_24"
        Me._Label5_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_24.Size = New System.Drawing.Size(9, 17)
        Me._Label5_24.TabIndex = 143
        Me._Label5_24.Text = "+"
        Me._Label5_23.BackColor = System.Drawing.Color.Transparent
        Me._Label5_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_23.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_23, CType(23, Short))
        Me._Label5_23.Location = New System.Drawing.Point(312, 360)
        Me._Label5_23.Name = "_Label5_23"
        Me._Label5_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_23.Size = New System.Drawing.Size(9, 17)
        Me._Label5_23.TabIndex = 142
        Me._Label5_23.Text = "+"
        Me._Label5_22.BackColor = System.Drawing.Color.Transparent
        Me._Label5_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_22.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_22, CType(22, Short))
        Me._Label5_22.Location = New System.Drawing.Point(376, 360)
        Me._Label5_22.Name = "_Label5_22"
        Me._Label5_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_22.Size = New System.Drawing.Size(25, 17)
        Me._Label5_22.TabIndex = 141
        Me._Label5_22.Text = "= 0"
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(456, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(65, 17)
        Me.Label10.TabIndex = 140
        Me.Label10.Text = "Solutions"
        Me._Label9_19.BackColor = System.Drawing.Color.Transparent
        Me._Label9_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_19.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_19, CType(19, Short))
        Me._Label9_19.Location = New System.Drawing.Point(400, 556)
        Me._Label9_19.Name = "_Label9_19"
        Me._Label9_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_19.Size = New System.Drawing.Size(9, 33)
        Me._Label9_19.TabIndex = 139
        Me._Label9_19.Text = "="
        Me._Label9_18.BackColor = System.Drawing.Color.Transparent
        Me._Label9_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_18.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_18, CType(18, Short))
        Me._Label9_18.Location = New System.Drawing.Point(400, 524)
        Me._Label9_18.Name = "_Label9_18"
        Me._Label9_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_18.Size = New System.Drawing.Size(9, 33)
        Me._Label9_18.TabIndex = 138
        Me._Label9_18.Text = "="
        Me._Label9_17.BackColor = System.Drawing.Color.Transparent
        Me._Label9_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_17.Font = New System.Drawing.Font("Arial", 19.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_17, CType(17, Short))
    End Sub
End Class
