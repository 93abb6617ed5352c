Partial Class Form7
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Frame7.Controls.Add(_Check2_12)
		Frame7.Controls.Add(_Check2_11)
		Frame7.Controls.Add(_Check2_10)
		Frame7.Controls.Add(_Check2_9)
		Frame7.Controls.Add(_Check2_8)
		Frame7.Controls.Add(_Check2_7)
		Frame7.Controls.Add(_Text1_22)
		Frame7.Controls.Add(Command24)
		Frame7.Controls.Add(_Text1_21)
		Frame7.Controls.Add(Command23)
		Frame7.Controls.Add(_Text1_20)
		Frame7.Controls.Add(Command22)
		Frame7.Controls.Add(_Text1_19)
		Frame7.Controls.Add(Command21)
		Frame7.Controls.Add(_Text1_18)
		Frame7.Controls.Add(Command8)
		Frame7.Controls.Add(_Text1_7)
		Frame7.Controls.Add(Command7)
		Frame7.Controls.Add(_Text1_6)
		Frame7.Controls.Add(Label57)
		Frame7.Controls.Add(Label23)
		Frame7.Controls.Add(Label22)
		Frame7.Controls.Add(Label21)
		Frame7.Controls.Add(Label20)
		Frame7.Controls.Add(Label19)
		Frame7.Controls.Add(Label8)
		Frame7.Controls.Add(Label7)
		Frame7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame7.ForeColor = System.Drawing.Color.White
		Frame7.Location = New System.Drawing.Point(9, 339)
		Frame7.Name = "Frame7"
		Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame7.Size = New System.Drawing.Size(280, 172)
		Frame7.TabIndex = 63
		Frame7.TabStop = False
		Frame7.Text = "Материал внутренних стен"
		_Text1_54.AcceptsReturn = True
		_Text1_54.BackColor = System.Drawing.Color.Red
		_Text1_54.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_54.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_54, CType(54, Short))
		_Text1_54.Location = New System.Drawing.Point(204, 141)
		_Text1_54.MaxLength = 0
		_Text1_54.Name = "_Text1_54"
		_Text1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_54.Size = New System.Drawing.Size(40, 20)
		_Text1_54.TabIndex = 265
		_Text1_54.Visible = False
		Command74.BackColor = System.Drawing.Color.Red
		Command74.Cursor = System.Windows.Forms.Cursors.Default
		Command74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command74.ForeColor = System.Drawing.SystemColors.ControlText
		Command74.Location = New System.Drawing.Point(249, 141)
		Command74.Name = "Command74"
		Command74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command74.Size = New System.Drawing.Size(22, 19)
		Command74.TabIndex = 264
		Command74.Text = "?"
		Command74.UseVisualStyleBackColor = False
		Command74.Visible = False
		_Check2_45.BackColor = System.Drawing.Color.Red
		_Check2_45.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_45.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_45.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_45, CType(45, Short))
		_Check2_45.Location = New System.Drawing.Point(24, 144)
		_Check2_45.Name = "_Check2_45"
		_Check2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_45.Size = New System.Drawing.Size(130, 19)
		_Check2_45.TabIndex = 263
		_Check2_45.Text = "Резерв"
		_Check2_45.UseVisualStyleBackColor = False
		_Check2_45.Visible = False
		Command25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command25.Cursor = System.Windows.Forms.Cursors.Default
		Command25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command25.ForeColor = System.Drawing.SystemColors.ControlText
		Command25.Location = New System.Drawing.Point(249, 15)
		Command25.Name = "Command25"
		Command25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command25.Size = New System.Drawing.Size(22, 19)
		Command25.TabIndex = 84
		Command25.Text = "?"
		Command25.UseVisualStyleBackColor = False
		_Check2_13.AutoSize = True
		_Check2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_13.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_13, CType(13, Short))
		_Check2_13.Location = New System.Drawing.Point(69, 15)
		_Check2_13.Name = "_Check2_13"
		_Check2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_13.Size = New System.Drawing.Size(82, 18)
		_Check2_13.TabIndex = 83
		_Check2_13.Text = "Шлакоблок"
		_Check2_13.UseVisualStyleBackColor = False
		_Check2_12.AutoSize = True
		_Check2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_12.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_12, CType(12, Short))
		_Check2_12.Location = New System.Drawing.Point(24, 35)
		_Check2_12.Name = "_Check2_12"
		_Check2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_12.Size = New System.Drawing.Size(128, 18)
		_Check2_12.TabIndex = 82
		_Check2_12.Text = "Кирпич полнотелый"
		_Check2_12.UseVisualStyleBackColor = False
		_Check2_11.AutoSize = True
		_Check2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_11.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_11, CType(11, Short))
		_Check2_11.Location = New System.Drawing.Point(30, 87)
		_Check2_11.Name = "_Check2_11"
		_Check2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_11.Size = New System.Drawing.Size(124, 18)
		_Check2_11.TabIndex = 81
		_Check2_11.Text = "Блок газобетонный"
		_Check2_11.UseVisualStyleBackColor = False
		_Check2_10.AutoSize = True
		_Check2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_10.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_10, CType(10, Short))
		_Check2_10.Location = New System.Drawing.Point(46, 52)
		_Check2_10.Name = "_Check2_10"
		_Check2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_10.Size = New System.Drawing.Size(106, 18)
		_Check2_10.TabIndex = 80
		_Check2_10.Text = "Сендвичпанель"
		_Check2_10.UseVisualStyleBackColor = False
		_Check2_9.AutoSize = True
		_Check2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_9.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_9, CType(9, Short))
		_Check2_9.Location = New System.Drawing.Point(62, 70)
		_Check2_9.Name = "_Check2_9"
		_Check2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_9.Size = New System.Drawing.Size(90, 18)
		_Check2_9.TabIndex = 79
		_Check2_9.Text = "Утеплитель "
		_Check2_9.UseVisualStyleBackColor = False
		_Check2_9.Visible = False
		_Check2_8.AutoSize = True
		_Check2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_8.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_8, CType(8, Short))
		_Check2_8.Location = New System.Drawing.Point(26, 106)
		_Check2_8.Name = "_Check2_8"
		_Check2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_8.Size = New System.Drawing.Size(127, 18)
		_Check2_8.TabIndex = 78
		_Check2_8.Text = "Блок пенобетонный"
		_Check2_8.UseVisualStyleBackColor = False
		_Check2_7.AutoSize = True
		_Check2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_7.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_7, CType(7, Short))
		_Check2_7.Location = New System.Drawing.Point(14, 124)
		_Check2_7.Name = "_Check2_7"
		_Check2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_7.Size = New System.Drawing.Size(140, 18)
		_Check2_7.TabIndex = 77
		_Check2_7.Text = "Камень керамический"
		_Check2_7.UseVisualStyleBackColor = False
		_Text1_22.AcceptsReturn = True
		_Text1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_22.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_22.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_22, CType(22, Short))
		_Text1_22.Location = New System.Drawing.Point(204, 15)
		_Text1_22.MaxLength = 0
		_Text1_22.Name = "_Text1_22"
		_Text1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_22.Size = New System.Drawing.Size(40, 20)
		_Text1_22.TabIndex = 76
		Command24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command24.Cursor = System.Windows.Forms.Cursors.Default
		Command24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command24.ForeColor = System.Drawing.SystemColors.ControlText
		Command24.Location = New System.Drawing.Point(249, 33)
		Command24.Name = "Command24"
		Command24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command24.Size = New System.Drawing.Size(22, 19)
		Command24.TabIndex = 75
		Command24.Text = "?"
		Command24.UseVisualStyleBackColor = False
		_Text1_21.AcceptsReturn = True
		_Text1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_21.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_21.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_21, CType(21, Short))
		_Text1_21.Location = New System.Drawing.Point(204, 33)
		_Text1_21.MaxLength = 0
		_Text1_21.Name = "_Text1_21"
		_Text1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_21.Size = New System.Drawing.Size(40, 20)
		_Text1_21.TabIndex = 74
		Command23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command23.Cursor = System.Windows.Forms.Cursors.Default
		Command23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command23.ForeColor = System.Drawing.SystemColors.ControlText
		Command23.Location = New System.Drawing.Point(249, 105)
		Command23.Name = "Command23"
		Command23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command23.Size = New System.Drawing.Size(22, 19)
		Command23.TabIndex = 73
		Command23.Text = "?"
		Command23.UseVisualStyleBackColor = False
		_Text1_20.AcceptsReturn = True
		_Text1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_20.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_20.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_20, CType(20, Short))
		_Text1_20.Location = New System.Drawing.Point(204, 105)
		_Text1_20.MaxLength = 0
		_Text1_20.Name = "_Text1_20"
		_Text1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_20.Size = New System.Drawing.Size(40, 20)
		_Text1_20.TabIndex = 72
		Command22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command22.Cursor = System.Windows.Forms.Cursors.Default
		Command22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command22.ForeColor = System.Drawing.SystemColors.ControlText
		Command22.Location = New System.Drawing.Point(249, 51)
		Command22.Name = "Command22"
		Command22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command22.Size = New System.Drawing.Size(22, 19)
		Command22.TabIndex = 71
		Command22.Text = "?"
		Command22.UseVisualStyleBackColor = False
		_Text1_19.AcceptsReturn = True
		_Text1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_19.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_19.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_19, CType(19, Short))
		_Text1_19.Location = New System.Drawing.Point(204, 51)
		_Text1_19.MaxLength = 0
		_Text1_19.Name = "_Text1_19"
		_Text1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_19.Size = New System.Drawing.Size(40, 20)
		_Text1_19.TabIndex = 70
		Command21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command21.Cursor = System.Windows.Forms.Cursors.Default
		Command21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command21.ForeColor = System.Drawing.SystemColors.ControlText
		Command21.Location = New System.Drawing.Point(249, 69)
		Command21.Name = "Command21"
		Command21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command21.Size = New System.Drawing.Size(22, 19)
		Command21.TabIndex = 69
		Command21.Text = "?"
		Command21.UseVisualStyleBackColor = False
		Command21.Visible = False
		_Text1_18.AcceptsReturn = True
		_Text1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_18.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_18.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_18, CType(18, Short))
		_Text1_18.Location = New System.Drawing.Point(204, 69)
		_Text1_18.MaxLength = 0
		_Text1_18.Name = "_Text1_18"
		_Text1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_18.Size = New System.Drawing.Size(40, 20)
		_Text1_18.TabIndex = 68
		_Text1_18.Visible = False
		Command8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command8.Cursor = System.Windows.Forms.Cursors.Default
		Command8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command8.ForeColor = System.Drawing.SystemColors.ControlText
		Command8.Location = New System.Drawing.Point(249, 87)
		Command8.Name = "Command8"
		Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command8.Size = New System.Drawing.Size(22, 19)
		Command8.TabIndex = 67
		Command8.Text = "?"
		Command8.UseVisualStyleBackColor = False
		_Text1_7.AcceptsReturn = True
		_Text1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_7.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_7, CType(7, Short))
		_Text1_7.Location = New System.Drawing.Point(204, 87)
		_Text1_7.MaxLength = 0
		_Text1_7.Name = "_Text1_7"
		_Text1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_7.Size = New System.Drawing.Size(40, 20)
		_Text1_7.TabIndex = 66
		Command7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command7.Cursor = System.Windows.Forms.Cursors.Default
		Command7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command7.ForeColor = System.Drawing.SystemColors.ControlText
		Command7.Location = New System.Drawing.Point(249, 123)
		Command7.Name = "Command7"
		Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command7.Size = New System.Drawing.Size(22, 19)
		Command7.TabIndex = 65
		Command7.Text = "?"
		Command7.UseVisualStyleBackColor = False
		_Text1_6.AcceptsReturn = True
		_Text1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_6.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_6, CType(6, Short))
		_Text1_6.Location = New System.Drawing.Point(204, 123)
		_Text1_6.MaxLength = 0
		_Text1_6.Name = "_Text1_6"
		_Text1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_6.Size = New System.Drawing.Size(40, 20)
		_Text1_6.TabIndex = 64
		Label57.BackColor = System.Drawing.Color.Red
		Label57.Cursor = System.Windows.Forms.Cursors.Default
		Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label57.ForeColor = System.Drawing.Color.Black
		Label57.Location = New System.Drawing.Point(159, 144)
		Label57.Name = "Label57"
		Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label57.Size = New System.Drawing.Size(46, 16)
		Label57.TabIndex = 266
		Label57.Text = "б (мм)="
		Label57.Visible = False
		Label23.AutoSize = True
		Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label23.Cursor = System.Windows.Forms.Cursors.Default
		Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label23.ForeColor = System.Drawing.Color.Black
		Label23.Location = New System.Drawing.Point(159, 18)
		Label23.Name = "Label23"
		Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label23.Size = New System.Drawing.Size(46, 14)
		Label23.TabIndex = 91
		Label23.Text = "б (мм)="
		Label22.AutoSize = True
		Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label22.Cursor = System.Windows.Forms.Cursors.Default
		Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label22.ForeColor = System.Drawing.Color.Black
		Label22.Location = New System.Drawing.Point(159, 36)
		Label22.Name = "Label22"
		Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label22.Size = New System.Drawing.Size(46, 14)
		Label22.TabIndex = 90
		Label22.Text = "б (мм)="
		Label21.AutoSize = True
		Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label21.Cursor = System.Windows.Forms.Cursors.Default
		Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label21.ForeColor = System.Drawing.Color.Black
		Label21.Location = New System.Drawing.Point(159, 108)
		Label21.Name = "Label21"
		Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label21.Size = New System.Drawing.Size(46, 14)
		Label21.TabIndex = 89
		Label21.Text = "б (мм)="
		Label20.AutoSize = True
		Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label20.Cursor = System.Windows.Forms.Cursors.Default
		Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label20.ForeColor = System.Drawing.Color.Black
		Label20.Location = New System.Drawing.Point(159, 54)
		Label20.Name = "Label20"
		Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label20.Size = New System.Drawing.Size(46, 14)
		Label20.TabIndex = 88
		Label20.Text = "б (мм)="
		Label19.AutoSize = True
		Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label19.Cursor = System.Windows.Forms.Cursors.Default
		Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label19.ForeColor = System.Drawing.Color.Black
		Label19.Location = New System.Drawing.Point(159, 72)
		Label19.Name = "Label19"
		Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label19.Size = New System.Drawing.Size(46, 14)
		Label19.TabIndex = 87
		Label19.Text = "б (мм)="
		Label19.Visible = False
		Label8.AutoSize = True
		Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label8.Cursor = System.Windows.Forms.Cursors.Default
		Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label8.ForeColor = System.Drawing.Color.Black
		Label8.Location = New System.Drawing.Point(159, 90)
		Label8.Name = "Label8"
		Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label8.Size = New System.Drawing.Size(46, 14)
		Label8.TabIndex = 86
		Label8.Text = "б (мм)="
		Label7.AutoSize = True
		Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label7.Cursor = System.Windows.Forms.Cursors.Default
		Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label7.ForeColor = System.Drawing.Color.Black
		Label7.Location = New System.Drawing.Point(159, 126)
		Label7.Name = "Label7"
		Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label7.Size = New System.Drawing.Size(46, 14)
		Label7.TabIndex = 85
		Label7.Text = "б (мм)="
		Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame8.Controls.Add(_Check2_46)
		Frame8.Controls.Add(_Text1_53)
		Frame8.Controls.Add(Command73)
		Frame8.Controls.Add(_Check2_44)
		Frame8.Controls.Add(Command65)
		Frame8.Controls.Add(_Check2_41)
		Frame8.Controls.Add(_Check2_40)
		Frame8.Controls.Add(Command52)
		Frame8.Controls.Add(_Text1_42)
		Frame8.Controls.Add(_Text1_17)
		Frame8.Controls.Add(Command20)
		Frame8.Controls.Add(_Text1_16)
		Frame8.Controls.Add(Command19)
		Frame8.Controls.Add(_Text1_15)
		Frame8.Controls.Add(Command18)
		Frame8.Controls.Add(_Text1_14)
		Frame8.Controls.Add(Command13)
		Frame8.Controls.Add(_Text1_13)
		Frame8.Controls.Add(Command12)
		Frame8.Controls.Add(_Text1_12)
		Frame8.Controls.Add(Command11)
		Frame8.Controls.Add(_Text1_8)
		Frame8.Controls.Add(_Check2_6)
		Frame8.Controls.Add(_Check2_5)
		Frame8.Controls.Add(_Check2_4)
		Frame8.Controls.Add(_Check2_3)
		Frame8.Controls.Add(_Check2_2)
		Frame8.Controls.Add(_Check2_1)
		Frame8.Controls.Add(_Check2_0)
		Frame8.Controls.Add(Command14)
		Frame8.Controls.Add(Label56)
		Frame8.Controls.Add(Label43)
		Frame8.Controls.Add(Label18)
		Frame8.Controls.Add(Label17)
		Frame8.Controls.Add(Label16)
		Frame8.Controls.Add(Label15)
		Frame8.Controls.Add(Label14)
		Frame8.Controls.Add(Label13)
		Frame8.Controls.Add(Label9)
		Frame8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame8.ForeColor = System.Drawing.Color.White
		Frame8.Location = New System.Drawing.Point(9, 105)
		Frame8.Name = "Frame8"
		Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame8.Size = New System.Drawing.Size(280, 214)
		Frame8.TabIndex = 24
		Frame8.TabStop = False
		Frame8.Text = "Материал наружных стен"
		_Check2_46.AutoSize = True
		_Check2_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_46.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_46.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_46.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_46, CType(46, Short))
		_Check2_46.Location = New System.Drawing.Point(3, 183)
		_Check2_46.Name = "_Check2_46"
		_Check2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_46.Size = New System.Drawing.Size(117, 18)
		_Check2_46.TabIndex = 274
		_Check2_46.Text = "Покраска фасада "
		_Check2_46.UseVisualStyleBackColor = False
		_Text1_53.AcceptsReturn = True
		_Text1_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_53.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_53.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_53, CType(53, Short))
		_Text1_53.Location = New System.Drawing.Point(204, 162)
		_Text1_53.MaxLength = 0
		_Text1_53.Name = "_Text1_53"
		_Text1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_53.Size = New System.Drawing.Size(40, 20)
		_Text1_53.TabIndex = 261
		Command73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command73.Cursor = System.Windows.Forms.Cursors.Default
		Command73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command73.ForeColor = System.Drawing.SystemColors.ControlText
		Command73.Location = New System.Drawing.Point(249, 162)
		Command73.Name = "Command73"
		Command73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command73.Size = New System.Drawing.Size(22, 19)
		Command73.TabIndex = 260
		Command73.Text = "?"
		Command73.UseVisualStyleBackColor = False
		_Check2_44.AutoSize = True
		_Check2_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_44.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_44.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_44.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_44, CType(44, Short))
		_Check2_44.Location = New System.Drawing.Point(12, 161)
		_Check2_44.Name = "_Check2_44"
		_Check2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_44.Size = New System.Drawing.Size(140, 18)
		_Check2_44.TabIndex = 259
		_Check2_44.Text = "Камень керамический"
		_Check2_44.UseVisualStyleBackColor = False
		Command65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command65.Cursor = System.Windows.Forms.Cursors.Default
		Command65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command65.ForeColor = System.Drawing.SystemColors.ControlText
		Command65.Location = New System.Drawing.Point(249, 186)
		Command65.Name = "Command65"
		Command65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command65.Size = New System.Drawing.Size(22, 19)
		Command65.TabIndex = 236
		Command65.Text = "?"
		Command65.UseVisualStyleBackColor = False
		_Check2_41.AutoSize = True
		_Check2_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_41.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_41.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_41.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_41, CType(41, Short))
		_Check2_41.Location = New System.Drawing.Point(126, 183)
		_Check2_41.Name = "_Check2_41"
		_Check2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_41.Size = New System.Drawing.Size(114, 18)
		_Check2_41.TabIndex = 235
		_Check2_41.Text = "Навесной фасад "
		_Check2_41.UseVisualStyleBackColor = False
		_Check2_40.AutoSize = True
		_Check2_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_40.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_40.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_40.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_40, CType(40, Short))
		_Check2_40.Location = New System.Drawing.Point(64, 143)
		_Check2_40.Name = "_Check2_40"
		_Check2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_40.Size = New System.Drawing.Size(88, 18)
		_Check2_40.TabIndex = 204
		_Check2_40.Text = "Штукатурка"
		_Check2_40.UseVisualStyleBackColor = False
		Command52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command52.Cursor = System.Windows.Forms.Cursors.Default
		Command52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command52.ForeColor = System.Drawing.SystemColors.ControlText
		Command52.Location = New System.Drawing.Point(249, 144)
		Command52.Name = "Command52"
		Command52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command52.Size = New System.Drawing.Size(22, 19)
		Command52.TabIndex = 203
		Command52.Text = "?"
		Command52.UseVisualStyleBackColor = False
		_Text1_42.AcceptsReturn = True
		_Text1_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_42.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_42.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_42, CType(42, Short))
		_Text1_42.Location = New System.Drawing.Point(204, 144)
		_Text1_42.MaxLength = 0
		_Text1_42.Name = "_Text1_42"
		_Text1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_42.Size = New System.Drawing.Size(40, 20)
		_Text1_42.TabIndex = 202
		_Text1_17.AcceptsReturn = True
		_Text1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_17.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_17.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_17, CType(17, Short))
		_Text1_17.Location = New System.Drawing.Point(204, 126)
		_Text1_17.MaxLength = 0
		_Text1_17.Name = "_Text1_17"
		_Text1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_17.Size = New System.Drawing.Size(40, 20)
		_Text1_17.TabIndex = 61
		Command20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command20.Cursor = System.Windows.Forms.Cursors.Default
		Command20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command20.ForeColor = System.Drawing.SystemColors.ControlText
		Command20.Location = New System.Drawing.Point(249, 126)
		Command20.Name = "Command20"
		Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command20.Size = New System.Drawing.Size(22, 19)
		Command20.TabIndex = 60
		Command20.Text = "?"
		Command20.UseVisualStyleBackColor = False
		_Text1_16.AcceptsReturn = True
		_Text1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_16.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_16.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_16, CType(16, Short))
		_Text1_16.Location = New System.Drawing.Point(204, 108)
		_Text1_16.MaxLength = 0
		_Text1_16.Name = "_Text1_16"
		_Text1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_16.Size = New System.Drawing.Size(40, 20)
		_Text1_16.TabIndex = 58
		Command19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command19.Cursor = System.Windows.Forms.Cursors.Default
		Command19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command19.ForeColor = System.Drawing.SystemColors.ControlText
		Command19.Location = New System.Drawing.Point(249, 108)
		Command19.Name = "Command19"
		Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command19.Size = New System.Drawing.Size(22, 19)
		Command19.TabIndex = 57
		Command19.Text = "?"
		Command19.UseVisualStyleBackColor = False
		_Text1_15.AcceptsReturn = True
		_Text1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_15.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_15.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_15, CType(15, Short))
		_Text1_15.Location = New System.Drawing.Point(204, 90)
		_Text1_15.MaxLength = 0
		_Text1_15.Name = "_Text1_15"
		_Text1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_15.Size = New System.Drawing.Size(40, 20)
		_Text1_15.TabIndex = 55
		Command18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command18.Cursor = System.Windows.Forms.Cursors.Default
		Command18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command18.ForeColor = System.Drawing.SystemColors.ControlText
		Command18.Location = New System.Drawing.Point(249, 90)
		Command18.Name = "Command18"
		Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command18.Size = New System.Drawing.Size(22, 19)
		Command18.TabIndex = 54
		Command18.Text = "?"
		Command18.UseVisualStyleBackColor = False
		_Text1_14.AcceptsReturn = True
		_Text1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_14.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_14.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_14, CType(14, Short))
		_Text1_14.Location = New System.Drawing.Point(204, 72)
		_Text1_14.MaxLength = 0
		_Text1_14.Name = "_Text1_14"
		_Text1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_14.Size = New System.Drawing.Size(40, 20)
		_Text1_14.TabIndex = 52
		Command13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command13.Cursor = System.Windows.Forms.Cursors.Default
		Command13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command13.ForeColor = System.Drawing.SystemColors.ControlText
		Command13.Location = New System.Drawing.Point(249, 72)
		Command13.Name = "Command13"
		Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command13.Size = New System.Drawing.Size(22, 19)
		Command13.TabIndex = 51
		Command13.Text = "?"
		Command13.UseVisualStyleBackColor = False
		_Text1_13.AcceptsReturn = True
		_Text1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_13.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_13.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_13, CType(13, Short))
		_Text1_13.Location = New System.Drawing.Point(204, 54)
		_Text1_13.MaxLength = 0
		_Text1_13.Name = "_Text1_13"
		_Text1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_13.Size = New System.Drawing.Size(40, 20)
		_Text1_13.TabIndex = 49
		Command12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command12.Cursor = System.Windows.Forms.Cursors.Default
		Command12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command12.ForeColor = System.Drawing.SystemColors.ControlText
		Command12.Location = New System.Drawing.Point(249, 54)
		Command12.Name = "Command12"
		Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command12.Size = New System.Drawing.Size(22, 19)
		Command12.TabIndex = 48
		Command12.Text = "?"
		Command12.UseVisualStyleBackColor = False
		_Text1_12.AcceptsReturn = True
		_Text1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_12.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_12.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_12, CType(12, Short))
		_Text1_12.Location = New System.Drawing.Point(204, 36)
		_Text1_12.MaxLength = 0
		_Text1_12.Name = "_Text1_12"
		_Text1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_12.Size = New System.Drawing.Size(40, 20)
		_Text1_12.TabIndex = 46
		Command11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command11.Cursor = System.Windows.Forms.Cursors.Default
		Command11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command11.ForeColor = System.Drawing.SystemColors.ControlText
		Command11.Location = New System.Drawing.Point(249, 36)
		Command11.Name = "Command11"
		Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command11.Size = New System.Drawing.Size(22, 19)
		Command11.TabIndex = 45
		Command11.Text = "?"
		Command11.UseVisualStyleBackColor = False
		_Text1_8.AcceptsReturn = True
		_Text1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_8, CType(8, Short))
		_Text1_8.Location = New System.Drawing.Point(204, 18)
		_Text1_8.MaxLength = 0
		_Text1_8.Name = "_Text1_8"
		_Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_8.Size = New System.Drawing.Size(40, 20)
		_Text1_8.TabIndex = 43
		_Check2_6.AutoSize = True
		_Check2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_6.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_6, CType(6, Short))
		_Check2_6.Location = New System.Drawing.Point(24, 125)
		_Check2_6.Name = "_Check2_6"
		_Check2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_6.Size = New System.Drawing.Size(127, 18)
		_Check2_6.TabIndex = 42
		_Check2_6.Text = "Блок пенобетонный"
		_Check2_6.UseVisualStyleBackColor = False
		_Check2_5.AutoSize = True
		_Check2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_5.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_5, CType(5, Short))
		_Check2_5.Location = New System.Drawing.Point(27, 107)
		_Check2_5.Name = "_Check2_5"
		_Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_5.Size = New System.Drawing.Size(124, 18)
		_Check2_5.TabIndex = 41
		_Check2_5.Text = "Блок газобетонный"
		_Check2_5.UseVisualStyleBackColor = False
		_Check2_4.AutoSize = True
		_Check2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_4.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_4, CType(4, Short))
		_Check2_4.Location = New System.Drawing.Point(61, 89)
		_Check2_4.Name = "_Check2_4"
		_Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_4.Size = New System.Drawing.Size(90, 18)
		_Check2_4.TabIndex = 40
		_Check2_4.Text = "Утеплитель "
		_Check2_4.UseVisualStyleBackColor = False
		_Check2_3.AutoSize = True
		_Check2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_3.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_3, CType(3, Short))
		_Check2_3.Location = New System.Drawing.Point(45, 72)
		_Check2_3.Name = "_Check2_3"
		_Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_3.Size = New System.Drawing.Size(106, 18)
		_Check2_3.TabIndex = 39
		_Check2_3.Text = "Сендвичпанель"
		_Check2_3.UseVisualStyleBackColor = False
		_Check2_2.AutoSize = True
		_Check2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_2.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_2, CType(2, Short))
		_Check2_2.Location = New System.Drawing.Point(42, 55)
		_Check2_2.Name = "_Check2_2"
		_Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_2.Size = New System.Drawing.Size(109, 18)
		_Check2_2.TabIndex = 38
		_Check2_2.Text = "Кирпич лицевой"
		_Check2_2.UseVisualStyleBackColor = False
		_Check2_1.AutoSize = True
		_Check2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_1.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_1, CType(1, Short))
		_Check2_1.Location = New System.Drawing.Point(23, 37)
		_Check2_1.Name = "_Check2_1"
		_Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_1.Size = New System.Drawing.Size(128, 18)
		_Check2_1.TabIndex = 37
		_Check2_1.Text = "Кирпич полнотелый"
		_Check2_1.UseVisualStyleBackColor = False
		_Check2_0.AutoSize = True
		_Check2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_0.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_0, CType(0, Short))
		_Check2_0.Location = New System.Drawing.Point(69, 18)
		_Check2_0.Name = "_Check2_0"
		_Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_0.Size = New System.Drawing.Size(82, 18)
		_Check2_0.TabIndex = 36
		_Check2_0.Text = "Шлакоблок"
		_Check2_0.UseVisualStyleBackColor = False
		Command14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command14.Cursor = System.Windows.Forms.Cursors.Default
		Command14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
	End Sub
#End Region 
End Class
