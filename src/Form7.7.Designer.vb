Partial Class Form7
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
		Me.Command14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command14.Location = New System.Drawing.Point(249, 18)
		Me.Command14.Name = "Command14"
		Me.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command14.Size = New System.Drawing.Size(22, 19)
		Me.Command14.TabIndex = 25
		Me.Command14.Text = "?"
		Me.Command14.UseVisualStyleBackColor = False
		Me.Label56.AutoSize = True
		Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label56.ForeColor = System.Drawing.Color.Black
		Me.Label56.Location = New System.Drawing.Point(159, 162)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(46, 14)
		Me.Label56.TabIndex = 262
		Me.Label56.Text = "б (мм)="
		Me.Label43.AutoSize = True
		Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label43.ForeColor = System.Drawing.Color.Black
		Me.Label43.Location = New System.Drawing.Point(159, 144)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(46, 14)
		Me.Label43.TabIndex = 205
		Me.Label43.Text = "б (мм)="
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label18.ForeColor = System.Drawing.Color.Black
		Me.Label18.Location = New System.Drawing.Point(159, 126)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(46, 14)
		Me.Label18.TabIndex = 62
		Me.Label18.Text = "б (мм)="
		Me.Label17.AutoSize = True
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label17.ForeColor = System.Drawing.Color.Black
		Me.Label17.Location = New System.Drawing.Point(159, 108)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(46, 14)
		Me.Label17.TabIndex = 59
		Me.Label17.Text = "б (мм)="
		Me.Label16.AutoSize = True
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.Black
		Me.Label16.Location = New System.Drawing.Point(159, 90)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(46, 14)
		Me.Label16.TabIndex = 56
		Me.Label16.Text = "б (мм)="
		Me.Label15.AutoSize = True
		Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.Black
		Me.Label15.Location = New System.Drawing.Point(159, 75)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(46, 14)
		Me.Label15.TabIndex = 53
		Me.Label15.Text = "б (мм)="
		Me.Label14.AutoSize = True
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.Black
		Me.Label14.Location = New System.Drawing.Point(159, 57)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(46, 14)
		Me.Label14.TabIndex = 50
		Me.Label14.Text = "б (мм)="
		Me.Label13.AutoSize = True
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.Black
		Me.Label13.Location = New System.Drawing.Point(159, 39)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(46, 14)
		Me.Label13.TabIndex = 47
		Me.Label13.Text = "б (мм)="
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.Location = New System.Drawing.Point(159, 18)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(46, 14)
		Me.Label9.TabIndex = 44
		Me.Label9.Text = "б (мм)="
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame2.Controls.Add(Me.Frame4)
		Me.Frame2.Controls.Add(Me.Frame3)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame2.Location = New System.Drawing.Point(9, 9)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(298, 238)
		Me.Frame2.TabIndex = 1
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Плита пола (по грунту)"
		Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame4.Controls.Add(Me.Check23)
		Me.Frame4.Controls.Add(Me._Text1_2)
		Me.Frame4.Controls.Add(Me.Command6)
		Me.Frame4.Controls.Add(Me.Command5)
		Me.Frame4.Controls.Add(Me.Command4)
		Me.Frame4.Controls.Add(Me.Command2)
		Me.Frame4.Controls.Add(Me._Option1_2)
		Me.Frame4.Controls.Add(Me._Option1_1)
		Me.Frame4.Controls.Add(Me._Option1_0)
		Me.Frame4.Controls.Add(Me.Label3)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame4.ForeColor = System.Drawing.Color.White
		Me.Frame4.Location = New System.Drawing.Point(9, 114)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(280, 115)
		Me.Frame4.TabIndex = 9
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Материал"
		Me.Check23.AutoSize = True
		Me.Check23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Check23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Check23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check23.Location = New System.Drawing.Point(192, 87)
		Me.Check23.Name = "Check23"
		Me.Check23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check23.Size = New System.Drawing.Size(53, 18)
		Me.Check23.TabIndex = 22
		Me.Check23.Text = "Авто"
		Me.Check23.UseVisualStyleBackColor = False
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(156, 84)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(31, 20)
		Me._Text1_2.TabIndex = 20
		Me.Command6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command6.Location = New System.Drawing.Point(243, 84)
		Me.Command6.Name = "Command6"
		Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command6.Size = New System.Drawing.Size(22, 22)
		Me.Command6.TabIndex = 19
		Me.Command6.Text = "?"
		Me.Command6.UseVisualStyleBackColor = False
		Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(243, 57)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(22, 22)
		Me.Command5.TabIndex = 18
		Me.Command5.Text = "?"
		Me.Command5.UseVisualStyleBackColor = False
		Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(243, 36)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(22, 22)
		Me.Command4.TabIndex = 17
		Me.Command4.Text = "?"
		Me.Command4.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(243, 15)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(22, 22)
		Me.Command2.TabIndex = 16
		Me.Command2.Text = "?"
		Me.Command2.UseVisualStyleBackColor = False
		Me._Option1_2.AutoSize = True
		Me._Option1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Option1_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
		Me._Option1_2.Location = New System.Drawing.Point(30, 57)
		Me._Option1_2.Name = "_Option1_2"
		Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_2.Size = New System.Drawing.Size(195, 18)
		Me._Option1_2.TabIndex = 15
		Me._Option1_2.TabStop = True
		Me._Option1_2.Text = "Отсыпка грунтом с уплотнением"
		Me._Option1_2.UseVisualStyleBackColor = False
		Me._Option1_1.AutoSize = True
		Me._Option1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Option1_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
		Me._Option1_1.Location = New System.Drawing.Point(58, 36)
		Me._Option1_1.Name = "_Option1_1"
		Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_1.Size = New System.Drawing.Size(167, 18)
		Me._Option1_1.TabIndex = 14
		Me._Option1_1.TabStop = True
		Me._Option1_1.Text = "Отсыпка под плиту щебнем"
		Me._Option1_1.UseVisualStyleBackColor = False
		Me._Option1_0.AutoSize = True
		Me._Option1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Option1_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Option1_0.Checked = True
		Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
		Me._Option1_0.Location = New System.Drawing.Point(63, 15)
		Me._Option1_0.Name = "_Option1_0"
		Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_0.Size = New System.Drawing.Size(162, 18)
		Me._Option1_0.TabIndex = 13
		Me._Option1_0.TabStop = True
		Me._Option1_0.Text = "Отсыпка под плиту скалой"
		Me._Option1_0.UseVisualStyleBackColor = False
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(6, 87)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(151, 14)
		Me.Label3.TabIndex = 21
		Me.Label3.Text = "Расход арматуры на 1м2, кг"
		Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame3.Controls.Add(Me._Text1_3)
		Me.Frame3.Controls.Add(Me.Command3)
		Me.Frame3.Controls.Add(Me.Command1)
		Me.Frame3.Controls.Add(Me.Command60)
		Me.Frame3.Controls.Add(Me._Text1_1)
		Me.Frame3.Controls.Add(Me._Text1_0)
		Me.Frame3.Controls.Add(Me.Label4)
		Me.Frame3.Controls.Add(Me.Label2)
		Me.Frame3.Controls.Add(Me.Label1)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.White
		Me.Frame3.Location = New System.Drawing.Point(9, 18)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(280, 94)
		Me.Frame3.TabIndex = 2
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Геометрия"
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(162, 60)
		Me._Text1_3.MaxLength = 0
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(73, 20)
		Me._Text1_3.TabIndex = 11
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(243, 60)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(22, 22)
		Me.Command3.TabIndex = 10
		Me.Command3.Text = "?"
		Me.Command3.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(243, 39)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(22, 22)
		Me.Command1.TabIndex = 8
		Me.Command1.Text = "?"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Command60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command60.Location = New System.Drawing.Point(243, 18)
		Me.Command60.Name = "Command60"
		Me.Command60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command60.Size = New System.Drawing.Size(22, 22)
		Me.Command60.TabIndex = 7
		Me.Command60.Text = "?"
		Me.Command60.UseVisualStyleBackColor = False
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(162, 39)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(73, 20)
		Me._Text1_1.TabIndex = 5
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(162, 18)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(73, 20)
		Me._Text1_0.TabIndex = 4
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(37, 64)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(118, 14)
		Me.Label4.TabIndex = 12
		Me.Label4.Text = "Толщина отсыпки, мм"
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(48, 42)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(107, 14)
		Me.Label2.TabIndex = 6
		Me.Label2.Text = "Толщина плиты, мм"
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(12, 21)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(143, 14)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Общая площадь плиты, м2"
		Me.Label58.AutoSize = True
		Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label58.ForeColor = System.Drawing.Color.White
		Me.Label58.Location = New System.Drawing.Point(616, 610)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(44, 15)
		Me.Label58.TabIndex = 269
		Me.Label58.Text = "V (м3):"
		Me.Label59.AutoSize = True
		Me.Label59.BackColor = System.Drawing.Color.Red
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label59.ForeColor = System.Drawing.Color.White
		Me.Label59.Location = New System.Drawing.Point(66, 699)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(828, 14)
		Me.Label59.TabIndex = 273
		Me.Label59.Text = "Не забудь - при чтении файла (если будешь добавлять новые элементы) не должны сра" & _
		"батывтать события, меняющие значения текстовых полей"
		Me.Label59.Visible = False
		Me.Label55.AutoSize = True
		Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label55.ForeColor = System.Drawing.Color.White
		Me.Label55.Location = New System.Drawing.Point(3, 699)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(39, 14)
		Me.Label55.TabIndex = 258
		Me.Label55.Text = "Файл:"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(937, 713)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label59)
		Me.Controls.Add(Me.Label55)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximizeBox = False
		Me.Name = "Form7"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ZENMETRO - Расчет стоимости строительства надземной части здания - Версия"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame24.ResumeLayout(False)
		Me.Frame19.ResumeLayout(False)
		Me.Frame22.ResumeLayout(False)
		Me.Frame22.PerformLayout()
		Me.Frame25.ResumeLayout(False)
		Me.Frame25.PerformLayout()
		Me.Frame23.ResumeLayout(False)
		Me.Frame23.PerformLayout()
		Me.Frame21.ResumeLayout(False)
		Me.Frame21.PerformLayout()
		Me.Frame20.ResumeLayout(False)
		Me.Frame20.PerformLayout()
		Me.Frame16.ResumeLayout(False)
		Me.Frame16.PerformLayout()
		Me.Frame18.ResumeLayout(False)
		Me.Frame18.PerformLayout()
		Me.Frame17.ResumeLayout(False)
		Me.Frame17.PerformLayout()
		Me.Frame14.ResumeLayout(False)
		Me.Frame15.ResumeLayout(False)
		Me.Frame15.PerformLayout()
		Me.Frame11.ResumeLayout(False)
		Me.Frame13.ResumeLayout(False)
		Me.Frame13.PerformLayout()
		Me.Frame5.ResumeLayout(False)
		Me.Frame12.ResumeLayout(False)
		Me.Frame12.PerformLayout()
		Me.Frame6.ResumeLayout(False)
		Me.Frame6.PerformLayout()
		Me.Frame9.ResumeLayout(False)
		Me.Frame9.PerformLayout()
		Me.Frame10.ResumeLayout(False)
		Me.Frame10.PerformLayout()
		Me.Frame7.ResumeLayout(False)
		Me.Frame7.PerformLayout()
		Me.Frame8.ResumeLayout(False)
		Me.Frame8.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
