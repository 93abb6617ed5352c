Partial Class Form16
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._Label38_1.Location = New System.Drawing.Point(70, 357)
		Me._Label38_1.Name = "_Label38_1"
		Me._Label38_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label38_1.Size = New System.Drawing.Size(150, 14)
		Me._Label38_1.TabIndex = 142
		Me._Label38_1.Text = "Кирпич полнотелый, руб/м3"
		Me._Label38_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label39_1.AutoSize = True
		Me._Label39_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label39_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label39_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label39_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.SetIndex(Me._Label39_1, CType(1, Short))
		Me._Label39_1.Location = New System.Drawing.Point(116, 315)
		Me._Label39_1.Name = "_Label39_1"
		Me._Label39_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label39_1.Size = New System.Drawing.Size(104, 14)
		Me._Label39_1.TabIndex = 141
		Me._Label39_1.Text = "Шлакоблок, руб/м3"
		Me._Label39_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label40.AutoSize = True
		Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(23, 294)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(197, 14)
		Me.Label40.TabIndex = 140
		Me.Label40.Text = "Пиломатериалы (древесина), руб/м3"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label41.AutoSize = True
		Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.Location = New System.Drawing.Point(39, 273)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(181, 14)
		Me.Label41.TabIndex = 139
		Me.Label41.Text = "Сруб из оцилиндр. бревна, руб/м3"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(98, 252)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(122, 14)
		Me.Label42.TabIndex = 138
		Me.Label42.Text = "Сруб обычный, руб/м3"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label43.AutoSize = True
		Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(44, 231)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(175, 14)
		Me.Label43.TabIndex = 137
		Me.Label43.Text = "Клей для пенобет. блоков, руб/кг"
		Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label44.AutoSize = True
		Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label44.Location = New System.Drawing.Point(47, 210)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(172, 14)
		Me.Label44.TabIndex = 136
		Me.Label44.Text = "Клей для газобет. блоков, руб/кг"
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label45.AutoSize = True
		Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(147, 189)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(73, 14)
		Me.Label45.TabIndex = 135
		Me.Label45.Text = "Вода, руб/м3"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label46.AutoSize = True
		Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(141, 168)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(78, 14)
		Me.Label46.TabIndex = 134
		Me.Label46.Text = "Цемент, руб/т"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label47.AutoSize = True
		Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(66, 147)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(154, 14)
		Me.Label47.TabIndex = 133
		Me.Label47.Text = "Песок для  раствора, руб/м3"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label48.AutoSize = True
		Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Location = New System.Drawing.Point(101, 126)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(118, 14)
		Me.Label48.TabIndex = 132
		Me.Label48.Text = "Металлопрокат, руб/т"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label49.AutoSize = True
		Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(95, 105)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(125, 14)
		Me.Label49.TabIndex = 131
		Me.Label49.Text = "Монтажная пена, руб/л"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label50.AutoSize = True
		Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(128, 84)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(92, 14)
		Me.Label50.TabIndex = 130
		Me.Label50.Text = "Арматура, руб/т"
		Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label51.AutoSize = True
		Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(141, 63)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(79, 14)
		Me.Label51.TabIndex = 129
		Me.Label51.Text = "Бетон, руб/м3"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label52.AutoSize = True
		Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(142, 42)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(78, 14)
		Me.Label52.TabIndex = 128
		Me.Label52.Text = "Скала, руб/м3"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label53.AutoSize = True
		Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(132, 21)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(88, 14)
		Me.Label53.TabIndex = 127
		Me.Label53.Text = "Щебень, руб/м3"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label56.AutoSize = True
		Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(12, 504)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(208, 14)
		Me.Label56.TabIndex = 126
		Me.Label56.Text = "Сборная ж/б плита перекрытия, руб/м2"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label57.AutoSize = True
		Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(17, 525)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(203, 14)
		Me.Label57.TabIndex = 125
		Me.Label57.Text = "Сборные ж/б прогоны (ригели), руб/м3"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label58.AutoSize = True
		Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(47, 546)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(173, 14)
		Me.Label58.TabIndex = 124
		Me.Label58.Text = "Сборные ж/б перемычки, руб/м3"
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label62.AutoSize = True
		Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.Location = New System.Drawing.Point(6, 567)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(214, 14)
		Me.Label62.TabIndex = 123
		Me.Label62.Text = "Песок для чистовой штукатурки, руб/м3"
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label63.AutoSize = True
		Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label63.Location = New System.Drawing.Point(41, 588)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(179, 14)
		Me.Label63.TabIndex = 122
		Me.Label63.Text = "Сухая штукатурная смесь, руб/кг"
		Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label64.AutoSize = True
		Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(19, 609)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(201, 14)
		Me.Label64.TabIndex = 121
		Me.Label64.Text = "Сухая смесь для шпаклевания, руб/кг"
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label24_1.AutoSize = True
		Me._Label24_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label24_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label24_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_1, CType(1, Short))
		Me._Label24_1.Location = New System.Drawing.Point(57, 630)
		Me._Label24_1.Name = "_Label24_1"
		Me._Label24_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label24_1.Size = New System.Drawing.Size(163, 14)
		Me._Label24_1.TabIndex = 120
		Me._Label24_1.Text = "Профлист перекрытия, руб/м2"
		Me._Label24_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Command13)
		Me.Frame1.Controls.Add(Me.Frame10)
		Me.Frame1.Controls.Add(Me.Frame9)
		Me.Frame1.Controls.Add(Me.Frame8)
		Me.Frame1.Controls.Add(Me.Frame7)
		Me.Frame1.Controls.Add(Me.Frame6)
		Me.Frame1.Controls.Add(Me._Frame5_0)
		Me.Frame1.Controls.Add(Me.Frame4)
		Me.Frame1.Controls.Add(Me.Frame3)
		Me.Frame1.Controls.Add(Me.Frame2)
		Me.Frame1.Controls.Add(Me.Frame11)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Location = New System.Drawing.Point(6, 3)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(580, 712)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "РАБОТА"
		Me.Command13.BackColor = System.Drawing.Color.Red
		Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command13.Location = New System.Drawing.Point(101, 675)
		Me.Command13.Name = "Command13"
		Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command13.Size = New System.Drawing.Size(100, 31)
		Me.Command13.TabIndex = 192
		Me.Command13.Text = "Закрыть окно"
		Me.Command13.UseVisualStyleBackColor = False
		Me.Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame10.Controls.Add(Me._T1_28)
		Me.Frame10.Controls.Add(Me._T1_27)
		Me.Frame10.Controls.Add(Me._Label30_0)
		Me.Frame10.Controls.Add(Me.Label29)
		Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame10.Location = New System.Drawing.Point(309, 633)
		Me.Frame10.Name = "Frame10"
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame10.Size = New System.Drawing.Size(259, 70)
		Me.Frame10.TabIndex = 83
		Me.Frame10.TabStop = False
		Me.Frame10.Text = "Работа техники"
		Me._T1_28.AcceptsReturn = True
		Me._T1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_28, CType(28, Short))
		Me._T1_28.Location = New System.Drawing.Point(210, 39)
		Me._T1_28.MaxLength = 0
		Me._T1_28.Name = "_T1_28"
		Me._T1_28.ReadOnly = True
		Me._T1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_28.Size = New System.Drawing.Size(40, 20)
		Me._T1_28.TabIndex = 85
		Me._T1_28.Text = "1500"
		Me._T1_27.AcceptsReturn = True
		Me._T1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_27, CType(27, Short))
		Me._T1_27.Location = New System.Drawing.Point(210, 15)
		Me._T1_27.MaxLength = 0
		Me._T1_27.Name = "_T1_27"
		Me._T1_27.ReadOnly = True
		Me._T1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_27.Size = New System.Drawing.Size(40, 20)
		Me._T1_27.TabIndex = 84
		Me._T1_27.Text = "1500"
		Me._Label30_0.AutoSize = True
		Me._Label30_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label30_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label30_0.ForeColor = System.Drawing.Color.White
		Me.Label30.SetIndex(Me._Label30_0, CType(0, Short))
		Me._Label30_0.Location = New System.Drawing.Point(69, 45)
		Me._Label30_0.Name = "_Label30_0"
		Me._Label30_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label30_0.Size = New System.Drawing.Size(135, 14)
		Me._Label30_0.TabIndex = 87
		Me._Label30_0.Text = "Работа погрузчика, руб/ч"
		Me._Label30_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label29.AutoSize = True
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label29.ForeColor = System.Drawing.Color.White
		Me.Label29.Location = New System.Drawing.Point(93, 23)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(108, 14)
		Me.Label29.TabIndex = 86
		Me.Label29.Text = "Работа крана, руб/ч"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame9.Controls.Add(Me._T1_35)
		Me.Frame9.Controls.Add(Me._T1_26)
		Me.Frame9.Controls.Add(Me._T1_24)
		Me.Frame9.Controls.Add(Me._T1_25)
		Me.Frame9.Controls.Add(Me._T1_34)
		Me.Frame9.Controls.Add(Me._Label39_2)
		Me.Frame9.Controls.Add(Me.Label28)
		Me.Frame9.Controls.Add(Me.Label27)
		Me.Frame9.Controls.Add(Me.Label25)
		Me.Frame9.Controls.Add(Me._Label26_0)
		Me.Frame9.Controls.Add(Me._Label39_0)
		Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame9.Location = New System.Drawing.Point(9, 486)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(292, 182)
		Me.Frame9.TabIndex = 73
		Me.Frame9.TabStop = False
		Me.Frame9.Text = "Крыша"
		Me._T1_35.AcceptsReturn = True
		Me._T1_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_35, CType(35, Short))
		Me._T1_35.Location = New System.Drawing.Point(240, 102)
		Me._T1_35.MaxLength = 0
		Me._T1_35.Name = "_T1_35"
		Me._T1_35.ReadOnly = True
		Me._T1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_35.Size = New System.Drawing.Size(40, 20)
		Me._T1_35.TabIndex = 193
		Me._T1_35.Text = "600"
		Me._T1_26.AcceptsReturn = True
		Me._T1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_26, CType(26, Short))
		Me._T1_26.Location = New System.Drawing.Point(240, 60)
		Me._T1_26.MaxLength = 0
		Me._T1_26.Name = "_T1_26"
		Me._T1_26.ReadOnly = True
		Me._T1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_26.Size = New System.Drawing.Size(40, 20)
		Me._T1_26.TabIndex = 77
		Me._T1_26.Text = "500"
		Me._T1_24.AcceptsReturn = True
		Me._T1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_24, CType(24, Short))
		Me._T1_24.Location = New System.Drawing.Point(240, 39)
		Me._T1_24.MaxLength = 0
		Me._T1_24.Name = "_T1_24"
		Me._T1_24.ReadOnly = True
		Me._T1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_24.Size = New System.Drawing.Size(40, 20)
		Me._T1_24.TabIndex = 76
		Me._T1_24.Text = "500"
		Me._T1_25.AcceptsReturn = True
		Me._T1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_25, CType(25, Short))
		Me._T1_25.Location = New System.Drawing.Point(240, 18)
		Me._T1_25.MaxLength = 0
		Me._T1_25.Name = "_T1_25"
		Me._T1_25.ReadOnly = True
		Me._T1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_25.Size = New System.Drawing.Size(40, 20)
		Me._T1_25.TabIndex = 75
		Me._T1_25.Text = "1000"
		Me._T1_34.AcceptsReturn = True
		Me._T1_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_34, CType(34, Short))
		Me._T1_34.Location = New System.Drawing.Point(240, 81)
		Me._T1_34.MaxLength = 0
		Me._T1_34.Name = "_T1_34"
		Me._T1_34.ReadOnly = True
		Me._T1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_34.Size = New System.Drawing.Size(40, 20)
		Me._T1_34.TabIndex = 74
		Me._T1_34.Text = "600"
		Me._Label39_2.AutoSize = True
		Me._Label39_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label39_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label39_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label39_2.ForeColor = System.Drawing.Color.Black
		Me.Label39.SetIndex(Me._Label39_2, CType(2, Short))
		Me._Label39_2.Location = New System.Drawing.Point(3, 105)
		Me._Label39_2.Name = "_Label39_2"
		Me._Label39_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label39_2.Size = New System.Drawing.Size(217, 14)
		Me._Label39_2.TabIndex = 194
		Me._Label39_2.Text = "Плоская из сендвича ""под ключ"", руб/м2*"
		Me._Label39_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label28.ForeColor = System.Drawing.Color.Black
		Me.Label28.Location = New System.Drawing.Point(6, 123)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(255, 53)
		Me.Label28.TabIndex = 82
		Me.Label28.Text = "*(С учетом монтажа деревянных стропил, обрешетки, профлиста, панелей, утеплиеля, с" &
		 "тяжки)"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label27.AutoSize = True
		Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.Black
		Me.Label27.Location = New System.Drawing.Point(3, 63)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(234, 14)
		Me.Label27.TabIndex = 81
		Me.Label27.Text = "Плоская кровля по плите ""под ключ"", руб/м2"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label25.AutoSize = True
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.Black
		Me.Label25.Location = New System.Drawing.Point(42, 42)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(187, 14)
		Me.Label25.TabIndex = 80
		Me.Label25.Text = "Скатная крыша ""под ключ"", руб/м2*"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label26_0.AutoSize = True
		Me._Label26_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label26_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label26_0.ForeColor = System.Drawing.Color.Black
		Me.Label26.SetIndex(Me._Label26_0, CType(0, Short))
		Me._Label26_0.Location = New System.Drawing.Point(42, 21)
		Me._Label26_0.Name = "_Label26_0"
		Me._Label26_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label26_0.Size = New System.Drawing.Size(159, 14)
		Me._Label26_0.TabIndex = 79
		Me._Label26_0.Text = "Мансарда ""под ключ"", руб/м2*"
		Me._Label26_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label39_0.AutoSize = True
		Me._Label39_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label39_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label39_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label39_0.ForeColor = System.Drawing.Color.Black
		Me.Label39.SetIndex(Me._Label39_0, CType(0, Short))
		Me._Label39_0.Location = New System.Drawing.Point(3, 84)
		Me._Label39_0.Name = "_Label39_0"
		Me._Label39_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label39_0.Size = New System.Drawing.Size(225, 14)
		Me._Label39_0.TabIndex = 78
		Me._Label39_0.Text = "Плоская по профлисту ""под ключ"", руб/м2*"
		Me._Label39_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame8.Controls.Add(Me._T1_23)
		Me.Frame8.Controls.Add(Me._T1_22)
		Me.Frame8.Controls.Add(Me._Label24_0)
		Me.Frame8.Controls.Add(Me._Label23_0)
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame8.Location = New System.Drawing.Point(9, 408)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(292, 76)
		Me.Frame8.TabIndex = 68
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "Ригели"
		Me._T1_23.AcceptsReturn = True
		Me._T1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_23, CType(23, Short))
		Me._T1_23.Location = New System.Drawing.Point(240, 18)
		Me._T1_23.MaxLength = 0
		Me._T1_23.Name = "_T1_23"
		Me._T1_23.ReadOnly = True
		Me._T1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_23.Size = New System.Drawing.Size(40, 20)
		Me._T1_23.TabIndex = 70
		Me._T1_23.Text = "300"
		Me._T1_22.AcceptsReturn = True
		Me._T1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_22, CType(22, Short))
		Me._T1_22.Location = New System.Drawing.Point(240, 42)
		Me._T1_22.MaxLength = 0
		Me._T1_22.Name = "_T1_22"
		Me._T1_22.ReadOnly = True
		Me._T1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_22.Size = New System.Drawing.Size(40, 20)
		Me._T1_22.TabIndex = 69
		Me._T1_22.Text = "3500"
		Me._Label24_0.AutoSize = True
		Me._Label24_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label24_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label24_0.ForeColor = System.Drawing.Color.Black
		Me.Label24.SetIndex(Me._Label24_0, CType(0, Short))
		Me._Label24_0.Location = New System.Drawing.Point(34, 21)
		Me._Label24_0.Name = "_Label24_0"
		Me._Label24_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label24_0.Size = New System.Drawing.Size(198, 14)
		Me._Label24_0.TabIndex = 72
		Me._Label24_0.Text = "Монтаж сборных ж/б ригелей, руб/шт"
		Me._Label24_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label23_0.AutoSize = True
		Me._Label23_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label23_0.ForeColor = System.Drawing.Color.Black
		Me.Label23.SetIndex(Me._Label23_0, CType(0, Short))
		Me._Label23_0.Location = New System.Drawing.Point(3, 45)
		Me._Label23_0.Name = "_Label23_0"
		Me._Label23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label23_0.Size = New System.Drawing.Size(239, 14)
		Me._Label23_0.TabIndex = 71
		Me._Label23_0.Text = "Устройство ригелей монолитных  ж/б,руб/м3"
		Me._Label23_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame7.Controls.Add(Me._T1_21)
		Me.Frame7.Controls.Add(Me._T1_20)
		Me.Frame7.Controls.Add(Me._Label22_0)
		Me.Frame7.Controls.Add(Me._Label21_0)
		Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame7.Location = New System.Drawing.Point(9, 330)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(292, 76)
		Me.Frame7.TabIndex = 63
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "Колонны"
		Me._T1_21.AcceptsReturn = True
		Me._T1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_21, CType(21, Short))
		Me._T1_21.Location = New System.Drawing.Point(240, 42)
		Me._T1_21.MaxLength = 0
		Me._T1_21.Name = "_T1_21"
		Me._T1_21.ReadOnly = True
		Me._T1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_21.Size = New System.Drawing.Size(40, 20)
		Me._T1_21.TabIndex = 65
		Me._T1_21.Text = "3500"
		Me._T1_20.AcceptsReturn = True
		Me._T1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_20, CType(20, Short))
		Me._T1_20.Location = New System.Drawing.Point(240, 18)
		Me._T1_20.MaxLength = 0
		Me._T1_20.Name = "_T1_20"
		Me._T1_20.ReadOnly = True
		Me._T1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_20.Size = New System.Drawing.Size(40, 20)
		Me._T1_20.TabIndex = 64
		Me._T1_20.Text = "2500"
		Me._Label22_0.AutoSize = True
		Me._Label22_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label22_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label22_0.ForeColor = System.Drawing.Color.Black
		Me.Label22.SetIndex(Me._Label22_0, CType(0, Short))
		Me._Label22_0.Location = New System.Drawing.Point(9, 45)
		Me._Label22_0.Name = "_Label22_0"
		Me._Label22_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label22_0.Size = New System.Drawing.Size(180, 14)
		Me._Label22_0.TabIndex = 67
		Me._Label22_0.Text = "Колонны монолитные ж/б, руб/м3"
		Me._Label22_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label21_0.AutoSize = True
		Me._Label21_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label21_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label21_0.ForeColor = System.Drawing.Color.Black
		Me.Label21.SetIndex(Me._Label21_0, CType(0, Short))
		Me._Label21_0.Location = New System.Drawing.Point(9, 21)
		Me._Label21_0.Name = "_Label21_0"
		Me._Label21_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label21_0.Size = New System.Drawing.Size(151, 14)
		Me._Label21_0.TabIndex = 66
		Me._Label21_0.Text = "Колонны кирпичные, руб/м3"
		Me._Label21_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame6.Controls.Add(Me._T1_37)
		Me.Frame6.Controls.Add(Me._T1_36)
		Me.Frame6.Controls.Add(Me._T1_32)
		Me.Frame6.Controls.Add(Me._T1_29)
		Me.Frame6.Controls.Add(Me._T1_19)
		Me.Frame6.Controls.Add(Me._T1_18)
		Me.Frame6.Controls.Add(Me._T1_17)
		Me.Frame6.Controls.Add(Me._T1_16)
		Me.Frame6.Controls.Add(Me._T1_15)
		Me.Frame6.Controls.Add(Me._T1_14)
		Me.Frame6.Controls.Add(Me._T1_13)
		Me.Frame6.Controls.Add(Me._T1_12)
		Me.Frame6.Controls.Add(Me._T1_11)
		Me.Frame6.Controls.Add(Me._T1_10)
		Me.Frame6.Controls.Add(Me._T1_9)
		Me.Frame6.Controls.Add(Me._T1_7)
		Me.Frame6.Controls.Add(Me._T1_33)
		Me.Frame6.Controls.Add(Me._T1_30)
		Me.Frame6.Controls.Add(Me._T1_31)
		Me.Frame6.Controls.Add(Me._Label31_5)
		Me.Frame6.Controls.Add(Me._Label31_4)
		Me.Frame6.Controls.Add(Me._Label13_1)
		Me.Frame6.Controls.Add(Me._Label31_3)
		Me.Frame6.Controls.Add(Me.Label20)
		Me.Frame6.Controls.Add(Me._Label19_0)
		Me.Frame6.Controls.Add(Me._Label18_0)
		Me.Frame6.Controls.Add(Me._Label17_0)
		Me.Frame6.Controls.Add(Me._Label16_0)
		Me.Frame6.Controls.Add(Me._Label15_0)
		Me.Frame6.Controls.Add(Me._Label14_0)
		Me.Frame6.Controls.Add(Me._Label13_0)
		Me.Frame6.Controls.Add(Me._Label12_0)
		Me.Frame6.Controls.Add(Me._Label11_0)
		Me.Frame6.Controls.Add(Me._Label10_0)
		Me.Frame6.Controls.Add(Me._Label8_0)
		Me.Frame6.Controls.Add(Me._Label31_0)
		Me.Frame6.Controls.Add(Me._Label37_0)
		Me.Frame6.Controls.Add(Me._Label38_0)
		Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame6.Location = New System.Drawing.Point(309, 18)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(259, 478)
		Me.Frame6.TabIndex = 32
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Стены и перегородки"
		Me._T1_37.AcceptsReturn = True
		Me._T1_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_37, CType(37, Short))
		Me._T1_37.Location = New System.Drawing.Point(207, 444)
		Me._T1_37.MaxLength = 0
		Me._T1_37.Name = "_T1_37"
		Me._T1_37.ReadOnly = True
		Me._T1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_37.Size = New System.Drawing.Size(40, 20)
		Me._T1_37.TabIndex = 213
		Me._T1_37.Text = "450"
		Me._T1_36.AcceptsReturn = True
		Me._T1_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_36.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_36, CType(36, Short))
		Me._T1_36.Location = New System.Drawing.Point(207, 423)
		Me._T1_36.MaxLength = 0
		Me._T1_36.Name = "_T1_36"
		Me._T1_36.ReadOnly = True
		Me._T1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_36.Size = New System.Drawing.Size(40, 20)
		Me._T1_36.TabIndex = 211
		Me._T1_36.Text = "200"
		Me._T1_32.AcceptsReturn = True
		Me._T1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_32, CType(32, Short))
		Me._T1_32.Location = New System.Drawing.Point(207, 138)
		Me._T1_32.MaxLength = 0
		Me._T1_32.Name = "_T1_32"
		Me._T1_32.ReadOnly = True
		Me._T1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_32.Size = New System.Drawing.Size(40, 20)
		Me._T1_32.TabIndex = 190
		Me._T1_32.Text = "1500"
		Me._T1_29.AcceptsReturn = True
		Me._T1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_29, CType(29, Short))
		Me._T1_29.Location = New System.Drawing.Point(207, 402)
		Me._T1_29.MaxLength = 0
		Me._T1_29.Name = "_T1_29"
		Me._T1_29.ReadOnly = True
		Me._T1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_29.Size = New System.Drawing.Size(40, 20)
		Me._T1_29.TabIndex = 186
		Me._T1_29.Text = "3000"
		Me._T1_19.AcceptsReturn = True
		Me._T1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_19, CType(19, Short))
		Me._T1_19.Location = New System.Drawing.Point(207, 354)
		Me._T1_19.MaxLength = 0
		Me._T1_19.Name = "_T1_19"
		Me._T1_19.ReadOnly = True
		Me._T1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_19.Size = New System.Drawing.Size(40, 20)
		Me._T1_19.TabIndex = 47
		Me._T1_19.Text = "200"
		Me._T1_18.AcceptsReturn = True
		Me._T1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_18, CType(18, Short))
		Me._T1_18.Location = New System.Drawing.Point(207, 330)
		Me._T1_18.MaxLength = 0
		Me._T1_18.Name = "_T1_18"
		Me._T1_18.ReadOnly = True
		Me._T1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_18.Size = New System.Drawing.Size(40, 20)
		Me._T1_18.TabIndex = 46
		Me._T1_18.Text = "200"
		Me._T1_17.AcceptsReturn = True
		Me._T1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_17, CType(17, Short))
		Me._T1_17.Location = New System.Drawing.Point(207, 282)
		Me._T1_17.MaxLength = 0
		Me._T1_17.Name = "_T1_17"
		Me._T1_17.ReadOnly = True
		Me._T1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_17.Size = New System.Drawing.Size(40, 20)
		Me._T1_17.TabIndex = 45
		Me._T1_17.Text = "100"
		Me._T1_16.AcceptsReturn = True
		Me._T1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._T1_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._T1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._T1_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.T1.SetIndex(Me._T1_16, CType(16, Short))
		Me._T1_16.Location = New System.Drawing.Point(207, 306)
		Me._T1_16.MaxLength = 0
		Me._T1_16.Name = "_T1_16"
		Me._T1_16.ReadOnly = True
		Me._T1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._T1_16.Size = New System.Drawing.Size(40, 20)
		Me._T1_16.TabIndex = 44
		Me._T1_16.Text = "150"
		Me._T1_15.AcceptsReturn = True
	End Sub
#End Region
End Class
