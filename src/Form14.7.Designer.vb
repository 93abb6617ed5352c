Partial Class Form14
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
		Me.Frame2.Controls.Add(Label27)
		Me.Frame2.Controls.Add(Label28)
		Me.Frame2.Controls.Add(Label29)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame2.Location = New System.Drawing.Point(9, 519)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(352, 127)
		Me.Frame2.TabIndex = 1
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Дополнительные затраты"
		Me.Command22.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
		Me.Command22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command22.Location = New System.Drawing.Point(9, 96)
		Me.Command22.Name = "Command22"
		Me.Command22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command22.Size = New System.Drawing.Size(70, 22)
		Me.Command22.TabIndex = 218
		Me.Command22.Text = "Все Авто"
		Me.Command22.UseVisualStyleBackColor = False
		Me._Check36_28.AutoSize = True
		Me._Check36_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_28, CType(28, Short))
		Me._Check36_28.Location = New System.Drawing.Point(264, 102)
		Me._Check36_28.Name = "_Check36_28"
		Me._Check36_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_28.Size = New System.Drawing.Size(53, 18)
		Me._Check36_28.TabIndex = 12
		Me._Check36_28.Text = "Авто"
		Me._Check36_28.UseVisualStyleBackColor = False
		Me._Check36_27.AutoSize = True
		Me._Check36_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_27, CType(27, Short))
		Me._Check36_27.Location = New System.Drawing.Point(264, 81)
		Me._Check36_27.Name = "_Check36_27"
		Me._Check36_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_27.Size = New System.Drawing.Size(53, 18)
		Me._Check36_27.TabIndex = 11
		Me._Check36_27.Text = "Авто"
		Me._Check36_27.UseVisualStyleBackColor = False
		Me._Check36_26.AutoSize = True
		Me._Check36_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_26, CType(26, Short))
		Me._Check36_26.Location = New System.Drawing.Point(264, 60)
		Me._Check36_26.Name = "_Check36_26"
		Me._Check36_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_26.Size = New System.Drawing.Size(53, 18)
		Me._Check36_26.TabIndex = 10
		Me._Check36_26.Text = "Авто"
		Me._Check36_26.UseVisualStyleBackColor = False
		Me._Check36_25.AutoSize = True
		Me._Check36_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_25, CType(25, Short))
		Me._Check36_25.Location = New System.Drawing.Point(264, 39)
		Me._Check36_25.Name = "_Check36_25"
		Me._Check36_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_25.Size = New System.Drawing.Size(53, 18)
		Me._Check36_25.TabIndex = 9
		Me._Check36_25.Text = "Авто"
		Me._Check36_25.UseVisualStyleBackColor = False
		Me._Check36_24.AutoSize = True
		Me._Check36_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_24, CType(24, Short))
		Me._Check36_24.Location = New System.Drawing.Point(264, 18)
		Me._Check36_24.Name = "_Check36_24"
		Me._Check36_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_24.Size = New System.Drawing.Size(53, 18)
		Me._Check36_24.TabIndex = 8
		Me._Check36_24.Text = "Авто"
		Me._Check36_24.UseVisualStyleBackColor = False
		Me._Text39_28.AcceptsReturn = True
		Me._Text39_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_28.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_28, CType(28, Short))
		Me._Text39_28.Location = New System.Drawing.Point(204, 99)
		Me._Text39_28.MaxLength = 0
		Me._Text39_28.Name = "_Text39_28"
		Me._Text39_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_28.Size = New System.Drawing.Size(55, 20)
		Me._Text39_28.TabIndex = 7
		Me._Text39_27.AcceptsReturn = True
		Me._Text39_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_27.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_27, CType(27, Short))
		Me._Text39_27.Location = New System.Drawing.Point(204, 78)
		Me._Text39_27.MaxLength = 0
		Me._Text39_27.Name = "_Text39_27"
		Me._Text39_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_27.Size = New System.Drawing.Size(55, 20)
		Me._Text39_27.TabIndex = 6
		Me._Text39_26.AcceptsReturn = True
		Me._Text39_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_26.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_26, CType(26, Short))
		Me._Text39_26.Location = New System.Drawing.Point(204, 57)
		Me._Text39_26.MaxLength = 0
		Me._Text39_26.Name = "_Text39_26"
		Me._Text39_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_26.Size = New System.Drawing.Size(55, 20)
		Me._Text39_26.TabIndex = 5
		Me._Text39_25.AcceptsReturn = True
		Me._Text39_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_25.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_25, CType(25, Short))
		Me._Text39_25.Location = New System.Drawing.Point(204, 36)
		Me._Text39_25.MaxLength = 0
		Me._Text39_25.Name = "_Text39_25"
		Me._Text39_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_25.Size = New System.Drawing.Size(55, 20)
		Me._Text39_25.TabIndex = 4
		Me._Text39_24.AcceptsReturn = True
		Me._Text39_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_24.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_24, CType(24, Short))
		Me._Text39_24.Location = New System.Drawing.Point(204, 15)
		Me._Text39_24.MaxLength = 0
		Me._Text39_24.Name = "_Text39_24"
		Me._Text39_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_24.Size = New System.Drawing.Size(55, 20)
		Me._Text39_24.TabIndex = 3
		Me.Command24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command24.Location = New System.Drawing.Point(321, 21)
		Me.Command24.Name = "Command24"
		Me.Command24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command24.Size = New System.Drawing.Size(22, 97)
		Me.Command24.TabIndex = 2
		Me.Command24.Text = "?"
		Me.Command24.UseVisualStyleBackColor = False
		Me.Label24.AutoSize = True
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.Black
		Me.Label24.Location = New System.Drawing.Point(120, 102)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(68, 14)
		Me.Label24.TabIndex = 17
		Me.Label24.Text = "Прочее, руб"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label25.AutoSize = True
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.Black
		Me.Label25.Location = New System.Drawing.Point(102, 21)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(97, 14)
		Me.Label25.TabIndex = 16
		Me.Label25.Text = "Вывоз мусора, %"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label27.AutoSize = True
		Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.Black
		Me.Label27.Location = New System.Drawing.Point(70, 40)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(125, 14)
		Me.Label27.TabIndex = 15
		Me.Label27.Text = "Зарплата прораба, руб"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label28.AutoSize = True
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label28.ForeColor = System.Drawing.Color.Black
		Me.Label28.Location = New System.Drawing.Point(62, 60)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(143, 14)
		Me.Label28.TabIndex = 14
		Me.Label28.Text = "Транспортные расходы, %"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label29.AutoSize = True
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label29.ForeColor = System.Drawing.Color.Black
		Me.Label29.Location = New System.Drawing.Point(81, 82)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(114, 14)
		Me.Label29.TabIndex = 13
		Me.Label29.Text = "Электроэнергия, руб"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(995, 693)
		Me.Controls.Add(Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form14"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Материалы по кровле, лестницам, дверям, окнам, блоки газо-,пенобетонные и прочие" & _
		" расходы"
		Me.Frame1.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		CType(Me.Check36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text7, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
