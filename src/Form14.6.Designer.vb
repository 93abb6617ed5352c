Partial Class Form14
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._Check36_4.UseVisualStyleBackColor = False
		Me._Text7_4.AcceptsReturn = True
		Me._Text7_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_4, CType(4, Short))
		Me._Text7_4.Location = New System.Drawing.Point(227, 98)
		Me._Text7_4.MaxLength = 0
		Me._Text7_4.Name = "_Text7_4"
		Me._Text7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_4.Size = New System.Drawing.Size(50, 20)
		Me._Text7_4.TabIndex = 74
		Me._Command23_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_4, CType(4, Short))
		Me._Command23_4.Location = New System.Drawing.Point(490, 99)
		Me._Command23_4.Name = "_Command23_4"
		Me._Command23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_4.Size = New System.Drawing.Size(100, 22)
		Me._Command23_4.TabIndex = 73
		Me._Command23_4.Text = "В интернете"
		Me._Command23_4.UseVisualStyleBackColor = False
		Me._Combo1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_4.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_4, CType(4, Short))
		Me._Combo1_4.Items.AddRange(New Object(){"Технониколь", "МагСтройБаза"})
		Me._Combo1_4.Location = New System.Drawing.Point(370, 99)
		Me._Combo1_4.Name = "_Combo1_4"
		Me._Combo1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_4.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_4.TabIndex = 72
		Me._Check36_5.AutoSize = True
		Me._Check36_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(_Check36_5, CType(5, Short))
		Me._Check36_5.Location = New System.Drawing.Point(283, 123)
		Me._Check36_5.Name = "_Check36_5"
		Me._Check36_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_5.Size = New System.Drawing.Size(53, 18)
		Me._Check36_5.TabIndex = 71
		Me._Check36_5.Text = "Авто"
		Me._Check36_5.UseVisualStyleBackColor = False
		Me._Text7_5.AcceptsReturn = True
		Me._Text7_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(_Text7_5, CType(5, Short))
		Me._Text7_5.Location = New System.Drawing.Point(227, 119)
		Me._Text7_5.MaxLength = 0
		Me._Text7_5.Name = "_Text7_5"
		Me._Text7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_5.Size = New System.Drawing.Size(50, 20)
		Me._Text7_5.TabIndex = 70
		Me._Command23_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(_Command23_5, CType(5, Short))
		Me._Command23_5.Location = New System.Drawing.Point(490, 120)
		Me._Command23_5.Name = "_Command23_5"
		Me._Command23_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_5.Size = New System.Drawing.Size(100, 22)
		Me._Command23_5.TabIndex = 69
		Me._Command23_5.Text = "В интернете"
		Me._Command23_5.UseVisualStyleBackColor = False
		Me._Combo1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_5.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(_Combo1_5, CType(5, Short))
		Me._Combo1_5.Items.AddRange(New Object(){"Технониколь", "МагСтройБаза"})
		Me._Combo1_5.Location = New System.Drawing.Point(370, 120)
		Me._Combo1_5.Name = "_Combo1_5"
		Me._Combo1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_5.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_5.TabIndex = 68
		Me.Label53.AutoSize = True
		Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(55, 546)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(167, 14)
		Me.Label53.TabIndex = 246
		Me.Label53.Text = "Пленка ветрозащитная, руб/м2"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label51.AutoSize = True
		Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(8, 525)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(213, 14)
		Me.Label51.TabIndex = 237
		Me.Label51.Text = "Утеплитель для плоской кровли, руб/м3"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label49.AutoSize = True
		Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(90, 504)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(130, 14)
		Me.Label49.TabIndex = 228
		Me.Label49.Text = "Фасадная краска, руб/кг"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label43.AutoSize = True
		Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(117, 483)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(103, 14)
		Me.Label43.TabIndex = 200
		Me.Label43.Text = "Пенобетон, руб/м3"
		Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(70, 462)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(151, 14)
		Me.Label42.TabIndex = 194
		Me.Label42.Text = "Рулонный материал, руб/м2"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label40.AutoSize = True
		Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(72, 441)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(149, 14)
		Me.Label40.TabIndex = 185
		Me.Label40.Text = "Блок пенобетонный, руб/м3"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label39.AutoSize = True
		Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(75, 420)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(146, 14)
		Me.Label39.TabIndex = 180
		Me.Label39.Text = "Блок газобетонный, руб/м3"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label36.AutoSize = True
		Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(30, 399)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(191, 14)
		Me.Label36.TabIndex = 167
		Me.Label36.Text = "Сендвичпанель кровельная, руб/м2"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label34.AutoSize = True
		Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(21, 378)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(200, 14)
		Me.Label34.TabIndex = 158
		Me.Label34.Text = "Сборные ж/б плиты площадок, руб/м2"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label33.AutoSize = True
		Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(63, 357)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(158, 14)
		Me.Label33.TabIndex = 153
		Me.Label33.Text = "Сборные ж/б ступени, руб/шт"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label32.AutoSize = True
		Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(5, 336)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(216, 14)
		Me.Label32.TabIndex = 148
		Me.Label32.Text = "Деревянный наличник лестницы, руб/м2"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label31.AutoSize = True
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(49, 315)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(172, 14)
		Me.Label31.TabIndex = 143
		Me.Label31.Text = "Лестница эксклюзивная, руб/м2"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label30.AutoSize = True
		Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(60, 294)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(161, 14)
		Me.Label30.TabIndex = 138
		Me.Label30.Text = "Лестница деревянная, руб/м2"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label23.AutoSize = True
		Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(74, 273)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(146, 14)
		Me.Label23.TabIndex = 133
		Me.Label23.Text = "Фасонный элемент, руб/м2"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label22.AutoSize = True
		Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(87, 252)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(133, 14)
		Me.Label22.TabIndex = 128
		Me.Label22.Text = "Гибкая черепица, руб/м2"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label21.AutoSize = True
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(81, 231)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(140, 14)
		Me.Label21.TabIndex = 123
		Me.Label21.Text = "Металлочерепица, руб/м2"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label20.AutoSize = True
		Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(135, 210)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(86, 14)
		Me.Label20.TabIndex = 118
		Me.Label20.Text = "Фанера, руб/м2"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label19.AutoSize = True
		Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(65, 189)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(156, 14)
		Me.Label19.TabIndex = 113
		Me.Label19.Text = "Сборная стяжка ДСП, руб/м2"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(66, 168)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(155, 14)
		Me.Label18.TabIndex = 108
		Me.Label18.Text = "Сборная стяжка ЦСП, руб/м2"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label17.AutoSize = True
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(83, 147)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(138, 14)
		Me.Label17.TabIndex = 103
		Me.Label17.Text = "Профлист кровли, руб/м2"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label64.AutoSize = True
		Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(103, 21)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(119, 14)
		Me.Label64.TabIndex = 98
		Me.Label64.Text = "Оконный блок, руб/м2"
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(102, 42)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(119, 14)
		Me.Label1.TabIndex = 97
		Me.Label1.Text = "Дверной блок, руб/м2"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(18, 63)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(203, 14)
		Me.Label3.TabIndex = 96
		Me.Label3.Text = "Утеплитель(крыша,мансарда), руб/м3"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label14.AutoSize = True
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(63, 84)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(158, 14)
		Me.Label14.TabIndex = 95
		Me.Label14.Text = "Плита ДСП (зашивка), руб/м2"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label15.AutoSize = True
		Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(39, 105)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(182, 14)
		Me.Label15.TabIndex = 94
		Me.Label15.Text = "Пленка параизоляционная, руб/м2"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label16.AutoSize = True
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(35, 126)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(186, 14)
		Me.Label16.TabIndex = 93
		Me.Label16.Text = "Пленка гидроизоляционная, руб/м2"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame3.Controls.Add(Me.Command26)
		Me.Frame3.Controls.Add(Me._Check37_22)
		Me.Frame3.Controls.Add(Me._Text36_22)
		Me.Frame3.Controls.Add(Me._Text36_21)
		Me.Frame3.Controls.Add(Me._Check37_21)
		Me.Frame3.Controls.Add(Me.Command29)
		Me.Frame3.Controls.Add(Me.Command28)
		Me.Frame3.Controls.Add(Me._Check37_20)
		Me.Frame3.Controls.Add(Me._Text36_20)
		Me.Frame3.Controls.Add(Me.Command25)
		Me.Frame3.Controls.Add(Me._Text36_19)
		Me.Frame3.Controls.Add(Me._Check37_19)
		Me.Frame3.Controls.Add(Me.Command21)
		Me.Frame3.Controls.Add(Me._Text36_18)
		Me.Frame3.Controls.Add(Me._Check37_18)
		Me.Frame3.Controls.Add(Me.Command20)
		Me.Frame3.Controls.Add(Me.Command19)
		Me.Frame3.Controls.Add(Me._Check37_17)
		Me.Frame3.Controls.Add(Me._Text36_17)
		Me.Frame3.Controls.Add(Me.Command18)
		Me.Frame3.Controls.Add(Me._Check37_16)
		Me.Frame3.Controls.Add(Me._Text36_16)
		Me.Frame3.Controls.Add(Me._Text36_15)
		Me.Frame3.Controls.Add(Me._Check37_15)
		Me.Frame3.Controls.Add(Me.Command16)
		Me.Frame3.Controls.Add(Me.Command15)
		Me.Frame3.Controls.Add(Me._Check37_14)
		Me.Frame3.Controls.Add(Me._Text36_14)
		Me.Frame3.Controls.Add(Me.Command14)
		Me.Frame3.Controls.Add(Me._Check37_13)
		Me.Frame3.Controls.Add(Me._Text36_13)
		Me.Frame3.Controls.Add(Me._Text36_12)
		Me.Frame3.Controls.Add(Me._Check37_12)
		Me.Frame3.Controls.Add(Me.Command13)
		Me.Frame3.Controls.Add(Me.Command12)
		Me.Frame3.Controls.Add(Me._Check37_11)
		Me.Frame3.Controls.Add(Me._Text36_11)
		Me.Frame3.Controls.Add(Me.Command11)
		Me.Frame3.Controls.Add(Me._Check37_10)
		Me.Frame3.Controls.Add(Me._Text36_10)
		Me.Frame3.Controls.Add(Me.Command10)
		Me.Frame3.Controls.Add(Me._Check37_9)
		Me.Frame3.Controls.Add(Me._Text36_9)
		Me.Frame3.Controls.Add(Me.Command9)
		Me.Frame3.Controls.Add(Me._Check37_8)
		Me.Frame3.Controls.Add(Me._Text36_8)
		Me.Frame3.Controls.Add(Me.Command8)
		Me.Frame3.Controls.Add(Me._Check37_7)
		Me.Frame3.Controls.Add(Me._Text36_7)
		Me.Frame3.Controls.Add(Me.Command7)
		Me.Frame3.Controls.Add(Me._Check37_6)
		Me.Frame3.Controls.Add(Me._Text36_6)
		Me.Frame3.Controls.Add(Me.Command6)
		Me.Frame3.Controls.Add(Me._Check37_5)
		Me.Frame3.Controls.Add(Me._Text36_5)
		Me.Frame3.Controls.Add(Me.Command5)
		Me.Frame3.Controls.Add(Me._Check37_4)
		Me.Frame3.Controls.Add(Me._Text36_4)
		Me.Frame3.Controls.Add(Me.Command4)
		Me.Frame3.Controls.Add(Me._Check37_3)
		Me.Frame3.Controls.Add(Me._Text36_3)
		Me.Frame3.Controls.Add(Me.Command3)
		Me.Frame3.Controls.Add(Me._Check37_2)
		Me.Frame3.Controls.Add(Me._Text36_2)
		Me.Frame3.Controls.Add(Me.Command2)
		Me.Frame3.Controls.Add(Me._Check37_1)
		Me.Frame3.Controls.Add(Me._Text36_1)
		Me.Frame3.Controls.Add(Me._Text36_0)
		Me.Frame3.Controls.Add(Me._Check37_0)
		Me.Frame3.Controls.Add(Me.Command44)
		Me.Frame3.Controls.Add(Me.Label52)
		Me.Frame3.Controls.Add(Me.Label50)
		Me.Frame3.Controls.Add(Me.Label48)
		Me.Frame3.Controls.Add(Me.Label47)
		Me.Frame3.Controls.Add(Me.Label46)
		Me.Frame3.Controls.Add(Me.Label45)
		Me.Frame3.Controls.Add(Me.Label44)
		Me.Frame3.Controls.Add(Me.Label41)
		Me.Frame3.Controls.Add(Me.Label38)
		Me.Frame3.Controls.Add(Me.Label37)
		Me.Frame3.Controls.Add(Me.Label35)
		Me.Frame3.Controls.Add(Me.Label13)
		Me.Frame3.Controls.Add(Me.Label12)
		Me.Frame3.Controls.Add(Me.Label11)
		Me.Frame3.Controls.Add(Me.Label10)
		Me.Frame3.Controls.Add(Me.Label9)
		Me.Frame3.Controls.Add(Me.Label8)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.Controls.Add(Me.Label6)
		Me.Frame3.Controls.Add(Me.Label5)
		Me.Frame3.Controls.Add(Me.Label2)
		Me.Frame3.Controls.Add(Me.Label4)
		Me.Frame3.Controls.Add(Me.Label26)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame3.Location = New System.Drawing.Point(9, 9)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(352, 508)
		Me.Frame3.TabIndex = 18
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Материалы (расход)"
		Me.Command26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command26.Location = New System.Drawing.Point(320, 477)
		Me.Command26.Name = "Command26"
		Me.Command26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command26.Size = New System.Drawing.Size(22, 22)
		Me.Command26.TabIndex = 240
		Me.Command26.Text = "?"
		Me.Command26.UseVisualStyleBackColor = False
		Me._Check37_22.AutoSize = True
		Me._Check37_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_22, CType(22, Short))
		Me._Check37_22.Location = New System.Drawing.Point(265, 480)
		Me._Check37_22.Name = "_Check37_22"
		Me._Check37_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_22.Size = New System.Drawing.Size(53, 18)
		Me._Check37_22.TabIndex = 239
		Me._Check37_22.Text = "Авто"
		Me._Check37_22.UseVisualStyleBackColor = False
		Me._Text36_22.AcceptsReturn = True
		Me._Text36_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_22, CType(22, Short))
		Me._Text36_22.Location = New System.Drawing.Point(204, 477)
		Me._Text36_22.MaxLength = 0
		Me._Text36_22.Name = "_Text36_22"
		Me._Text36_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_22.Size = New System.Drawing.Size(58, 20)
		Me._Text36_22.TabIndex = 238
		Me._Text36_21.AcceptsReturn = True
		Me._Text36_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_21, CType(21, Short))
		Me._Text36_21.Location = New System.Drawing.Point(204, 456)
		Me._Text36_21.MaxLength = 0
		Me._Text36_21.Name = "_Text36_21"
		Me._Text36_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_21.Size = New System.Drawing.Size(58, 20)
		Me._Text36_21.TabIndex = 231
		Me._Check37_21.AutoSize = True
		Me._Check37_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_21, CType(21, Short))
		Me._Check37_21.Location = New System.Drawing.Point(265, 459)
		Me._Check37_21.Name = "_Check37_21"
		Me._Check37_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_21.Size = New System.Drawing.Size(53, 18)
		Me._Check37_21.TabIndex = 230
		Me._Check37_21.Text = "Авто"
		Me._Check37_21.UseVisualStyleBackColor = False
		Me.Command29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command29.Location = New System.Drawing.Point(320, 456)
		Me.Command29.Name = "Command29"
		Me.Command29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command29.Size = New System.Drawing.Size(22, 22)
		Me.Command29.TabIndex = 229
		Me.Command29.Text = "?"
		Me.Command29.UseVisualStyleBackColor = False
		Me.Command28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command28.Location = New System.Drawing.Point(320, 435)
		Me.Command28.Name = "Command28"
		Me.Command28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command28.Size = New System.Drawing.Size(22, 22)
		Me.Command28.TabIndex = 222
		Me.Command28.Text = "?"
		Me.Command28.UseVisualStyleBackColor = False
		Me._Check37_20.AutoSize = True
		Me._Check37_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_20, CType(20, Short))
		Me._Check37_20.Location = New System.Drawing.Point(265, 438)
		Me._Check37_20.Name = "_Check37_20"
		Me._Check37_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_20.Size = New System.Drawing.Size(53, 18)
		Me._Check37_20.TabIndex = 221
		Me._Check37_20.Text = "Авто"
		Me._Check37_20.UseVisualStyleBackColor = False
		Me._Text36_20.AcceptsReturn = True
		Me._Text36_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_20, CType(20, Short))
		Me._Text36_20.Location = New System.Drawing.Point(204, 435)
		Me._Text36_20.MaxLength = 0
		Me._Text36_20.Name = "_Text36_20"
		Me._Text36_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_20.Size = New System.Drawing.Size(58, 20)
		Me._Text36_20.TabIndex = 220
		Me.Command25.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
		Me.Command25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command25.Location = New System.Drawing.Point(12, 102)
		Me.Command25.Name = "Command25"
		Me.Command25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command25.Size = New System.Drawing.Size(43, 37)
		Me.Command25.TabIndex = 219
		Me.Command25.Text = "Все Авто"
		Me.Command25.UseVisualStyleBackColor = False
		Me._Text36_19.AcceptsReturn = True
		Me._Text36_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_19, CType(19, Short))
		Me._Text36_19.Location = New System.Drawing.Point(204, 414)
		Me._Text36_19.MaxLength = 0
		Me._Text36_19.Name = "_Text36_19"
		Me._Text36_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_19.Size = New System.Drawing.Size(58, 20)
		Me._Text36_19.TabIndex = 215
		Me._Check37_19.AutoSize = True
		Me._Check37_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_19, CType(19, Short))
		Me._Check37_19.Location = New System.Drawing.Point(265, 417)
		Me._Check37_19.Name = "_Check37_19"
		Me._Check37_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_19.Size = New System.Drawing.Size(53, 18)
		Me._Check37_19.TabIndex = 214
		Me._Check37_19.Text = "Авто"
		Me._Check37_19.UseVisualStyleBackColor = False
		Me.Command21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command21.Location = New System.Drawing.Point(320, 414)
		Me.Command21.Name = "Command21"
		Me.Command21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command21.Size = New System.Drawing.Size(22, 22)
		Me.Command21.TabIndex = 213
		Me.Command21.Text = "?"
		Me.Command21.UseVisualStyleBackColor = False
		Me._Text36_18.AcceptsReturn = True
		Me._Text36_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_18, CType(18, Short))
		Me._Text36_18.Location = New System.Drawing.Point(204, 393)
		Me._Text36_18.MaxLength = 0
		Me._Text36_18.Name = "_Text36_18"
		Me._Text36_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_18.Size = New System.Drawing.Size(58, 20)
		Me._Text36_18.TabIndex = 211
		Me._Check37_18.AutoSize = True
		Me._Check37_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_18, CType(18, Short))
		Me._Check37_18.Location = New System.Drawing.Point(266, 396)
		Me._Check37_18.Name = "_Check37_18"
		Me._Check37_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_18.Size = New System.Drawing.Size(53, 18)
		Me._Check37_18.TabIndex = 210
		Me._Check37_18.Text = "Авто"
		Me._Check37_18.UseVisualStyleBackColor = False
		Me.Command20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command20.Location = New System.Drawing.Point(320, 393)
		Me.Command20.Name = "Command20"
		Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command20.Size = New System.Drawing.Size(22, 22)
		Me.Command20.TabIndex = 209
		Me.Command20.Text = "?"
		Me.Command20.UseVisualStyleBackColor = False
		Me.Command19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command19.Location = New System.Drawing.Point(320, 372)
		Me.Command19.Name = "Command19"
		Me.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command19.Size = New System.Drawing.Size(22, 22)
		Me.Command19.TabIndex = 207
		Me.Command19.Text = "?"
		Me.Command19.UseVisualStyleBackColor = False
		Me._Check37_17.AutoSize = True
		Me._Check37_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_17, CType(17, Short))
		Me._Check37_17.Location = New System.Drawing.Point(266, 375)
		Me._Check37_17.Name = "_Check37_17"
		Me._Check37_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_17.Size = New System.Drawing.Size(53, 18)
		Me._Check37_17.TabIndex = 206
		Me._Check37_17.Text = "Авто"
		Me._Check37_17.UseVisualStyleBackColor = False
		Me._Text36_17.AcceptsReturn = True
		Me._Text36_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_17, CType(17, Short))
		Me._Text36_17.Location = New System.Drawing.Point(204, 372)
		Me._Text36_17.MaxLength = 0
		Me._Text36_17.Name = "_Text36_17"
		Me._Text36_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_17.Size = New System.Drawing.Size(58, 20)
		Me._Text36_17.TabIndex = 205
		Me.Command18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command18.Location = New System.Drawing.Point(320, 351)
		Me.Command18.Name = "Command18"
		Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command18.Size = New System.Drawing.Size(22, 22)
		Me.Command18.TabIndex = 203
		Me.Command18.Text = "?"
		Me.Command18.UseVisualStyleBackColor = False
		Me._Check37_16.AutoSize = True
		Me._Check37_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_16, CType(16, Short))
		Me._Check37_16.Location = New System.Drawing.Point(266, 354)
		Me._Check37_16.Name = "_Check37_16"
		Me._Check37_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_16.Size = New System.Drawing.Size(53, 18)
		Me._Check37_16.TabIndex = 202
		Me._Check37_16.Text = "Авто"
		Me._Check37_16.UseVisualStyleBackColor = False
		Me._Text36_16.AcceptsReturn = True
		Me._Text36_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_16, CType(16, Short))
		Me._Text36_16.Location = New System.Drawing.Point(204, 351)
		Me._Text36_16.MaxLength = 0
		Me._Text36_16.Name = "_Text36_16"
		Me._Text36_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_16.Size = New System.Drawing.Size(58, 20)
		Me._Text36_16.TabIndex = 201
		Me._Text36_15.AcceptsReturn = True
		Me._Text36_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text36_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(_Text36_15, CType(15, Short))
		Me._Text36_15.Location = New System.Drawing.Point(204, 330)
		Me._Text36_15.MaxLength = 0
		Me._Text36_15.Name = "_Text36_15"
		Me._Text36_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_15.Size = New System.Drawing.Size(58, 20)
		Me._Text36_15.TabIndex = 188
		Me._Check37_15.AutoSize = True
		Me._Check37_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check37_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check37_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check37_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check37.SetIndex(_Check37_15, CType(15, Short))
		Me._Check37_15.Location = New System.Drawing.Point(266, 333)
		Me._Check37_15.Name = "_Check37_15"
		Me._Check37_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check37_15.Size = New System.Drawing.Size(53, 18)
		Me._Check37_15.TabIndex = 187
		Me._Check37_15.Text = "Авто"
		Me._Check37_15.UseVisualStyleBackColor = False
		Me.Command16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command16.Location = New System.Drawing.Point(320, 330)
		Me.Command16.Name = "Command16"
		Me.Command16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command16.Size = New System.Drawing.Size(22, 22)
		Me.Command16.TabIndex = 186
		Me.Command16.Text = "?"
		Me.Command16.UseVisualStyleBackColor = False
		Me.Command15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command15.Location = New System.Drawing.Point(320, 309)
		Me.Command15.Name = "Command15"
		Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command15.Size = New System.Drawing.Size(22, 22)
		Me.Command15.TabIndex = 174
		Me.Command15.Text = "?"
		Me.Command15.UseVisualStyleBackColor = False
		Me._Check37_14.AutoSize = True
	End Sub
#End Region 
End Class
