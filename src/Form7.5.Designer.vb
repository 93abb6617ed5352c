Partial Class Form7
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Command28.Size = New System.Drawing.Size(22, 19)
		Command28.TabIndex = 137
		Command28.Text = "?"
		Command28.UseVisualStyleBackColor = False
		_Check2_22.AutoSize = True
		_Check2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_22.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_22.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_22.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_22, CType(22, Short))
		_Check2_22.Location = New System.Drawing.Point(9, 51)
		_Check2_22.Name = "_Check2_22"
		_Check2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_22.Size = New System.Drawing.Size(89, 18)
		_Check2_22.TabIndex = 136
		_Check2_22.Text = "Прогоны ж/б"
		_Check2_22.UseVisualStyleBackColor = False
		_Text1_31.AcceptsReturn = True
		_Text1_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_31.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_31.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_31, CType(31, Short))
		_Text1_31.Location = New System.Drawing.Point(192, 51)
		_Text1_31.MaxLength = 0
		_Text1_31.Name = "_Text1_31"
		_Text1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_31.Size = New System.Drawing.Size(40, 20)
		_Text1_31.TabIndex = 135
		Command10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command10.Cursor = System.Windows.Forms.Cursors.Default
		Command10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command10.ForeColor = System.Drawing.SystemColors.ControlText
		Command10.Location = New System.Drawing.Point(243, 33)
		Command10.Name = "Command10"
		Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command10.Size = New System.Drawing.Size(22, 19)
		Command10.TabIndex = 133
		Command10.Text = "?"
		Command10.UseVisualStyleBackColor = False
		_Check2_17.AutoSize = True
		_Check2_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_17.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_17.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_17.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_17, CType(17, Short))
		_Check2_17.Location = New System.Drawing.Point(3, 33)
		_Check2_17.Name = "_Check2_17"
		_Check2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_17.Size = New System.Drawing.Size(88, 18)
		_Check2_17.TabIndex = 132
		_Check2_17.Text = "Монолитное"
		_Check2_17.UseVisualStyleBackColor = False
		_Text1_5.AcceptsReturn = True
		_Text1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_5, CType(5, Short))
		_Text1_5.Location = New System.Drawing.Point(132, 33)
		_Text1_5.MaxLength = 0
		_Text1_5.Name = "_Text1_5"
		_Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_5.Size = New System.Drawing.Size(31, 20)
		_Text1_5.TabIndex = 131
		_Text1_4.AcceptsReturn = True
		_Text1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_4, CType(4, Short))
		_Text1_4.Location = New System.Drawing.Point(192, 15)
		_Text1_4.MaxLength = 0
		_Text1_4.Name = "_Text1_4"
		_Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_4.Size = New System.Drawing.Size(40, 20)
		_Text1_4.TabIndex = 129
		_Check2_16.AutoSize = True
		_Check2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_16.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_16.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_16, CType(16, Short))
		_Check2_16.Location = New System.Drawing.Point(12, 15)
		_Check2_16.Name = "_Check2_16"
		_Check2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_16.Size = New System.Drawing.Size(69, 18)
		_Check2_16.TabIndex = 128
		_Check2_16.Text = "Сборное"
		_Check2_16.UseVisualStyleBackColor = False
		Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command9.Cursor = System.Windows.Forms.Cursors.Default
		Command9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command9.ForeColor = System.Drawing.SystemColors.ControlText
		Command9.Location = New System.Drawing.Point(243, 15)
		Command9.Name = "Command9"
		Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command9.Size = New System.Drawing.Size(22, 19)
		Command9.TabIndex = 127
		Command9.Text = "?"
		Command9.UseVisualStyleBackColor = False
		Label51.AutoSize = True
		Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label51.Cursor = System.Windows.Forms.Cursors.Default
		Label51.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label51.ForeColor = System.Drawing.Color.Black
		Label51.Location = New System.Drawing.Point(162, 37)
		Label51.Name = "Label51"
		Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label51.Size = New System.Drawing.Size(33, 13)
		Label51.TabIndex = 256
		Label51.Text = "h(мм)"
		Label53.AutoSize = True
		Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label53.Cursor = System.Windows.Forms.Cursors.Default
		Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label53.ForeColor = System.Drawing.Color.Black
		Label53.Location = New System.Drawing.Point(6, 129)
		Label53.Name = "Label53"
		Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label53.Size = New System.Drawing.Size(151, 14)
		Label53.TabIndex = 243
		Label53.Text = "Расход арматуры на 1м2, кг"
		Label33.AutoSize = True
		Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label33.Cursor = System.Windows.Forms.Cursors.Default
		Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label33.ForeColor = System.Drawing.Color.Black
		Label33.Location = New System.Drawing.Point(129, 72)
		Label33.Name = "Label33"
		Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label33.Size = New System.Drawing.Size(52, 14)
		Label33.TabIndex = 141
		Label33.Text = "Вес (кг)="
		Label32.AutoSize = True
		Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label32.Cursor = System.Windows.Forms.Cursors.Default
		Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label32.ForeColor = System.Drawing.Color.Black
		Label32.Location = New System.Drawing.Point(120, 54)
		Label32.Name = "Label32"
		Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label32.Size = New System.Drawing.Size(73, 14)
		Label32.TabIndex = 138
		Label32.Text = "Объем (м3)="
		Label6.AutoSize = True
		Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label6.Cursor = System.Windows.Forms.Cursors.Default
		Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label6.ForeColor = System.Drawing.Color.Black
		Label6.Location = New System.Drawing.Point(92, 36)
		Label6.Name = "Label6"
		Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label6.Size = New System.Drawing.Size(39, 14)
		Label6.TabIndex = 134
		Label6.Text = "S (м2)"
		Label5.AutoSize = True
		Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label5.Cursor = System.Windows.Forms.Cursors.Default
		Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label5.ForeColor = System.Drawing.Color.Black
		Label5.Location = New System.Drawing.Point(111, 18)
		Label5.Name = "Label5"
		Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5.Size = New System.Drawing.Size(83, 14)
		Label5.TabIndex = 130
		Label5.Text = "Площадь (м2)="
		Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame5.Controls.Add(Frame12)
		Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Frame5.Location = New System.Drawing.Point(9, 249)
		Frame5.Name = "Frame5"
		Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5.Size = New System.Drawing.Size(298, 103)
		Frame5.TabIndex = 117
		Frame5.TabStop = False
		Frame5.Text = "Окна и двери"
		Frame12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame12.Controls.Add(_Text1_26)
		Frame12.Controls.Add(_Text1_25)
		Frame12.Controls.Add(Command36)
		Frame12.Controls.Add(Command35)
		Frame12.Controls.Add(Label27)
		Frame12.Controls.Add(Label26)
		Frame12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame12.ForeColor = System.Drawing.Color.White
		Frame12.Location = New System.Drawing.Point(9, 18)
		Frame12.Name = "Frame12"
		Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame12.Size = New System.Drawing.Size(280, 73)
		Frame12.TabIndex = 118
		Frame12.TabStop = False
		Frame12.Text = "Геометрия"
		_Text1_26.AcceptsReturn = True
		_Text1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_26.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_26.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_26, CType(26, Short))
		_Text1_26.Location = New System.Drawing.Point(162, 18)
		_Text1_26.MaxLength = 0
		_Text1_26.Name = "_Text1_26"
		_Text1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_26.Size = New System.Drawing.Size(73, 20)
		_Text1_26.TabIndex = 122
		_Text1_25.AcceptsReturn = True
		_Text1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_25.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_25.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_25, CType(25, Short))
		_Text1_25.Location = New System.Drawing.Point(162, 39)
		_Text1_25.MaxLength = 0
		_Text1_25.Name = "_Text1_25"
		_Text1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_25.Size = New System.Drawing.Size(73, 20)
		_Text1_25.TabIndex = 121
		Command36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command36.Cursor = System.Windows.Forms.Cursors.Default
		Command36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command36.ForeColor = System.Drawing.SystemColors.ControlText
		Command36.Location = New System.Drawing.Point(243, 18)
		Command36.Name = "Command36"
		Command36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command36.Size = New System.Drawing.Size(22, 22)
		Command36.TabIndex = 120
		Command36.Text = "?"
		Command36.UseVisualStyleBackColor = False
		Command35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command35.Cursor = System.Windows.Forms.Cursors.Default
		Command35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command35.ForeColor = System.Drawing.SystemColors.ControlText
		Command35.Location = New System.Drawing.Point(243, 39)
		Command35.Name = "Command35"
		Command35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command35.Size = New System.Drawing.Size(22, 22)
		Command35.TabIndex = 119
		Command35.Text = "?"
		Command35.UseVisualStyleBackColor = False
		Label27.AutoSize = True
		Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label27.Cursor = System.Windows.Forms.Cursors.Default
		Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label27.ForeColor = System.Drawing.Color.Black
		Label27.Location = New System.Drawing.Point(24, 21)
		Label27.Name = "Label27"
		Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label27.Size = New System.Drawing.Size(134, 14)
		Label27.TabIndex = 124
		Label27.Text = "Общая площадь окон, м2"
		Label26.AutoSize = True
		Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label26.Cursor = System.Windows.Forms.Cursors.Default
		Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label26.ForeColor = System.Drawing.Color.Black
		Label26.Location = New System.Drawing.Point(12, 42)
		Label26.Name = "Label26"
		Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label26.Size = New System.Drawing.Size(148, 14)
		Label26.TabIndex = 123
		Label26.Text = "Общая площадь дверей, м2"
		Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame6.Controls.Add(Command69)
		Frame6.Controls.Add(Frame9)
		Frame6.Controls.Add(Command66)
		Frame6.Controls.Add(_Check2_42)
		Frame6.Controls.Add(Frame10)
		Frame6.Controls.Add(Frame7)
		Frame6.Controls.Add(Frame8)
		Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Frame6.Location = New System.Drawing.Point(312, 9)
		Frame6.Name = "Frame6"
		Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame6.Size = New System.Drawing.Size(298, 679)
		Frame6.TabIndex = 23
		Frame6.TabStop = False
		Frame6.Text = "Стены и перегородки"
		Command69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Command69.Cursor = System.Windows.Forms.Cursors.Default
		Command69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command69.ForeColor = System.Drawing.SystemColors.ControlText
		Command69.Location = New System.Drawing.Point(162, 3)
		Command69.Name = "Command69"
		Command69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command69.Size = New System.Drawing.Size(127, 27)
		Command69.TabIndex = 244
		Command69.Text = "Деревянные дома"
		Command69.UseVisualStyleBackColor = False
		Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame9.Controls.Add(Command67)
		Frame9.Controls.Add(_Text1_11)
		Frame9.Controls.Add(_Text1_10)
		Frame9.Controls.Add(Command17)
		Frame9.Controls.Add(Command16)
		Frame9.Controls.Add(Command15)
		Frame9.Controls.Add(_Text1_9)
		Frame9.Controls.Add(Label12)
		Frame9.Controls.Add(Label11)
		Frame9.Controls.Add(Label10)
		Frame9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame9.ForeColor = System.Drawing.Color.White
		Frame9.Location = New System.Drawing.Point(9, 18)
		Frame9.Name = "Frame9"
		Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame9.Size = New System.Drawing.Size(280, 85)
		Frame9.TabIndex = 26
		Frame9.TabStop = False
		Frame9.Text = "Геометрия"
		Command67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command67.Cursor = System.Windows.Forms.Cursors.Default
		Command67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command67.ForeColor = System.Drawing.SystemColors.ControlText
		Command67.Location = New System.Drawing.Point(17, 64)
		Command67.Name = "Command67"
		Command67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command67.Size = New System.Drawing.Size(136, 21)
		Command67.TabIndex = 277
		Command67.Text = "Внутренняя отделка"
		Command67.UseVisualStyleBackColor = False
		_Text1_11.AcceptsReturn = True
		_Text1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_11.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_11.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_11, CType(11, Short))
		_Text1_11.Location = New System.Drawing.Point(202, 12)
		_Text1_11.MaxLength = 0
		_Text1_11.Name = "_Text1_11"
		_Text1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_11.Size = New System.Drawing.Size(39, 20)
		_Text1_11.TabIndex = 32
		_Text1_10.AcceptsReturn = True
		_Text1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_10.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_10.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_10, CType(10, Short))
		_Text1_10.Location = New System.Drawing.Point(202, 30)
		_Text1_10.MaxLength = 0
		_Text1_10.Name = "_Text1_10"
		_Text1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_10.Size = New System.Drawing.Size(39, 20)
		_Text1_10.TabIndex = 31
		Command17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command17.Cursor = System.Windows.Forms.Cursors.Default
		Command17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command17.ForeColor = System.Drawing.SystemColors.ControlText
		Command17.Location = New System.Drawing.Point(246, 12)
		Command17.Name = "Command17"
		Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command17.Size = New System.Drawing.Size(22, 19)
		Command17.TabIndex = 30
		Command17.Text = "?"
		Command17.UseVisualStyleBackColor = False
		Command16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command16.Cursor = System.Windows.Forms.Cursors.Default
		Command16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command16.ForeColor = System.Drawing.SystemColors.ControlText
		Command16.Location = New System.Drawing.Point(246, 30)
		Command16.Name = "Command16"
		Command16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command16.Size = New System.Drawing.Size(22, 19)
		Command16.TabIndex = 29
		Command16.Text = "?"
		Command16.UseVisualStyleBackColor = False
		Command15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command15.Cursor = System.Windows.Forms.Cursors.Default
		Command15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command15.ForeColor = System.Drawing.SystemColors.ControlText
		Command15.Location = New System.Drawing.Point(246, 48)
		Command15.Name = "Command15"
		Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command15.Size = New System.Drawing.Size(22, 19)
		Command15.TabIndex = 28
		Command15.Text = "?"
		Command15.UseVisualStyleBackColor = False
		_Text1_9.AcceptsReturn = True
		_Text1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_9.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_9, CType(9, Short))
		_Text1_9.Location = New System.Drawing.Point(202, 48)
		_Text1_9.MaxLength = 0
		_Text1_9.Name = "_Text1_9"
		_Text1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_9.Size = New System.Drawing.Size(39, 20)
		_Text1_9.TabIndex = 27
		Label12.AutoSize = True
		Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label12.Cursor = System.Windows.Forms.Cursors.Default
		Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label12.ForeColor = System.Drawing.Color.Black
		Label12.Location = New System.Drawing.Point(6, 15)
		Label12.Name = "Label12"
		Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label12.Size = New System.Drawing.Size(190, 14)
		Label12.TabIndex = 35
		Label12.Text = "Общая площадь наружных стен, м2"
		Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label11.AutoSize = True
		Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label11.Cursor = System.Windows.Forms.Cursors.Default
		Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label11.ForeColor = System.Drawing.Color.Black
		Label11.Location = New System.Drawing.Point(6, 33)
		Label11.Name = "Label11"
		Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label11.Size = New System.Drawing.Size(196, 14)
		Label11.TabIndex = 34
		Label11.Text = "Общая площадь внутренних стен,м2"
		Label10.AutoSize = True
		Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label10.Cursor = System.Windows.Forms.Cursors.Default
		Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label10.ForeColor = System.Drawing.Color.Black
		Label10.Location = New System.Drawing.Point(21, 51)
		Label10.Name = "Label10"
		Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label10.Size = New System.Drawing.Size(174, 14)
		Label10.TabIndex = 33
		Label10.Text = "Общая площадь перегородок, м2"
		Command66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command66.Cursor = System.Windows.Forms.Cursors.Default
		Command66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command66.ForeColor = System.Drawing.SystemColors.ControlText
		Command66.Location = New System.Drawing.Point(58, 319)
		Command66.Name = "Command66"
		Command66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command66.Size = New System.Drawing.Size(103, 21)
		Command66.TabIndex = 238
		Command66.Text = "Геометрия пояса"
		Command66.UseVisualStyleBackColor = False
		_Check2_42.AutoSize = True
		_Check2_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_42.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_42.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_42.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_42, CType(42, Short))
		_Check2_42.Location = New System.Drawing.Point(165, 324)
		_Check2_42.Name = "_Check2_42"
		_Check2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_42.Size = New System.Drawing.Size(117, 18)
		_Check2_42.TabIndex = 237
		_Check2_42.Text = "Монолитный пояс"
		_Check2_42.UseVisualStyleBackColor = False
		Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame10.Controls.Add(_Check2_43)
		Frame10.Controls.Add(Command70)
		Frame10.Controls.Add(_Text1_50)
		Frame10.Controls.Add(_Text1_30)
		Frame10.Controls.Add(Command33)
		Frame10.Controls.Add(_Check2_21)
		Frame10.Controls.Add(_Text1_29)
		Frame10.Controls.Add(Command32)
		Frame10.Controls.Add(_Text1_28)
		Frame10.Controls.Add(Command31)
		Frame10.Controls.Add(_Text1_27)
		Frame10.Controls.Add(Command30)
		Frame10.Controls.Add(_Text1_24)
		Frame10.Controls.Add(Command27)
		Frame10.Controls.Add(_Text1_23)
		Frame10.Controls.Add(_Check2_20)
		Frame10.Controls.Add(_Check2_19)
		Frame10.Controls.Add(_Check2_18)
		Frame10.Controls.Add(_Check2_15)
		Frame10.Controls.Add(_Check2_14)
		Frame10.Controls.Add(Command26)
		Frame10.Controls.Add(Label54)
		Frame10.Controls.Add(Label31)
		Frame10.Controls.Add(Label30)
		Frame10.Controls.Add(Label29)
		Frame10.Controls.Add(Label28)
		Frame10.Controls.Add(Label25)
		Frame10.Controls.Add(Label24)
		Frame10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame10.ForeColor = System.Drawing.Color.White
		Frame10.Location = New System.Drawing.Point(9, 513)
		Frame10.Name = "Frame10"
		Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame10.Size = New System.Drawing.Size(280, 160)
		Frame10.TabIndex = 92
		Frame10.TabStop = False
		Frame10.Text = "Материал перегородок"
		_Check2_43.BackColor = System.Drawing.Color.Red
		_Check2_43.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_43.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_43.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_43, CType(43, Short))
		_Check2_43.Location = New System.Drawing.Point(81, 138)
		_Check2_43.Name = "_Check2_43"
		_Check2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_43.Size = New System.Drawing.Size(73, 19)
		_Check2_43.TabIndex = 247
		_Check2_43.Text = "Резерв"
		_Check2_43.UseVisualStyleBackColor = False
		_Check2_43.Visible = False
		Command70.BackColor = System.Drawing.Color.Red
		Command70.Cursor = System.Windows.Forms.Cursors.Default
		Command70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command70.ForeColor = System.Drawing.SystemColors.ControlText
		Command70.Location = New System.Drawing.Point(249, 138)
		Command70.Name = "Command70"
		Command70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command70.Size = New System.Drawing.Size(22, 19)
		Command70.TabIndex = 246
		Command70.Text = "?"
		Command70.UseVisualStyleBackColor = False
		Command70.Visible = False
		_Text1_50.AcceptsReturn = True
		_Text1_50.BackColor = System.Drawing.Color.Red
		_Text1_50.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_50.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_50, CType(50, Short))
		_Text1_50.Location = New System.Drawing.Point(204, 138)
		_Text1_50.MaxLength = 0
		_Text1_50.Name = "_Text1_50"
		_Text1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_50.Size = New System.Drawing.Size(40, 20)
		_Text1_50.TabIndex = 245
		_Text1_50.Visible = False
		_Text1_30.AcceptsReturn = True
		_Text1_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_30.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_30.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_30, CType(30, Short))
		_Text1_30.Location = New System.Drawing.Point(204, 117)
		_Text1_30.MaxLength = 0
		_Text1_30.Name = "_Text1_30"
		_Text1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_30.Size = New System.Drawing.Size(40, 20)
		_Text1_30.TabIndex = 115
		_Text1_30.Visible = False
		Command33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command33.Cursor = System.Windows.Forms.Cursors.Default
		Command33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command33.ForeColor = System.Drawing.SystemColors.ControlText
		Command33.Location = New System.Drawing.Point(249, 117)
		Command33.Name = "Command33"
		Command33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command33.Size = New System.Drawing.Size(22, 19)
		Command33.TabIndex = 114
		Command33.Text = "?"
		Command33.UseVisualStyleBackColor = False
		_Check2_21.AutoSize = True
		_Check2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_21.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_21.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_21.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_21, CType(21, Short))
		_Check2_21.Location = New System.Drawing.Point(57, 118)
		_Check2_21.Name = "_Check2_21"
		_Check2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_21.Size = New System.Drawing.Size(90, 18)
		_Check2_21.TabIndex = 113
		_Check2_21.Text = "Гипсокартон"
		_Check2_21.UseVisualStyleBackColor = False
		_Text1_29.AcceptsReturn = True
		_Text1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_29.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_29.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_29, CType(29, Short))
		_Text1_29.Location = New System.Drawing.Point(204, 96)
		_Text1_29.MaxLength = 0
		_Text1_29.Name = "_Text1_29"
		_Text1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_29.Size = New System.Drawing.Size(40, 20)
		_Text1_29.TabIndex = 107
		Command32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command32.Cursor = System.Windows.Forms.Cursors.Default
		Command32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command32.ForeColor = System.Drawing.SystemColors.ControlText
		Command32.Location = New System.Drawing.Point(249, 96)
		Command32.Name = "Command32"
		Command32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command32.Size = New System.Drawing.Size(22, 19)
		Command32.TabIndex = 106
		Command32.Text = "?"
		Command32.UseVisualStyleBackColor = False
		_Text1_28.AcceptsReturn = True
		_Text1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_28.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_28.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_28, CType(28, Short))
		_Text1_28.Location = New System.Drawing.Point(204, 75)
		_Text1_28.MaxLength = 0
		_Text1_28.Name = "_Text1_28"
		_Text1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_28.Size = New System.Drawing.Size(40, 20)
		_Text1_28.TabIndex = 105
		Command31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command31.Cursor = System.Windows.Forms.Cursors.Default
		Command31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command31.ForeColor = System.Drawing.SystemColors.ControlText
		Command31.Location = New System.Drawing.Point(249, 75)
		Command31.Name = "Command31"
		Command31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command31.Size = New System.Drawing.Size(22, 19)
		Command31.TabIndex = 104
		Command31.Text = "?"
		Command31.UseVisualStyleBackColor = False
		_Text1_27.AcceptsReturn = True
		_Text1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_27.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_27.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_27, CType(27, Short))
		_Text1_27.Location = New System.Drawing.Point(204, 54)
		_Text1_27.MaxLength = 0
		_Text1_27.Name = "_Text1_27"
		_Text1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_27.Size = New System.Drawing.Size(40, 20)
		_Text1_27.TabIndex = 103
		Command30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command30.Cursor = System.Windows.Forms.Cursors.Default
		Command30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command30.ForeColor = System.Drawing.SystemColors.ControlText
		Command30.Location = New System.Drawing.Point(249, 54)
		Command30.Name = "Command30"
		Command30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command30.Size = New System.Drawing.Size(22, 19)
		Command30.TabIndex = 102
		Command30.Text = "?"
		Command30.UseVisualStyleBackColor = False
		_Text1_24.AcceptsReturn = True
		_Text1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_24.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_24.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_24, CType(24, Short))
		_Text1_24.Location = New System.Drawing.Point(204, 33)
		_Text1_24.MaxLength = 0
		_Text1_24.Name = "_Text1_24"
		_Text1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_24.Size = New System.Drawing.Size(40, 20)
		_Text1_24.TabIndex = 101
		Command27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command27.Cursor = System.Windows.Forms.Cursors.Default
		Command27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command27.ForeColor = System.Drawing.SystemColors.ControlText
		Command27.Location = New System.Drawing.Point(249, 33)
		Command27.Name = "Command27"
		Command27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command27.Size = New System.Drawing.Size(22, 19)
		Command27.TabIndex = 100
		Command27.Text = "?"
		Command27.UseVisualStyleBackColor = False
		_Text1_23.AcceptsReturn = True
		_Text1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_23.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_23.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_23, CType(23, Short))
		_Text1_23.Location = New System.Drawing.Point(204, 12)
		_Text1_23.MaxLength = 0
		_Text1_23.Name = "_Text1_23"
		_Text1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_23.Size = New System.Drawing.Size(40, 20)
		_Text1_23.TabIndex = 99
		_Check2_20.AutoSize = True
		_Check2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_20.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_20.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_20.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_20, CType(20, Short))
		_Check2_20.Location = New System.Drawing.Point(20, 97)
		_Check2_20.Name = "_Check2_20"
		_Check2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_20.Size = New System.Drawing.Size(127, 18)
		_Check2_20.TabIndex = 98
		_Check2_20.Text = "Блок пенобетонный"
		_Check2_20.UseVisualStyleBackColor = False
		_Check2_19.AutoSize = True
		_Check2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_19.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_19.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_19.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_19, CType(19, Short))
		_Check2_19.Location = New System.Drawing.Point(24, 76)
		_Check2_19.Name = "_Check2_19"
		_Check2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_19.Size = New System.Drawing.Size(124, 18)
		_Check2_19.TabIndex = 97
		_Check2_19.Text = "Блок газобетонный"
		_Check2_19.UseVisualStyleBackColor = False
		_Check2_18.AutoSize = True
		_Check2_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_18.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_18.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_18.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_18, CType(18, Short))
		_Check2_18.Location = New System.Drawing.Point(58, 56)
		_Check2_18.Name = "_Check2_18"
		_Check2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_18.Size = New System.Drawing.Size(90, 18)
		_Check2_18.TabIndex = 96
		_Check2_18.Text = "Утеплитель "
		_Check2_18.UseVisualStyleBackColor = False
		_Check2_15.AutoSize = True
		_Check2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_15.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_15, CType(15, Short))
		_Check2_15.Location = New System.Drawing.Point(19, 35)
		_Check2_15.Name = "_Check2_15"
		_Check2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_15.Size = New System.Drawing.Size(128, 18)
		_Check2_15.TabIndex = 95
		_Check2_15.Text = "Кирпич полнотелый"
		_Check2_15.UseVisualStyleBackColor = False
		_Check2_14.AutoSize = True
		_Check2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Check2_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		_Check2_14.Cursor = System.Windows.Forms.Cursors.Default
		_Check2_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Check2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Check2.SetIndex(_Check2_14, CType(14, Short))
		_Check2_14.Location = New System.Drawing.Point(66, 17)
		_Check2_14.Name = "_Check2_14"
		_Check2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check2_14.Size = New System.Drawing.Size(82, 18)
		_Check2_14.TabIndex = 94
		_Check2_14.Text = "Шлакоблок"
		_Check2_14.UseVisualStyleBackColor = False
		Command26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Command26.Cursor = System.Windows.Forms.Cursors.Default
		Command26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Command26.ForeColor = System.Drawing.SystemColors.ControlText
		Command26.Location = New System.Drawing.Point(249, 12)
		Command26.Name = "Command26"
		Command26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command26.Size = New System.Drawing.Size(22, 19)
		Command26.TabIndex = 93
		Command26.Text = "?"
		Command26.UseVisualStyleBackColor = False
		Label54.BackColor = System.Drawing.Color.Red
		Label54.Cursor = System.Windows.Forms.Cursors.Default
		Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label54.ForeColor = System.Drawing.Color.Black
		Label54.Location = New System.Drawing.Point(159, 141)
		Label54.Name = "Label54"
		Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label54.Size = New System.Drawing.Size(46, 16)
		Label54.TabIndex = 248
		Label54.Text = "б (мм)="
		Label54.Visible = False
		Label31.AutoSize = True
		Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label31.Cursor = System.Windows.Forms.Cursors.Default
		Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label31.ForeColor = System.Drawing.Color.Black
		Label31.Location = New System.Drawing.Point(159, 120)
		Label31.Name = "Label31"
		Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label31.Size = New System.Drawing.Size(46, 14)
		Label31.TabIndex = 116
		Label31.Text = "б (мм)="
		Label31.Visible = False
		Label30.AutoSize = True
		Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label30.Cursor = System.Windows.Forms.Cursors.Default
		Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label30.ForeColor = System.Drawing.Color.Black
		Label30.Location = New System.Drawing.Point(159, 99)
		Label30.Name = "Label30"
		Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label30.Size = New System.Drawing.Size(46, 14)
		Label30.TabIndex = 112
		Label30.Text = "б (мм)="
		Label29.AutoSize = True
		Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label29.Cursor = System.Windows.Forms.Cursors.Default
		Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label29.ForeColor = System.Drawing.Color.Black
		Label29.Location = New System.Drawing.Point(159, 78)
		Label29.Name = "Label29"
		Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label29.Size = New System.Drawing.Size(46, 14)
		Label29.TabIndex = 111
		Label29.Text = "б (мм)="
		Label28.AutoSize = True
		Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label28.Cursor = System.Windows.Forms.Cursors.Default
		Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label28.ForeColor = System.Drawing.Color.Black
		Label28.Location = New System.Drawing.Point(159, 57)
		Label28.Name = "Label28"
		Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label28.Size = New System.Drawing.Size(46, 14)
		Label28.TabIndex = 110
		Label28.Text = "б (мм)="
		Label25.AutoSize = True
		Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label25.Cursor = System.Windows.Forms.Cursors.Default
		Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label25.ForeColor = System.Drawing.Color.Black
		Label25.Location = New System.Drawing.Point(159, 36)
		Label25.Name = "Label25"
		Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label25.Size = New System.Drawing.Size(46, 14)
		Label25.TabIndex = 109
		Label25.Text = "б (мм)="
		Label24.AutoSize = True
		Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label24.Cursor = System.Windows.Forms.Cursors.Default
		Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label24.ForeColor = System.Drawing.Color.Black
		Label24.Location = New System.Drawing.Point(159, 15)
		Label24.Name = "Label24"
		Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label24.Size = New System.Drawing.Size(46, 14)
		Label24.TabIndex = 108
		Label24.Text = "б (мм)="
		Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame7.Controls.Add(_Text1_54)
		Frame7.Controls.Add(Command74)
		Frame7.Controls.Add(_Check2_45)
		Frame7.Controls.Add(Command25)
		Frame7.Controls.Add(_Check2_13)
	End Sub
#End Region 
End Class
