Partial Class Form16
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._T1_15.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_15, CType(15, Short))
        Me._T1_15.Location = New System.Drawing.Point(207, 258)
        Me._T1_15.MaxLength = 0
        Me._T1_15.Name = "_T1_15"
        Me._T1_15.ReadOnly = True
        Me._T1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_15.Size = New System.Drawing.Size(40, 20)
        Me._T1_15.TabIndex = 43
        Me._T1_15.Text = "300"
        Me._T1_14.AcceptsReturn = True
        Me._T1_14.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_14, CType(14, Short))
        Me._T1_14.Location = New System.Drawing.Point(207, 234)
        Me._T1_14.MaxLength = 0
        Me._T1_14.Name = "_T1_14"
        Me._T1_14.ReadOnly = True
        Me._T1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_14.Size = New System.Drawing.Size(40, 20)
        Me._T1_14.TabIndex = 42
        Me._T1_14.Text = "500"
        Me._T1_13.AcceptsReturn = True
        Me._T1_13.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_13, CType(13, Short))
        Me._T1_13.Location = New System.Drawing.Point(207, 210)
        Me._T1_13.MaxLength = 0
        Me._T1_13.Name = "_T1_13"
        Me._T1_13.ReadOnly = True
        Me._T1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_13.Size = New System.Drawing.Size(40, 20)
        Me._T1_13.TabIndex = 41
        Me._T1_13.Text = "300"
        Me._T1_12.AcceptsReturn = True
        Me._T1_12.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_12, CType(12, Short))
        Me._T1_12.Location = New System.Drawing.Point(207, 114)
        Me._T1_12.MaxLength = 0
        Me._T1_12.Name = "_T1_12"
        Me._T1_12.ReadOnly = True
        Me._T1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_12.Size = New System.Drawing.Size(40, 20)
        Me._T1_12.TabIndex = 40
        Me._T1_12.Text = "1450"
        Me._T1_11.AcceptsReturn = True
        Me._T1_11.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_11, CType(11, Short))
        Me._T1_11.Location = New System.Drawing.Point(207, 90)
        Me._T1_11.MaxLength = 0
        Me._T1_11.Name = "_T1_11"
        Me._T1_11.ReadOnly = True
        Me._T1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_11.Size = New System.Drawing.Size(40, 20)
        Me._T1_11.TabIndex = 39
        Me._T1_11.Text = "1450"
        Me._T1_10.AcceptsReturn = True
        Me._T1_10.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_10, CType(10, Short))
        Me._T1_10.Location = New System.Drawing.Point(207, 18)
        Me._T1_10.MaxLength = 0
        Me._T1_10.Name = "_T1_10"
        Me._T1_10.ReadOnly = True
        Me._T1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_10.Size = New System.Drawing.Size(40, 20)
        Me._T1_10.TabIndex = 38
        Me._T1_10.Text = "200"
        Me._T1_9.AcceptsReturn = True
        Me._T1_9.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_9, CType(9, Short))
        Me._T1_9.Location = New System.Drawing.Point(207, 42)
        Me._T1_9.MaxLength = 0
        Me._T1_9.Name = "_T1_9"
        Me._T1_9.ReadOnly = True
        Me._T1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_9.Size = New System.Drawing.Size(40, 20)
        Me._T1_9.TabIndex = 37
        Me._T1_9.Text = "1500"
        Me._T1_7.AcceptsReturn = True
        Me._T1_7.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_7, CType(7, Short))
        Me._T1_7.Location = New System.Drawing.Point(207, 66)
        Me._T1_7.MaxLength = 0
        Me._T1_7.Name = "_T1_7"
        Me._T1_7.ReadOnly = True
        Me._T1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_7.Size = New System.Drawing.Size(40, 20)
        Me._T1_7.TabIndex = 36
        Me._T1_7.Text = "1700"
        Me._T1_33.AcceptsReturn = True
        Me._T1_33.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_33, CType(33, Short))
        Me._T1_33.Location = New System.Drawing.Point(207, 378)
        Me._T1_33.MaxLength = 0
        Me._T1_33.Name = "_T1_33"
        Me._T1_33.ReadOnly = True
        Me._T1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_33.Size = New System.Drawing.Size(40, 20)
        Me._T1_33.TabIndex = 35
        Me._T1_33.Text = "150"
        Me._T1_30.AcceptsReturn = True
        Me._T1_30.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_30, CType(30, Short))
        Me._T1_30.Location = New System.Drawing.Point(207, 162)
        Me._T1_30.MaxLength = 0
        Me._T1_30.Name = "_T1_30"
        Me._T1_30.ReadOnly = True
        Me._T1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_30.Size = New System.Drawing.Size(40, 20)
        Me._T1_30.TabIndex = 34
        Me._T1_30.Text = "300"
        Me._T1_31.AcceptsReturn = True
        Me._T1_31.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_31, CType(31, Short))
        Me._T1_31.Location = New System.Drawing.Point(207, 186)
        Me._T1_31.MaxLength = 0
        Me._T1_31.Name = "_T1_31"
        Me._T1_31.ReadOnly = True
        Me._T1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_31.Size = New System.Drawing.Size(40, 20)
        Me._T1_31.TabIndex = 33
        Me._T1_31.Text = "4300"
        Me._Label31_5.AutoSize = True
        Me._Label31_5.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label31_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label31_5.ForeColor = System.Drawing.Color.Black
        Me.Label31.SetIndex(Me._Label31_5, CType(5, Short))
        Me._Label31_5.Location = New System.Drawing.Point(3, 447)
        Me._Label31_5.Name = "_Label31_5"
        Me._Label31_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_5.Size = New System.Drawing.Size(185, 14)
        Me._Label31_5.TabIndex = 214
        Me._Label31_5.Text = "Монтаж навесного фасада, руб/м2"
        Me._Label31_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label31_4.AutoSize = True
        Me._Label31_4.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label31_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label31_4.ForeColor = System.Drawing.Color.Black
        Me.Label31.SetIndex(Me._Label31_4, CType(4, Short))
        Me._Label31_4.Location = New System.Drawing.Point(3, 426)
        Me._Label31_4.Name = "_Label31_4"
        Me._Label31_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_4.Size = New System.Drawing.Size(136, 14)
        Me._Label31_4.TabIndex = 212
        Me._Label31_4.Text = "Покраска фасада, руб/м2"
        Me._Label31_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label13_1.AutoSize = True
        Me._Label13_1.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label13_1.ForeColor = System.Drawing.Color.Black
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        Me._Label13_1.Location = New System.Drawing.Point(9, 141)
        Me._Label13_1.Name = "_Label13_1"
        Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_1.Size = New System.Drawing.Size(176, 14)
        Me._Label13_1.TabIndex = 191
        Me._Label13_1.Text = "Стена из камня керамич., руб/м3"
        Me._Label13_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label31_3.AutoSize = True
        Me._Label31_3.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label31_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label31_3.ForeColor = System.Drawing.Color.Black
        Me.Label31.SetIndex(Me._Label31_3, CType(3, Short))
        Me._Label31_3.Location = New System.Drawing.Point(3, 405)
        Me._Label31_3.Name = "_Label31_3"
        Me._Label31_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_3.Size = New System.Drawing.Size(159, 14)
        Me._Label31_3.TabIndex = 187
        Me._Label31_3.Text = "Монолитный ж/б пояс, руб/м3"
        Me._Label31_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 357)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(198, 14)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "Гипсокартонные перегородки, руб/м2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label19_0.AutoSize = True
        Me._Label19_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label19_0.ForeColor = System.Drawing.Color.Black
        Me.Label19.SetIndex(Me._Label19_0, CType(0, Short))
        Me._Label19_0.Location = New System.Drawing.Point(3, 333)
        Me._Label19_0.Name = "_Label19_0"
        Me._Label19_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_0.Size = New System.Drawing.Size(170, 14)
        Me._Label19_0.TabIndex = 61
        Me._Label19_0.Text = "Перегородка из кирпича, руб/м2"
        Me._Label19_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label18_0.AutoSize = True
        Me._Label18_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label18_0.ForeColor = System.Drawing.Color.Black
        Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
        Me._Label18_0.Location = New System.Drawing.Point(3, 285)
        Me._Label18_0.Name = "_Label18_0"
        Me._Label18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_0.Size = New System.Drawing.Size(151, 14)
        Me._Label18_0.TabIndex = 60
        Me._Label18_0.Text = "Монтаж утеплителя, руб/м2"
        Me._Label18_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label17_0.AutoSize = True
        Me._Label17_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label17_0.ForeColor = System.Drawing.Color.Black
        Me.Label17.SetIndex(Me._Label17_0, CType(0, Short))
        Me._Label17_0.Location = New System.Drawing.Point(3, 309)
        Me._Label17_0.Name = "_Label17_0"
        Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_0.Size = New System.Drawing.Size(189, 14)
        Me._Label17_0.TabIndex = 59
        Me._Label17_0.Text = "Перегородка из шлакоблока, руб/м2"
        Me._Label17_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label16_0.AutoSize = True
        Me._Label16_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label16_0.ForeColor = System.Drawing.Color.Black
        Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
        Me._Label16_0.Location = New System.Drawing.Point(9, 261)
        Me._Label16_0.Name = "_Label16_0"
        Me._Label16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_0.Size = New System.Drawing.Size(148, 14)
        Me._Label16_0.TabIndex = 58
        Me._Label16_0.Text = "Штукатурка фасада,руб/м2"
        Me._Label16_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label15_0.AutoSize = True
        Me._Label15_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label15_0.ForeColor = System.Drawing.Color.Black
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Location = New System.Drawing.Point(9, 237)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_0.Size = New System.Drawing.Size(170, 14)
        Me._Label15_0.TabIndex = 57
        Me._Label15_0.Text = "Монтаж сендвичпанели, руб/м2"
        Me._Label15_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label14_0.AutoSize = True
        Me._Label14_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label14_0.ForeColor = System.Drawing.Color.Black
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(9, 213)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(162, 14)
        Me._Label14_0.TabIndex = 56
        Me._Label14_0.Text = "Облицовка из кирпича, руб/м2"
        Me._Label14_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label13_0.AutoSize = True
        Me._Label13_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label13_0.ForeColor = System.Drawing.Color.Black
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Location = New System.Drawing.Point(9, 117)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_0.Size = New System.Drawing.Size(179, 14)
        Me._Label13_0.TabIndex = 55
        Me._Label13_0.Text = "Стена из пенобет. блоков, руб/м3"
        Me._Label13_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label12_0.AutoSize = True
        Me._Label12_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label12_0.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        Me._Label12_0.Location = New System.Drawing.Point(3, 93)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_0.Size = New System.Drawing.Size(176, 14)
        Me._Label12_0.TabIndex = 54
        Me._Label12_0.Text = "Стена из газобет. блоков, руб/м3"
        Me._Label12_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label11_0.AutoSize = True
        Me._Label11_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label11_0.ForeColor = System.Drawing.Color.Black
        Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
        Me._Label11_0.Location = New System.Drawing.Point(21, 21)
        Me._Label11_0.Name = "_Label11_0"
        Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_0.Size = New System.Drawing.Size(151, 14)
        Me._Label11_0.TabIndex = 53
        Me._Label11_0.Text = "Монтаж перемычек , руб/шт"
        Me._Label11_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label10_0.AutoSize = True
        Me._Label10_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label10_0.ForeColor = System.Drawing.Color.Black
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        Me._Label10_0.Location = New System.Drawing.Point(12, 45)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_0.Size = New System.Drawing.Size(156, 14)
        Me._Label10_0.TabIndex = 52
        Me._Label10_0.Text = "Стена из шлакоблока, руб/м3"
        Me._Label10_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label8_0.AutoSize = True
        Me._Label8_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label8_0.ForeColor = System.Drawing.Color.Black
        Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
        Me._Label8_0.Location = New System.Drawing.Point(30, 69)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(137, 14)
        Me._Label8_0.TabIndex = 51
        Me._Label8_0.Text = "Стена из кирпича, руб/м3"
        Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label31_0.AutoSize = True
        Me._Label31_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label31_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label31_0.ForeColor = System.Drawing.Color.Black
        Me.Label31.SetIndex(Me._Label31_0, CType(0, Short))
        Me._Label31_0.Location = New System.Drawing.Point(3, 381)
        Me._Label31_0.Name = "_Label31_0"
        Me._Label31_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_0.Size = New System.Drawing.Size(190, 14)
        Me._Label31_0.TabIndex = 50
        Me._Label31_0.Text = "Перегородка пено-газоблоки,руб/м2"
        Me._Label31_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label37_0.AutoSize = True
        Me._Label37_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label37_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label37_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label37_0.ForeColor = System.Drawing.Color.Black
        Me.Label37.SetIndex(Me._Label37_0, CType(0, Short))
        Me._Label37_0.Location = New System.Drawing.Point(3, 165)
        Me._Label37_0.Name = "_Label37_0"
        Me._Label37_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label37_0.Size = New System.Drawing.Size(203, 14)
        Me._Label37_0.TabIndex = 49
        Me._Label37_0.Text = "Деревянн. каркас,перекрытия, руб/м2"
        Me._Label37_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label38_0.AutoSize = True
        Me._Label38_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label38_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label38_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label38_0.ForeColor = System.Drawing.Color.Black
        Me.Label38.SetIndex(Me._Label38_0, CType(0, Short))
        Me._Label38_0.Location = New System.Drawing.Point(42, 189)
        Me._Label38_0.Name = "_Label38_0"
        Me._Label38_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label38_0.Size = New System.Drawing.Size(117, 14)
        Me._Label38_0.TabIndex = 48
        Me._Label38_0.Text = "Сборка сруба, руб/м3"
        Me._Label38_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Frame5_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Frame5_0.Controls.Add(Me._T1_8)
        Me._Frame5_0.Controls.Add(Me._Label9_0)
        Me._Frame5_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Frame5_0.ForeColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me.Frame5.SetIndex(Me._Frame5_0, CType(0, Short))
        Me._Frame5_0.Location = New System.Drawing.Point(9, 276)
        Me._Frame5_0.Name = "_Frame5_0"
        Me._Frame5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame5_0.Size = New System.Drawing.Size(292, 52)
        Me._Frame5_0.TabIndex = 29
        Me._Frame5_0.TabStop = False
        Me._Frame5_0.Text = "Монтаж металлоконструкций"
        Me._T1_8.AcceptsReturn = True
        Me._T1_8.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_8, CType(8, Short))
        Me._T1_8.Location = New System.Drawing.Point(240, 18)
        Me._T1_8.MaxLength = 0
        Me._T1_8.Name = "_T1_8"
        Me._T1_8.ReadOnly = True
        Me._T1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_8.Size = New System.Drawing.Size(40, 20)
        Me._T1_8.TabIndex = 30
        Me._T1_8.Text = "9000"
        Me._Label9_0.AutoSize = True
        Me._Label9_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label9_0.ForeColor = System.Drawing.Color.Black
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Location = New System.Drawing.Point(9, 21)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(194, 14)
        Me._Label9_0.TabIndex = 31
        Me._Label9_0.Text = "Монтаж металлоконструкций , руб/т"
        Me._Label9_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me.Frame4.Controls.Add(Me._T1_6)
        Me.Frame4.Controls.Add(Me._T1_3)
        Me.Frame4.Controls.Add(Me._Label7_0)
        Me.Frame4.Controls.Add(Me._Label3_0)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me.Frame4.Location = New System.Drawing.Point(9, 198)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(292, 76)
        Me.Frame4.TabIndex = 24
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Перекрытие"
        Me._T1_6.AcceptsReturn = True
        Me._T1_6.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_6, CType(6, Short))
        Me._T1_6.Location = New System.Drawing.Point(240, 42)
        Me._T1_6.MaxLength = 0
        Me._T1_6.Name = "_T1_6"
        Me._T1_6.ReadOnly = True
        Me._T1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_6.Size = New System.Drawing.Size(40, 20)
        Me._T1_6.TabIndex = 26
        Me._T1_6.Text = "3200"
        Me._T1_3.AcceptsReturn = True
        Me._T1_3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_3, CType(3, Short))
        Me._T1_3.Location = New System.Drawing.Point(240, 18)
        Me._T1_3.MaxLength = 0
        Me._T1_3.Name = "_T1_3"
        Me._T1_3.ReadOnly = True
        Me._T1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_3.Size = New System.Drawing.Size(40, 20)
        Me._T1_3.TabIndex = 25
        Me._T1_3.Text = "300"
        Me._Label7_0.AutoSize = True
        Me._Label7_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label7_0.ForeColor = System.Drawing.Color.Black
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(9, 45)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(229, 14)
        Me._Label7_0.TabIndex = 28
        Me._Label7_0.Text = "Устройство монолитной ж/б плиты, руб/м3"
        Me._Label7_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.Black
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(9, 21)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(187, 14)
        Me._Label3_0.TabIndex = 27
        Me._Label3_0.Text = "Монтаж ж/б плит, прогонов, руб/шт"
        Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me.Frame3.Controls.Add(Me._T1_5)
        Me.Frame3.Controls.Add(Me._T1_4)
        Me.Frame3.Controls.Add(Me._Label6_0)
        Me.Frame3.Controls.Add(Me._Label5_0)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me.Frame3.Location = New System.Drawing.Point(9, 120)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(292, 76)
        Me.Frame3.TabIndex = 19
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Окна и двери"
        Me._T1_5.AcceptsReturn = True
        Me._T1_5.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_5, CType(5, Short))
        Me._T1_5.Location = New System.Drawing.Point(240, 18)
        Me._T1_5.MaxLength = 0
        Me._T1_5.Name = "_T1_5"
        Me._T1_5.ReadOnly = True
        Me._T1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_5.Size = New System.Drawing.Size(40, 20)
        Me._T1_5.TabIndex = 21
        Me._T1_5.Text = "1000"
        Me._T1_4.AcceptsReturn = True
        Me._T1_4.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_4, CType(4, Short))
        Me._T1_4.Location = New System.Drawing.Point(240, 42)
        Me._T1_4.MaxLength = 0
        Me._T1_4.Name = "_T1_4"
        Me._T1_4.ReadOnly = True
        Me._T1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_4.Size = New System.Drawing.Size(40, 20)
        Me._T1_4.TabIndex = 20
        Me._T1_4.Text = "500"
        Me._Label6_0.AutoSize = True
        Me._Label6_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label6_0.ForeColor = System.Drawing.Color.Black
        Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
        Me._Label6_0.Location = New System.Drawing.Point(9, 21)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(114, 14)
        Me._Label6_0.TabIndex = 23
        Me._Label6_0.Text = "Монтаж окон, руб/м2"
        Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label5_0.AutoSize = True
        Me._Label5_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label5_0.ForeColor = System.Drawing.Color.Black
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        Me._Label5_0.Location = New System.Drawing.Point(9, 45)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(128, 14)
        Me._Label5_0.TabIndex = 22
        Me._Label5_0.Text = "Монтаж дверей, руб/м2"
        Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame2.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me.Frame2.Controls.Add(Me._T1_2)
        Me.Frame2.Controls.Add(Me._T1_1)
        Me.Frame2.Controls.Add(Me._T1_0)
        Me.Frame2.Controls.Add(Me._Label4_0)
        Me.Frame2.Controls.Add(Me._Label2_0)
        Me.Frame2.Controls.Add(Me._Label1_0)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me.Frame2.Location = New System.Drawing.Point(9, 18)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(292, 100)
        Me.Frame2.TabIndex = 12
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Плита пола (по грунту)"
        Me._T1_2.AcceptsReturn = True
        Me._T1_2.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_2, CType(2, Short))
        Me._T1_2.Location = New System.Drawing.Point(240, 66)
        Me._T1_2.MaxLength = 0
        Me._T1_2.Name = "_T1_2"
        Me._T1_2.ReadOnly = True
        Me._T1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_2.Size = New System.Drawing.Size(40, 20)
        Me._T1_2.TabIndex = 15
        Me._T1_2.Text = "3000"
        Me._T1_1.AcceptsReturn = True
        Me._T1_1.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_1, CType(1, Short))
        Me._T1_1.Location = New System.Drawing.Point(240, 42)
        Me._T1_1.MaxLength = 0
        Me._T1_1.Name = "_T1_1"
        Me._T1_1.ReadOnly = True
        Me._T1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_1.Size = New System.Drawing.Size(40, 20)
        Me._T1_1.TabIndex = 14
        Me._T1_1.Text = "250"
        Me._T1_0.AcceptsReturn = True
        Me._T1_0.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
        Me._T1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_0, CType(0, Short))
        Me._T1_0.Location = New System.Drawing.Point(240, 18)
        Me._T1_0.MaxLength = 0
        Me._T1_0.Name = "_T1_0"
        Me._T1_0.ReadOnly = True
        Me._T1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_0.Size = New System.Drawing.Size(40, 20)
        Me._T1_0.TabIndex = 13
        Me._T1_0.Text = "450"
        Me._Label4_0.AutoSize = True
        Me._Label4_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label4_0.ForeColor = System.Drawing.Color.Black
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(9, 69)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(229, 14)
        Me._Label4_0.TabIndex = 18
        Me._Label4_0.Text = "Устройство монолитной ж/б плиты, руб/м3"
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Black
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(9, 45)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(218, 14)
        Me._Label2_0.TabIndex = 17
        Me._Label2_0.Text = "Отсыпка грунтом с уплотнением, руб/м3"
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(9, 21)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(182, 14)
        Me._Label1_0.TabIndex = 16
        Me._Label1_0.Text = "Отсыпка скалой (щебнем), руб/м3"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame11.BackColor = System.Drawing.Color.FromARGB(0, 192, 192)
        Me.Frame11.Controls.Add(Me._Text1_3)
        Me.Frame11.Controls.Add(Me._Text1_2)
        Me.Frame11.Controls.Add(Me._Text1_1)
        Me.Frame11.Controls.Add(Me._Text1_0)
        Me.Frame11.Controls.Add(Me._Text1_8)
        Me.Frame11.Controls.Add(Me._Label32_0)
        Me.Frame11.Controls.Add(Me.Label33)
        Me.Frame11.Controls.Add(Me._Label34_0)
    End Sub
#End Region
End Class
