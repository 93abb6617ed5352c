Partial Friend Class Form14
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._Command23_17.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_17, CType(17, Short))
		Me._Command23_17.Location = New System.Drawing.Point(490, 372)
		Me._Command23_17.Name = "_Command23_17"
		Me._Command23_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_17.Size = New System.Drawing.Size(100, 22)
		Me._Command23_17.TabIndex = 155
		Me._Command23_17.Text = "В интернете"
		Me._Command23_17.UseVisualStyleBackColor = False
		Me._Combo1_17.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_17.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_17, CType(17, Short))
		Me._Combo1_17.Items.AddRange(New Object(){"ЗЖБИ-500"})
		Me._Combo1_17.Location = New System.Drawing.Point(370, 372)
		Me._Combo1_17.Name = "_Combo1_17"
		Me._Combo1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_17.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_17.TabIndex = 154
		Me._Check36_16.AutoSize = True
		Me._Check36_16.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_16, CType(16, Short))
		Me._Check36_16.Location = New System.Drawing.Point(283, 354)
		Me._Check36_16.Name = "_Check36_16"
		Me._Check36_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_16.Size = New System.Drawing.Size(53, 18)
		Me._Check36_16.TabIndex = 152
		Me._Check36_16.Text = "Авто"
		Me._Check36_16.UseVisualStyleBackColor = False
		Me._Text7_16.AcceptsReturn = True
		Me._Text7_16.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_16, CType(16, Short))
		Me._Text7_16.Location = New System.Drawing.Point(227, 350)
		Me._Text7_16.MaxLength = 0
		Me._Text7_16.Name = "_Text7_16"
		Me._Text7_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_16.Size = New System.Drawing.Size(50, 20)
		Me._Text7_16.TabIndex = 151
		Me._Command23_16.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_16, CType(16, Short))
		Me._Command23_16.Location = New System.Drawing.Point(490, 351)
		Me._Command23_16.Name = "_Command23_16"
		Me._Command23_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_16.Size = New System.Drawing.Size(100, 22)
		Me._Command23_16.TabIndex = 150
		Me._Command23_16.Text = "В интернете"
		Me._Command23_16.UseVisualStyleBackColor = False
		Me._Combo1_16.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_16.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_16, CType(16, Short))
		Me._Combo1_16.Items.AddRange(New Object(){"ЗЖБИ-500"})
		Me._Combo1_16.Location = New System.Drawing.Point(370, 351)
		Me._Combo1_16.Name = "_Combo1_16"
		Me._Combo1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_16.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_16.TabIndex = 149
		Me._Check36_15.AutoSize = True
		Me._Check36_15.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_15, CType(15, Short))
		Me._Check36_15.Location = New System.Drawing.Point(283, 333)
		Me._Check36_15.Name = "_Check36_15"
		Me._Check36_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_15.Size = New System.Drawing.Size(53, 18)
		Me._Check36_15.TabIndex = 147
		Me._Check36_15.Text = "Авто"
		Me._Check36_15.UseVisualStyleBackColor = False
		Me._Text7_15.AcceptsReturn = True
		Me._Text7_15.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_15, CType(15, Short))
		Me._Text7_15.Location = New System.Drawing.Point(227, 329)
		Me._Text7_15.MaxLength = 0
		Me._Text7_15.Name = "_Text7_15"
		Me._Text7_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_15.Size = New System.Drawing.Size(50, 20)
		Me._Text7_15.TabIndex = 146
		Me._Command23_15.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_15, CType(15, Short))
		Me._Command23_15.Location = New System.Drawing.Point(490, 330)
		Me._Command23_15.Name = "_Command23_15"
		Me._Command23_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_15.Size = New System.Drawing.Size(100, 22)
		Me._Command23_15.TabIndex = 145
		Me._Command23_15.Text = "В интернете"
		Me._Command23_15.UseVisualStyleBackColor = False
		Me._Combo1_15.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_15.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_15, CType(15, Short))
		Me._Combo1_15.Items.AddRange(New Object(){"Инкор"})
		Me._Combo1_15.Location = New System.Drawing.Point(370, 330)
		Me._Combo1_15.Name = "_Combo1_15"
		Me._Combo1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_15.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_15.TabIndex = 144
		Me._Check36_14.AutoSize = True
		Me._Check36_14.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_14, CType(14, Short))
		Me._Check36_14.Location = New System.Drawing.Point(283, 312)
		Me._Check36_14.Name = "_Check36_14"
		Me._Check36_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_14.Size = New System.Drawing.Size(53, 18)
		Me._Check36_14.TabIndex = 142
		Me._Check36_14.Text = "Авто"
		Me._Check36_14.UseVisualStyleBackColor = False
		Me._Text7_14.AcceptsReturn = True
		Me._Text7_14.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_14, CType(14, Short))
		Me._Text7_14.Location = New System.Drawing.Point(227, 308)
		Me._Text7_14.MaxLength = 0
		Me._Text7_14.Name = "_Text7_14"
		Me._Text7_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_14.Size = New System.Drawing.Size(50, 20)
		Me._Text7_14.TabIndex = 141
		Me._Command23_14.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_14, CType(14, Short))
		Me._Command23_14.Location = New System.Drawing.Point(490, 309)
		Me._Command23_14.Name = "_Command23_14"
		Me._Command23_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_14.Size = New System.Drawing.Size(100, 22)
		Me._Command23_14.TabIndex = 140
		Me._Command23_14.Text = "В интернете"
		Me._Command23_14.UseVisualStyleBackColor = False
		Me._Combo1_14.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_14.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_14, CType(14, Short))
		Me._Combo1_14.Items.AddRange(New Object(){"Инкор"})
		Me._Combo1_14.Location = New System.Drawing.Point(370, 309)
		Me._Combo1_14.Name = "_Combo1_14"
		Me._Combo1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_14.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_14.TabIndex = 139
		Me._Check36_13.AutoSize = True
		Me._Check36_13.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_13, CType(13, Short))
		Me._Check36_13.Location = New System.Drawing.Point(283, 291)
		Me._Check36_13.Name = "_Check36_13"
		Me._Check36_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_13.Size = New System.Drawing.Size(53, 18)
		Me._Check36_13.TabIndex = 137
		Me._Check36_13.Text = "Авто"
		Me._Check36_13.UseVisualStyleBackColor = False
		Me._Text7_13.AcceptsReturn = True
		Me._Text7_13.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_13, CType(13, Short))
		Me._Text7_13.Location = New System.Drawing.Point(227, 287)
		Me._Text7_13.MaxLength = 0
		Me._Text7_13.Name = "_Text7_13"
		Me._Text7_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_13.Size = New System.Drawing.Size(50, 20)
		Me._Text7_13.TabIndex = 136
		Me._Command23_13.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_13, CType(13, Short))
		Me._Command23_13.Location = New System.Drawing.Point(490, 288)
		Me._Command23_13.Name = "_Command23_13"
		Me._Command23_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_13.Size = New System.Drawing.Size(100, 22)
		Me._Command23_13.TabIndex = 135
		Me._Command23_13.Text = "В интернете"
		Me._Command23_13.UseVisualStyleBackColor = False
		Me._Combo1_13.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_13.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_13, CType(13, Short))
		Me._Combo1_13.Items.AddRange(New Object(){"Инкор"})
		Me._Combo1_13.Location = New System.Drawing.Point(370, 288)
		Me._Combo1_13.Name = "_Combo1_13"
		Me._Combo1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_13.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_13.TabIndex = 134
		Me._Check36_12.AutoSize = True
		Me._Check36_12.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_12, CType(12, Short))
		Me._Check36_12.Location = New System.Drawing.Point(283, 270)
		Me._Check36_12.Name = "_Check36_12"
		Me._Check36_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_12.Size = New System.Drawing.Size(53, 18)
		Me._Check36_12.TabIndex = 132
		Me._Check36_12.Text = "Авто"
		Me._Check36_12.UseVisualStyleBackColor = False
		Me._Text7_12.AcceptsReturn = True
		Me._Text7_12.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_12, CType(12, Short))
		Me._Text7_12.Location = New System.Drawing.Point(227, 266)
		Me._Text7_12.MaxLength = 0
		Me._Text7_12.Name = "_Text7_12"
		Me._Text7_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_12.Size = New System.Drawing.Size(50, 20)
		Me._Text7_12.TabIndex = 131
		Me._Command23_12.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_12, CType(12, Short))
		Me._Command23_12.Location = New System.Drawing.Point(490, 267)
		Me._Command23_12.Name = "_Command23_12"
		Me._Command23_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_12.Size = New System.Drawing.Size(100, 22)
		Me._Command23_12.TabIndex = 130
		Me._Command23_12.Text = "В интернете"
		Me._Command23_12.UseVisualStyleBackColor = False
		Me._Combo1_12.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_12.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_12, CType(12, Short))
		Me._Combo1_12.Items.AddRange(New Object(){"Технониколь", "Первая линия"})
		Me._Combo1_12.Location = New System.Drawing.Point(370, 267)
		Me._Combo1_12.Name = "_Combo1_12"
		Me._Combo1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_12.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_12.TabIndex = 129
		Me._Check36_11.AutoSize = True
		Me._Check36_11.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_11, CType(11, Short))
		Me._Check36_11.Location = New System.Drawing.Point(283, 249)
		Me._Check36_11.Name = "_Check36_11"
		Me._Check36_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_11.Size = New System.Drawing.Size(53, 18)
		Me._Check36_11.TabIndex = 127
		Me._Check36_11.Text = "Авто"
		Me._Check36_11.UseVisualStyleBackColor = False
		Me._Text7_11.AcceptsReturn = True
		Me._Text7_11.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_11, CType(11, Short))
		Me._Text7_11.Location = New System.Drawing.Point(227, 245)
		Me._Text7_11.MaxLength = 0
		Me._Text7_11.Name = "_Text7_11"
		Me._Text7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_11.Size = New System.Drawing.Size(50, 20)
		Me._Text7_11.TabIndex = 126
		Me._Command23_11.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_11, CType(11, Short))
		Me._Command23_11.Location = New System.Drawing.Point(490, 246)
		Me._Command23_11.Name = "_Command23_11"
		Me._Command23_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_11.Size = New System.Drawing.Size(100, 22)
		Me._Command23_11.TabIndex = 125
		Me._Command23_11.Text = "В интернете"
		Me._Command23_11.UseVisualStyleBackColor = False
		Me._Combo1_11.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_11.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_11, CType(11, Short))
		Me._Combo1_11.Items.AddRange(New Object(){"Технониколь"})
		Me._Combo1_11.Location = New System.Drawing.Point(370, 246)
		Me._Combo1_11.Name = "_Combo1_11"
		Me._Combo1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_11.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_11.TabIndex = 124
		Me._Check36_10.AutoSize = True
		Me._Check36_10.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_10, CType(10, Short))
		Me._Check36_10.Location = New System.Drawing.Point(283, 228)
		Me._Check36_10.Name = "_Check36_10"
		Me._Check36_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_10.Size = New System.Drawing.Size(53, 18)
		Me._Check36_10.TabIndex = 122
		Me._Check36_10.Text = "Авто"
		Me._Check36_10.UseVisualStyleBackColor = False
		Me._Text7_10.AcceptsReturn = True
		Me._Text7_10.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_10, CType(10, Short))
		Me._Text7_10.Location = New System.Drawing.Point(227, 224)
		Me._Text7_10.MaxLength = 0
		Me._Text7_10.Name = "_Text7_10"
		Me._Text7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_10.Size = New System.Drawing.Size(50, 20)
		Me._Text7_10.TabIndex = 121
		Me._Command23_10.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_10, CType(10, Short))
		Me._Command23_10.Location = New System.Drawing.Point(490, 225)
		Me._Command23_10.Name = "_Command23_10"
		Me._Command23_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_10.Size = New System.Drawing.Size(100, 22)
		Me._Command23_10.TabIndex = 120
		Me._Command23_10.Text = "В интернете"
		Me._Command23_10.UseVisualStyleBackColor = False
		Me._Combo1_10.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_10.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_10, CType(10, Short))
		Me._Combo1_10.Items.AddRange(New Object(){"Технониколь"})
		Me._Combo1_10.Location = New System.Drawing.Point(370, 225)
		Me._Combo1_10.Name = "_Combo1_10"
		Me._Combo1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_10.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_10.TabIndex = 119
		Me._Check36_9.AutoSize = True
		Me._Check36_9.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_9, CType(9, Short))
		Me._Check36_9.Location = New System.Drawing.Point(283, 207)
		Me._Check36_9.Name = "_Check36_9"
		Me._Check36_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_9.Size = New System.Drawing.Size(53, 18)
		Me._Check36_9.TabIndex = 117
		Me._Check36_9.Text = "Авто"
		Me._Check36_9.UseVisualStyleBackColor = False
		Me._Text7_9.AcceptsReturn = True
		Me._Text7_9.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_9, CType(9, Short))
		Me._Text7_9.Location = New System.Drawing.Point(227, 203)
		Me._Text7_9.MaxLength = 0
		Me._Text7_9.Name = "_Text7_9"
		Me._Text7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_9.Size = New System.Drawing.Size(50, 20)
		Me._Text7_9.TabIndex = 116
		Me._Command23_9.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_9, CType(9, Short))
		Me._Command23_9.Location = New System.Drawing.Point(490, 204)
		Me._Command23_9.Name = "_Command23_9"
		Me._Command23_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_9.Size = New System.Drawing.Size(100, 22)
		Me._Command23_9.TabIndex = 115
		Me._Command23_9.Text = "В интернете"
		Me._Command23_9.UseVisualStyleBackColor = False
		Me._Combo1_9.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_9.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_9, CType(9, Short))
		Me._Combo1_9.Items.AddRange(New Object(){"Технониколь", "МагСтройБаза"})
		Me._Combo1_9.Location = New System.Drawing.Point(370, 204)
		Me._Combo1_9.Name = "_Combo1_9"
		Me._Combo1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_9.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_9.TabIndex = 114
		Me._Check36_8.AutoSize = True
		Me._Check36_8.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_8, CType(8, Short))
		Me._Check36_8.Location = New System.Drawing.Point(283, 186)
		Me._Check36_8.Name = "_Check36_8"
		Me._Check36_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_8.Size = New System.Drawing.Size(53, 18)
		Me._Check36_8.TabIndex = 112
		Me._Check36_8.Text = "Авто"
		Me._Check36_8.UseVisualStyleBackColor = False
		Me._Text7_8.AcceptsReturn = True
		Me._Text7_8.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_8, CType(8, Short))
		Me._Text7_8.Location = New System.Drawing.Point(227, 182)
		Me._Text7_8.MaxLength = 0
		Me._Text7_8.Name = "_Text7_8"
		Me._Text7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_8.Size = New System.Drawing.Size(50, 20)
		Me._Text7_8.TabIndex = 111
		Me._Command23_8.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_8, CType(8, Short))
		Me._Command23_8.Location = New System.Drawing.Point(490, 183)
		Me._Command23_8.Name = "_Command23_8"
		Me._Command23_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_8.Size = New System.Drawing.Size(100, 22)
		Me._Command23_8.TabIndex = 110
		Me._Command23_8.Text = "В интернете"
		Me._Command23_8.UseVisualStyleBackColor = False
		Me._Combo1_8.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_8.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_8, CType(8, Short))
		Me._Combo1_8.Location = New System.Drawing.Point(370, 183)
		Me._Combo1_8.Name = "_Combo1_8"
		Me._Combo1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_8.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_8.TabIndex = 109
		Me._Check36_7.AutoSize = True
		Me._Check36_7.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_7, CType(7, Short))
		Me._Check36_7.Location = New System.Drawing.Point(283, 165)
		Me._Check36_7.Name = "_Check36_7"
		Me._Check36_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_7.Size = New System.Drawing.Size(53, 18)
		Me._Check36_7.TabIndex = 107
		Me._Check36_7.Text = "Авто"
		Me._Check36_7.UseVisualStyleBackColor = False
		Me._Text7_7.AcceptsReturn = True
		Me._Text7_7.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_7, CType(7, Short))
		Me._Text7_7.Location = New System.Drawing.Point(227, 161)
		Me._Text7_7.MaxLength = 0
		Me._Text7_7.Name = "_Text7_7"
		Me._Text7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_7.Size = New System.Drawing.Size(50, 20)
		Me._Text7_7.TabIndex = 106
		Me._Command23_7.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_7, CType(7, Short))
		Me._Command23_7.Location = New System.Drawing.Point(490, 162)
		Me._Command23_7.Name = "_Command23_7"
		Me._Command23_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_7.Size = New System.Drawing.Size(100, 22)
		Me._Command23_7.TabIndex = 105
		Me._Command23_7.Text = "В интернете"
		Me._Command23_7.UseVisualStyleBackColor = False
		Me._Combo1_7.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_7.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_7, CType(7, Short))
		Me._Combo1_7.Items.AddRange(New Object(){"Технониколь"})
		Me._Combo1_7.Location = New System.Drawing.Point(370, 162)
		Me._Combo1_7.Name = "_Combo1_7"
		Me._Combo1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_7.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_7.TabIndex = 104
		Me._Check36_6.AutoSize = True
		Me._Check36_6.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_6, CType(6, Short))
		Me._Check36_6.Location = New System.Drawing.Point(283, 144)
		Me._Check36_6.Name = "_Check36_6"
		Me._Check36_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_6.Size = New System.Drawing.Size(53, 18)
		Me._Check36_6.TabIndex = 102
		Me._Check36_6.Text = "Авто"
		Me._Check36_6.UseVisualStyleBackColor = False
		Me._Text7_6.AcceptsReturn = True
		Me._Text7_6.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_6, CType(6, Short))
		Me._Text7_6.Location = New System.Drawing.Point(227, 140)
		Me._Text7_6.MaxLength = 0
		Me._Text7_6.Name = "_Text7_6"
		Me._Text7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_6.Size = New System.Drawing.Size(50, 20)
		Me._Text7_6.TabIndex = 101
		Me._Command23_6.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_6, CType(6, Short))
		Me._Command23_6.Location = New System.Drawing.Point(490, 141)
		Me._Command23_6.Name = "_Command23_6"
		Me._Command23_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_6.Size = New System.Drawing.Size(100, 22)
		Me._Command23_6.TabIndex = 100
		Me._Command23_6.Text = "В интернете"
		Me._Command23_6.UseVisualStyleBackColor = False
		Me._Combo1_6.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_6.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_6, CType(6, Short))
		Me._Combo1_6.Items.AddRange(New Object(){"Первая линия"})
		Me._Combo1_6.Location = New System.Drawing.Point(370, 141)
		Me._Combo1_6.Name = "_Combo1_6"
		Me._Combo1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_6.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_6.TabIndex = 99
		Me._Check36_0.AutoSize = True
		Me._Check36_0.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_0, CType(0, Short))
		Me._Check36_0.Location = New System.Drawing.Point(284, 18)
		Me._Check36_0.Name = "_Check36_0"
		Me._Check36_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_0.Size = New System.Drawing.Size(53, 18)
		Me._Check36_0.TabIndex = 92
		Me._Check36_0.Text = "Авто"
		Me._Check36_0.UseVisualStyleBackColor = False
		Me._Text7_0.AcceptsReturn = True
		Me._Text7_0.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_0, CType(0, Short))
		Me._Text7_0.Location = New System.Drawing.Point(227, 14)
		Me._Text7_0.MaxLength = 0
		Me._Text7_0.Name = "_Text7_0"
		Me._Text7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_0.Size = New System.Drawing.Size(50, 20)
		Me._Text7_0.TabIndex = 91
		Me._Command23_0.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_0, CType(0, Short))
		Me._Command23_0.Location = New System.Drawing.Point(491, 15)
		Me._Command23_0.Name = "_Command23_0"
		Me._Command23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_0.Size = New System.Drawing.Size(100, 22)
		Me._Command23_0.TabIndex = 90
		Me._Command23_0.Text = "В интернете"
		Me._Command23_0.UseVisualStyleBackColor = False
		Me._Combo1_0.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_0.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_0, CType(0, Short))
		Me._Combo1_0.Items.AddRange(New Object(){"Монтажник"})
		Me._Combo1_0.Location = New System.Drawing.Point(371, 15)
		Me._Combo1_0.Name = "_Combo1_0"
		Me._Combo1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_0.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_0.TabIndex = 89
		Me.Command1.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(342, 15)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(22, 547)
		Me.Command1.TabIndex = 88
		Me.Command1.Text = "?"
		Me.Command1.UseVisualStyleBackColor = False
		Me._Combo1_1.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_1.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_1, CType(1, Short))
		Me._Combo1_1.Location = New System.Drawing.Point(370, 36)
		Me._Combo1_1.Name = "_Combo1_1"
		Me._Combo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_1.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_1.TabIndex = 87
		Me._Command23_1.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_1, CType(1, Short))
		Me._Command23_1.Location = New System.Drawing.Point(490, 36)
		Me._Command23_1.Name = "_Command23_1"
		Me._Command23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_1.Size = New System.Drawing.Size(100, 22)
		Me._Command23_1.TabIndex = 86
		Me._Command23_1.Text = "В интернете"
		Me._Command23_1.UseVisualStyleBackColor = False
		Me._Text7_1.AcceptsReturn = True
		Me._Text7_1.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_1, CType(1, Short))
		Me._Text7_1.Location = New System.Drawing.Point(227, 35)
		Me._Text7_1.MaxLength = 0
		Me._Text7_1.Name = "_Text7_1"
		Me._Text7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_1.Size = New System.Drawing.Size(50, 20)
		Me._Text7_1.TabIndex = 85
		Me._Check36_1.AutoSize = True
		Me._Check36_1.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_1, CType(1, Short))
		Me._Check36_1.Location = New System.Drawing.Point(283, 39)
		Me._Check36_1.Name = "_Check36_1"
		Me._Check36_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_1.Size = New System.Drawing.Size(53, 18)
		Me._Check36_1.TabIndex = 84
		Me._Check36_1.Text = "Авто"
		Me._Check36_1.UseVisualStyleBackColor = False
		Me._Combo1_2.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_2.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_2, CType(2, Short))
		Me._Combo1_2.Items.AddRange(New Object(){"Технониколь"})
		Me._Combo1_2.Location = New System.Drawing.Point(370, 57)
		Me._Combo1_2.Name = "_Combo1_2"
		Me._Combo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_2.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_2.TabIndex = 83
		Me._Command23_2.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_2, CType(2, Short))
		Me._Command23_2.Location = New System.Drawing.Point(490, 57)
		Me._Command23_2.Name = "_Command23_2"
		Me._Command23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_2.Size = New System.Drawing.Size(100, 22)
		Me._Command23_2.TabIndex = 82
		Me._Command23_2.Text = "В интернете"
		Me._Command23_2.UseVisualStyleBackColor = False
		Me._Text7_2.AcceptsReturn = True
		Me._Text7_2.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_2, CType(2, Short))
		Me._Text7_2.Location = New System.Drawing.Point(227, 56)
		Me._Text7_2.MaxLength = 0
		Me._Text7_2.Name = "_Text7_2"
		Me._Text7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_2.Size = New System.Drawing.Size(50, 20)
		Me._Text7_2.TabIndex = 81
		Me._Check36_2.AutoSize = True
		Me._Check36_2.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_2, CType(2, Short))
		Me._Check36_2.Location = New System.Drawing.Point(283, 60)
		Me._Check36_2.Name = "_Check36_2"
		Me._Check36_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_2.Size = New System.Drawing.Size(53, 18)
		Me._Check36_2.TabIndex = 80
		Me._Check36_2.Text = "Авто"
		Me._Check36_2.UseVisualStyleBackColor = False
		Me._Check36_3.AutoSize = True
		Me._Check36_3.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_3, CType(3, Short))
		Me._Check36_3.Location = New System.Drawing.Point(283, 81)
		Me._Check36_3.Name = "_Check36_3"
		Me._Check36_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_3.Size = New System.Drawing.Size(53, 18)
		Me._Check36_3.TabIndex = 79
		Me._Check36_3.Text = "Авто"
		Me._Check36_3.UseVisualStyleBackColor = False
		Me._Text7_3.AcceptsReturn = True
		Me._Text7_3.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Text7_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_3, CType(3, Short))
		Me._Text7_3.Location = New System.Drawing.Point(227, 77)
		Me._Text7_3.MaxLength = 0
		Me._Text7_3.Name = "_Text7_3"
		Me._Text7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_3.Size = New System.Drawing.Size(50, 20)
		Me._Text7_3.TabIndex = 78
		Me._Command23_3.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Command23_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_3, CType(3, Short))
		Me._Command23_3.Location = New System.Drawing.Point(490, 78)
		Me._Command23_3.Name = "_Command23_3"
		Me._Command23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_3.Size = New System.Drawing.Size(100, 22)
		Me._Command23_3.TabIndex = 77
		Me._Command23_3.Text = "В интернете"
		Me._Command23_3.UseVisualStyleBackColor = False
		Me._Combo1_3.BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(255, Byte)), (CType(255, Byte)))
		Me._Combo1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_3.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_3, CType(3, Short))
		Me._Combo1_3.Location = New System.Drawing.Point(370, 78)
		Me._Combo1_3.Name = "_Combo1_3"
		Me._Combo1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_3.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_3.TabIndex = 76
		Me._Check36_4.AutoSize = True
		Me._Check36_4.BackColor = System.Drawing.Color.FromArgb((CType(0, Byte)), (CType(192, Byte)), (CType(192, Byte)))
		Me._Check36_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_4, CType(4, Short))
		Me._Check36_4.Location = New System.Drawing.Point(283, 102)
		Me._Check36_4.Name = "_Check36_4"
		Me._Check36_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_4.Size = New System.Drawing.Size(53, 18)
		Me._Check36_4.TabIndex = 75
		Me._Check36_4.Text = "Авто"
	End Sub
#End Region 
End Class
