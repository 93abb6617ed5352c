Partial Class Form7
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._Check2_37.TabIndex = 199
        Me._Check2_37.Text = "Принять деревяные автоматически"
        Me._Check2_37.UseVisualStyleBackColor = False
        Me.Command50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command50.Location = New System.Drawing.Point(243, 33)
        Me.Command50.Name = "Command50"
        Me.Command50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command50.Size = New System.Drawing.Size(22, 19)
        Me.Command50.TabIndex = 193
        Me.Command50.Text = "?"
        Me.Command50.UseVisualStyleBackColor = False
        Me._Check2_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_38.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_38, CType(38, Short))
        Me._Check2_38.Location = New System.Drawing.Point(9, 33)
        Me._Check2_38.Name = "_Check2_38"
        Me._Check2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_38.Size = New System.Drawing.Size(103, 19)
        Me._Check2_38.TabIndex = 192
        Me._Check2_38.Text = "Металлические"
        Me._Check2_38.UseVisualStyleBackColor = False
        Me._Text1_43.AcceptsReturn = True
        Me._Text1_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_43, CType(43, Short))
        Me._Text1_43.Location = New System.Drawing.Point(192, 33)
        Me._Text1_43.MaxLength = 0
        Me._Text1_43.Name = "_Text1_43"
        Me._Text1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_43.Size = New System.Drawing.Size(40, 20)
        Me._Text1_43.TabIndex = 191
        Me._Text1_41.AcceptsReturn = True
        Me._Text1_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_41, CType(41, Short))
        Me._Text1_41.Location = New System.Drawing.Point(192, 15)
        Me._Text1_41.MaxLength = 0
        Me._Text1_41.Name = "_Text1_41"
        Me._Text1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_41.Size = New System.Drawing.Size(40, 20)
        Me._Text1_41.TabIndex = 190
        Me._Check2_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_36.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_36, CType(36, Short))
        Me._Check2_36.Location = New System.Drawing.Point(12, 15)
        Me._Check2_36.Name = "_Check2_36"
        Me._Check2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_36.Size = New System.Drawing.Size(100, 19)
        Me._Check2_36.TabIndex = 189
        Me._Check2_36.Text = "Деревянные"
        Me._Check2_36.UseVisualStyleBackColor = False
        Me.Command48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command48.Location = New System.Drawing.Point(243, 15)
        Me.Command48.Name = "Command48"
        Me.Command48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command48.Size = New System.Drawing.Size(22, 19)
        Me.Command48.TabIndex = 188
        Me.Command48.Text = "?"
        Me.Command48.UseVisualStyleBackColor = False
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(144, 36)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(52, 14)
        Me.Label44.TabIndex = 195
        Me.Label44.Text = "Вес (кг)="
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(120, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(73, 14)
        Me.Label42.TabIndex = 194
        Me.Label42.Text = "Объем (м3)="
        Me.Frame16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame16.Controls.Add(Me.Command61)
        Me.Frame16.Controls.Add(Me._Text1_47)
        Me.Frame16.Controls.Add(Me.Check1)
        Me.Frame16.Controls.Add(Me.Frame18)
        Me.Frame16.Controls.Add(Me.Frame17)
        Me.Frame16.Controls.Add(Me.Label48)
        Me.Frame16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame16.Location = New System.Drawing.Point(618, 9)
        Me.Frame16.Name = "Frame16"
        Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame16.Size = New System.Drawing.Size(298, 217)
        Me.Frame16.TabIndex = 156
        Me.Frame16.TabStop = False
        Me.Frame16.Text = "Каркас"
        Me.Command61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command61.Location = New System.Drawing.Point(264, 189)
        Me.Command61.Name = "Command61"
        Me.Command61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command61.Size = New System.Drawing.Size(22, 19)
        Me.Command61.TabIndex = 233
        Me.Command61.Text = "?"
        Me.Command61.UseVisualStyleBackColor = False
        Me._Text1_47.AcceptsReturn = True
        Me._Text1_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_47, CType(47, Short))
        Me._Text1_47.Location = New System.Drawing.Point(165, 189)
        Me._Text1_47.MaxLength = 0
        Me._Text1_47.Name = "_Text1_47"
        Me._Text1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_47.Size = New System.Drawing.Size(43, 20)
        Me._Text1_47.TabIndex = 232
        Me.Check1.AutoSize = True
        Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(213, 189)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(53, 18)
        Me.Check1.TabIndex = 231
        Me.Check1.Text = "Авто"
        Me.Check1.UseVisualStyleBackColor = False
        Me.Frame18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame18.Controls.Add(Me.Command47)
        Me.Frame18.Controls.Add(Me._Check2_35)
        Me.Frame18.Controls.Add(Me._Text1_40)
        Me.Frame18.Controls.Add(Me._Text1_39)
        Me.Frame18.Controls.Add(Me._Check2_30)
        Me.Frame18.Controls.Add(Me.Command42)
        Me.Frame18.Controls.Add(Me._Text1_33)
        Me.Frame18.Controls.Add(Me._Check2_27)
        Me.Frame18.Controls.Add(Me.Command39)
        Me.Frame18.Controls.Add(Me.Label41)
        Me.Frame18.Controls.Add(Me.Label40)
        Me.Frame18.Controls.Add(Me.Label34)
        Me.Frame18.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame18.ForeColor = System.Drawing.Color.White
        Me.Frame18.Location = New System.Drawing.Point(9, 102)
        Me.Frame18.Name = "Frame18"
        Me.Frame18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame18.Size = New System.Drawing.Size(280, 82)
        Me.Frame18.TabIndex = 173
        Me.Frame18.TabStop = False
        Me.Frame18.Text = "Ригели"
        Me.Command47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command47.Location = New System.Drawing.Point(243, 15)
        Me.Command47.Name = "Command47"
        Me.Command47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command47.Size = New System.Drawing.Size(22, 19)
        Me.Command47.TabIndex = 184
        Me.Command47.Text = "?"
        Me.Command47.UseVisualStyleBackColor = False
        Me._Check2_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_35.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_35, CType(35, Short))
        Me._Check2_35.Location = New System.Drawing.Point(12, 15)
        Me._Check2_35.Name = "_Check2_35"
        Me._Check2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_35.Size = New System.Drawing.Size(100, 19)
        Me._Check2_35.TabIndex = 183
        Me._Check2_35.Text = "Сборные ж/б"
        Me._Check2_35.UseVisualStyleBackColor = False
        Me._Text1_40.AcceptsReturn = True
        Me._Text1_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_40, CType(40, Short))
        Me._Text1_40.Location = New System.Drawing.Point(192, 15)
        Me._Text1_40.MaxLength = 0
        Me._Text1_40.Name = "_Text1_40"
        Me._Text1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_40.Size = New System.Drawing.Size(40, 20)
        Me._Text1_40.TabIndex = 182
        Me._Text1_39.AcceptsReturn = True
        Me._Text1_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_39, CType(39, Short))
        Me._Text1_39.Location = New System.Drawing.Point(192, 33)
        Me._Text1_39.MaxLength = 0
        Me._Text1_39.Name = "_Text1_39"
        Me._Text1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_39.Size = New System.Drawing.Size(40, 20)
        Me._Text1_39.TabIndex = 179
        Me._Check2_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_30.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_30, CType(30, Short))
        Me._Check2_30.Location = New System.Drawing.Point(12, 33)
        Me._Check2_30.Name = "_Check2_30"
        Me._Check2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_30.Size = New System.Drawing.Size(100, 19)
        Me._Check2_30.TabIndex = 178
        Me._Check2_30.Text = "Монолитные"
        Me._Check2_30.UseVisualStyleBackColor = False
        Me.Command42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command42.Location = New System.Drawing.Point(243, 33)
        Me.Command42.Name = "Command42"
        Me.Command42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command42.Size = New System.Drawing.Size(22, 19)
        Me.Command42.TabIndex = 177
        Me.Command42.Text = "?"
        Me.Command42.UseVisualStyleBackColor = False
        Me._Text1_33.AcceptsReturn = True
        Me._Text1_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_33, CType(33, Short))
        Me._Text1_33.Location = New System.Drawing.Point(192, 51)
        Me._Text1_33.MaxLength = 0
        Me._Text1_33.Name = "_Text1_33"
        Me._Text1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_33.Size = New System.Drawing.Size(40, 20)
        Me._Text1_33.TabIndex = 176
        Me._Check2_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_27.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_27, CType(27, Short))
        Me._Check2_27.Location = New System.Drawing.Point(9, 51)
        Me._Check2_27.Name = "_Check2_27"
        Me._Check2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_27.Size = New System.Drawing.Size(103, 19)
        Me._Check2_27.TabIndex = 175
        Me._Check2_27.Text = "Металлические"
        Me._Check2_27.UseVisualStyleBackColor = False
        Me.Command39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command39.Location = New System.Drawing.Point(243, 51)
        Me.Command39.Name = "Command39"
        Me.Command39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command39.Size = New System.Drawing.Size(22, 19)
        Me.Command39.TabIndex = 174
        Me.Command39.Text = "?"
        Me.Command39.UseVisualStyleBackColor = False
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(120, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(73, 14)
        Me.Label41.TabIndex = 185
        Me.Label41.Text = "Объем (м3)="
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(120, 36)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(73, 14)
        Me.Label40.TabIndex = 181
        Me.Label40.Text = "Объем (м3)="
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(144, 54)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(49, 14)
        Me.Label34.TabIndex = 180
        Me.Label34.Text = "Вес (т)="
        Me.Frame17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame17.Controls.Add(Me.Command43)
        Me.Frame17.Controls.Add(Me._Check2_31)
        Me.Frame17.Controls.Add(Me._Text1_34)
        Me.Frame17.Controls.Add(Me.Command44)
        Me.Frame17.Controls.Add(Me._Check2_32)
        Me.Frame17.Controls.Add(Me._Text1_37)
        Me.Frame17.Controls.Add(Me._Text1_38)
        Me.Frame17.Controls.Add(Me._Check2_33)
        Me.Frame17.Controls.Add(Me.Command45)
        Me.Frame17.Controls.Add(Me.Label35)
        Me.Frame17.Controls.Add(Me.Label38)
        Me.Frame17.Controls.Add(Me.Label39)
        Me.Frame17.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame17.ForeColor = System.Drawing.Color.White
        Me.Frame17.Location = New System.Drawing.Point(9, 18)
        Me.Frame17.Name = "Frame17"
        Me.Frame17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame17.Size = New System.Drawing.Size(280, 82)
        Me.Frame17.TabIndex = 160
        Me.Frame17.TabStop = False
        Me.Frame17.Text = "Колонны"
        Me.Command43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command43.Location = New System.Drawing.Point(243, 51)
        Me.Command43.Name = "Command43"
        Me.Command43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command43.Size = New System.Drawing.Size(22, 19)
        Me.Command43.TabIndex = 169
        Me.Command43.Text = "?"
        Me.Command43.UseVisualStyleBackColor = False
        Me._Check2_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_31.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_31, CType(31, Short))
        Me._Check2_31.Location = New System.Drawing.Point(9, 51)
        Me._Check2_31.Name = "_Check2_31"
        Me._Check2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_31.Size = New System.Drawing.Size(103, 19)
        Me._Check2_31.TabIndex = 168
        Me._Check2_31.Text = "Металлические"
        Me._Check2_31.UseVisualStyleBackColor = False
        Me._Text1_34.AcceptsReturn = True
        Me._Text1_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_34, CType(34, Short))
        Me._Text1_34.Location = New System.Drawing.Point(192, 51)
        Me._Text1_34.MaxLength = 0
        Me._Text1_34.Name = "_Text1_34"
        Me._Text1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_34.Size = New System.Drawing.Size(40, 20)
        Me._Text1_34.TabIndex = 167
        Me.Command44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command44.Location = New System.Drawing.Point(243, 33)
        Me.Command44.Name = "Command44"
        Me.Command44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command44.Size = New System.Drawing.Size(22, 19)
        Me.Command44.TabIndex = 166
        Me.Command44.Text = "?"
        Me.Command44.UseVisualStyleBackColor = False
        Me._Check2_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_32.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_32, CType(32, Short))
        Me._Check2_32.Location = New System.Drawing.Point(12, 33)
        Me._Check2_32.Name = "_Check2_32"
        Me._Check2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_32.Size = New System.Drawing.Size(100, 19)
        Me._Check2_32.TabIndex = 165
        Me._Check2_32.Text = "Монолитные"
        Me._Check2_32.UseVisualStyleBackColor = False
        Me._Text1_37.AcceptsReturn = True
        Me._Text1_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_37, CType(37, Short))
        Me._Text1_37.Location = New System.Drawing.Point(192, 33)
        Me._Text1_37.MaxLength = 0
        Me._Text1_37.Name = "_Text1_37"
        Me._Text1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_37.Size = New System.Drawing.Size(40, 20)
        Me._Text1_37.TabIndex = 164
        Me._Text1_38.AcceptsReturn = True
        Me._Text1_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_38, CType(38, Short))
        Me._Text1_38.Location = New System.Drawing.Point(192, 15)
        Me._Text1_38.MaxLength = 0
        Me._Text1_38.Name = "_Text1_38"
        Me._Text1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_38.Size = New System.Drawing.Size(40, 20)
        Me._Text1_38.TabIndex = 163
        Me._Check2_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_33.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_33, CType(33, Short))
        Me._Check2_33.Location = New System.Drawing.Point(12, 15)
        Me._Check2_33.Name = "_Check2_33"
        Me._Check2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_33.Size = New System.Drawing.Size(100, 19)
        Me._Check2_33.TabIndex = 162
        Me._Check2_33.Text = "Кирпичные"
        Me._Check2_33.UseVisualStyleBackColor = False
        Me.Command45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command45.Location = New System.Drawing.Point(243, 15)
        Me.Command45.Name = "Command45"
        Me.Command45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command45.Size = New System.Drawing.Size(22, 19)
        Me.Command45.TabIndex = 161
        Me.Command45.Text = "?"
        Me.Command45.UseVisualStyleBackColor = False
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(144, 54)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(49, 14)
        Me.Label35.TabIndex = 172
        Me.Label35.Text = "Вес (т)="
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(120, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(73, 14)
        Me.Label38.TabIndex = 171
        Me.Label38.Text = "Объем (м3)="
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(120, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(73, 14)
        Me.Label39.TabIndex = 170
        Me.Label39.Text = "Объем (м3)="
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(9, 192)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(150, 14)
        Me.Label48.TabIndex = 234
        Me.Label48.Text = "Общий расход арматуры, кг"
        Me.Frame14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame14.Controls.Add(Me.Frame15)
        Me.Frame14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame14.Location = New System.Drawing.Point(9, 537)
        Me.Frame14.Name = "Frame14"
        Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame14.Size = New System.Drawing.Size(298, 118)
        Me.Frame14.TabIndex = 144
        Me.Frame14.TabStop = False
        Me.Frame14.Text = "Перемычки"
        Me.Frame15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame15.Controls.Add(Me._Check2_26)
        Me.Frame15.Controls.Add(Me.Command41)
        Me.Frame15.Controls.Add(Me._Check2_29)
        Me.Frame15.Controls.Add(Me._Text1_36)
        Me.Frame15.Controls.Add(Me._Text1_35)
        Me.Frame15.Controls.Add(Me._Check2_28)
        Me.Frame15.Controls.Add(Me.Command40)
        Me.Frame15.Controls.Add(Me._Check2_25)
        Me.Frame15.Controls.Add(Me.Label37)
        Me.Frame15.Controls.Add(Me.Label36)
        Me.Frame15.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame15.ForeColor = System.Drawing.Color.White
        Me.Frame15.Location = New System.Drawing.Point(9, 15)
        Me.Frame15.Name = "Frame15"
        Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame15.Size = New System.Drawing.Size(280, 94)
        Me.Frame15.TabIndex = 145
        Me.Frame15.TabStop = False
        Me.Frame15.Text = "Конструкция"
        Me._Check2_26.AutoSize = True
        Me._Check2_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_26.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_26, CType(26, Short))
        Me._Check2_26.Location = New System.Drawing.Point(3, 69)
        Me._Check2_26.Name = "_Check2_26"
        Me._Check2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_26.Size = New System.Drawing.Size(217, 18)
        Me._Check2_26.TabIndex = 155
        Me._Check2_26.Text = "Принять мет. перемычки автоматич."
        Me._Check2_26.UseVisualStyleBackColor = False
        Me.Command41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command41.Location = New System.Drawing.Point(243, 15)
        Me.Command41.Name = "Command41"
        Me.Command41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command41.Size = New System.Drawing.Size(22, 19)
        Me.Command41.TabIndex = 152
        Me.Command41.Text = "?"
        Me.Command41.UseVisualStyleBackColor = False
        Me._Check2_29.AutoSize = True
        Me._Check2_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_29.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_29, CType(29, Short))
        Me._Check2_29.Location = New System.Drawing.Point(12, 15)
        Me._Check2_29.Name = "_Check2_29"
        Me._Check2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_29.Size = New System.Drawing.Size(91, 18)
        Me._Check2_29.TabIndex = 151
        Me._Check2_29.Text = "Сборные ж/б"
        Me._Check2_29.UseVisualStyleBackColor = False
        Me._Text1_36.AcceptsReturn = True
        Me._Text1_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_36, CType(36, Short))
        Me._Text1_36.Location = New System.Drawing.Point(192, 15)
        Me._Text1_36.MaxLength = 0
        Me._Text1_36.Name = "_Text1_36"
        Me._Text1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_36.Size = New System.Drawing.Size(40, 20)
        Me._Text1_36.TabIndex = 150
        Me._Text1_35.AcceptsReturn = True
        Me._Text1_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_35, CType(35, Short))
        Me._Text1_35.Location = New System.Drawing.Point(192, 33)
        Me._Text1_35.MaxLength = 0
        Me._Text1_35.Name = "_Text1_35"
        Me._Text1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_35.Size = New System.Drawing.Size(40, 20)
        Me._Text1_35.TabIndex = 149
        Me._Check2_28.AutoSize = True
        Me._Check2_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_28.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_28, CType(28, Short))
        Me._Check2_28.Location = New System.Drawing.Point(6, 33)
        Me._Check2_28.Name = "_Check2_28"
        Me._Check2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_28.Size = New System.Drawing.Size(105, 18)
        Me._Check2_28.TabIndex = 148
        Me._Check2_28.Text = "Металлические"
        Me._Check2_28.UseVisualStyleBackColor = False
        Me.Command40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command40.Location = New System.Drawing.Point(243, 33)
        Me.Command40.Name = "Command40"
        Me.Command40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command40.Size = New System.Drawing.Size(22, 19)
        Me.Command40.TabIndex = 147
        Me.Command40.Text = "?"
        Me.Command40.UseVisualStyleBackColor = False
        Me._Check2_25.AutoSize = True
        Me._Check2_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_25.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_25, CType(25, Short))
        Me._Check2_25.Location = New System.Drawing.Point(8, 53)
        Me._Check2_25.Name = "_Check2_25"
        Me._Check2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_25.Size = New System.Drawing.Size(212, 18)
        Me._Check2_25.TabIndex = 146
        Me._Check2_25.Text = "Принять ж/б перемычки автоматич."
        Me._Check2_25.UseVisualStyleBackColor = False
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(114, 18)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(73, 14)
        Me.Label37.TabIndex = 154
        Me.Label37.Text = "Объем (м3)="
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(138, 36)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(52, 14)
        Me.Label36.TabIndex = 153
        Me.Label36.Text = "Вес (кг)="
        Me.Frame11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame11.Controls.Add(Me.Frame13)
        Me.Frame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame11.Location = New System.Drawing.Point(9, 354)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(298, 181)
        Me.Frame11.TabIndex = 125
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "Перекрытие"
        Me.Frame13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame13.Controls.Add(Me._Text1_32)
        Me.Frame13.Controls.Add(Me._Text1_52)
        Me.Frame13.Controls.Add(Me.Command68)
        Me.Frame13.Controls.Add(Me._Text1_51)
        Me.Frame13.Controls.Add(Me.Check3)
        Me.Frame13.Controls.Add(Me.Command46)
        Me.Frame13.Controls.Add(Me._Check2_34)
        Me.Frame13.Controls.Add(Me.Command34)
        Me.Frame13.Controls.Add(Me._Check2_24)
        Me.Frame13.Controls.Add(Me.Command29)
        Me.Frame13.Controls.Add(Me._Check2_23)
        Me.Frame13.Controls.Add(Me.Command28)
        Me.Frame13.Controls.Add(Me._Check2_22)
        Me.Frame13.Controls.Add(Me._Text1_31)
        Me.Frame13.Controls.Add(Me.Command10)
        Me.Frame13.Controls.Add(Me._Check2_17)
        Me.Frame13.Controls.Add(Me._Text1_5)
        Me.Frame13.Controls.Add(Me._Text1_4)
        Me.Frame13.Controls.Add(Me._Check2_16)
        Me.Frame13.Controls.Add(Me.Command9)
        Me.Frame13.Controls.Add(Me.Label51)
        Me.Frame13.Controls.Add(Me.Label53)
        Me.Frame13.Controls.Add(Me.Label33)
        Me.Frame13.Controls.Add(Me.Label32)
        Me.Frame13.Controls.Add(Me.Label6)
        Me.Frame13.Controls.Add(Me.Label5)
        Me.Frame13.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame13.ForeColor = System.Drawing.Color.White
        Me.Frame13.Location = New System.Drawing.Point(9, 18)
        Me.Frame13.Name = "Frame13"
        Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame13.Size = New System.Drawing.Size(280, 154)
        Me.Frame13.TabIndex = 126
        Me.Frame13.TabStop = False
        Me.Frame13.Text = "Конструкция"
        Me._Text1_32.AcceptsReturn = True
        Me._Text1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_32, CType(32, Short))
        Me._Text1_32.Location = New System.Drawing.Point(180, 69)
        Me._Text1_32.MaxLength = 0
        Me._Text1_32.Name = "_Text1_32"
        Me._Text1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_32.Size = New System.Drawing.Size(52, 20)
        Me._Text1_32.TabIndex = 257
        Me._Text1_52.AcceptsReturn = True
        Me._Text1_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_52, CType(52, Short))
        Me._Text1_52.Location = New System.Drawing.Point(201, 33)
        Me._Text1_52.MaxLength = 0
        Me._Text1_52.Name = "_Text1_52"
        Me._Text1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_52.Size = New System.Drawing.Size(31, 20)
        Me._Text1_52.TabIndex = 255
        Me.Command68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command68.Location = New System.Drawing.Point(243, 126)
        Me.Command68.Name = "Command68"
        Me.Command68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command68.Size = New System.Drawing.Size(22, 22)
        Me.Command68.TabIndex = 242
        Me.Command68.Text = "?"
        Me.Command68.UseVisualStyleBackColor = False
        Me._Text1_51.AcceptsReturn = True
        Me._Text1_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_51, CType(51, Short))
        Me._Text1_51.Location = New System.Drawing.Point(156, 126)
        Me._Text1_51.MaxLength = 0
        Me._Text1_51.Name = "_Text1_51"
        Me._Text1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_51.Size = New System.Drawing.Size(31, 20)
        Me._Text1_51.TabIndex = 241
        Me.Check3.AutoSize = True
        Me.Check3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(192, 129)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(53, 18)
        Me.Check3.TabIndex = 240
        Me.Check3.Text = "Авто"
        Me.Check3.UseVisualStyleBackColor = False
        Me.Command46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command46.Location = New System.Drawing.Point(243, 108)
        Me.Command46.Name = "Command46"
        Me.Command46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command46.Size = New System.Drawing.Size(22, 19)
        Me.Command46.TabIndex = 158
        Me.Command46.Text = "?"
        Me.Command46.UseVisualStyleBackColor = False
        Me._Check2_34.AutoSize = True
        Me._Check2_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_34.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_34, CType(34, Short))
        Me._Check2_34.Location = New System.Drawing.Point(90, 108)
        Me._Check2_34.Name = "_Check2_34"
        Me._Check2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_34.Size = New System.Drawing.Size(144, 18)
        Me._Check2_34.TabIndex = 157
        Me._Check2_34.Text = "Монолит по профлисту"
        Me._Check2_34.UseVisualStyleBackColor = False
        Me.Command34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command34.Location = New System.Drawing.Point(243, 90)
        Me.Command34.Name = "Command34"
        Me.Command34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command34.Size = New System.Drawing.Size(22, 19)
        Me.Command34.TabIndex = 143
        Me.Command34.Text = "?"
        Me.Command34.UseVisualStyleBackColor = False
        Me._Check2_24.AutoSize = True
        Me._Check2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_24.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_24, CType(24, Short))
        Me._Check2_24.Location = New System.Drawing.Point(18, 90)
        Me._Check2_24.Name = "_Check2_24"
        Me._Check2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_24.Size = New System.Drawing.Size(214, 18)
        Me._Check2_24.TabIndex = 142
        Me._Check2_24.Text = "Мет.балки и ж/б прогоны автоматич."
        Me._Check2_24.UseVisualStyleBackColor = False
        Me.Command29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command29.Location = New System.Drawing.Point(243, 69)
        Me.Command29.Name = "Command29"
        Me.Command29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command29.Size = New System.Drawing.Size(22, 19)
        Me.Command29.TabIndex = 140
        Me.Command29.Text = "?"
        Me.Command29.UseVisualStyleBackColor = False
        Me._Check2_23.AutoSize = True
        Me._Check2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_23.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_23, CType(23, Short))
        Me._Check2_23.Location = New System.Drawing.Point(9, 69)
        Me._Check2_23.Name = "_Check2_23"
        Me._Check2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_23.Size = New System.Drawing.Size(97, 18)
        Me._Check2_23.TabIndex = 139
        Me._Check2_23.Text = "Балки металл"
        Me._Check2_23.UseVisualStyleBackColor = False
        Me.Command28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command28.Location = New System.Drawing.Point(243, 51)
        Me.Command28.Name = "Command28"
        Me.Command28.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region 
End Class
