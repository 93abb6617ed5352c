Partial Friend Class Form16
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form16))
		Frame11.Controls.Add(_Label35_0)
		Frame11.Controls.Add(_Label36_0)
		Frame11.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Frame11.ForeColor = System.Drawing.Color.White
		Frame11.Location = New System.Drawing.Point(309, 498)
		Frame11.Name = "Frame11"
		Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame11.Size = New System.Drawing.Size(259, 133)
		Frame11.TabIndex = 1
		Frame11.TabStop = False
		Frame11.Text = "Отделка"
		_Text1_3.AcceptsReturn = True
		_Text1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_3, CType(3, Short))
		_Text1_3.Location = New System.Drawing.Point(207, 102)
		_Text1_3.MaxLength = 0
		_Text1_3.Name = "_Text1_3"
		_Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_3.Size = New System.Drawing.Size(40, 20)
		_Text1_3.TabIndex = 6
		_Text1_3.Text = "140"
		_Text1_2.AcceptsReturn = True
		_Text1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_2, CType(2, Short))
		_Text1_2.Location = New System.Drawing.Point(207, 81)
		_Text1_2.MaxLength = 0
		_Text1_2.Name = "_Text1_2"
		_Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_2.Size = New System.Drawing.Size(40, 20)
		_Text1_2.TabIndex = 5
		_Text1_2.Text = "110"
		_Text1_1.AcceptsReturn = True
		_Text1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_1, CType(1, Short))
		_Text1_1.Location = New System.Drawing.Point(207, 60)
		_Text1_1.MaxLength = 0
		_Text1_1.Name = "_Text1_1"
		_Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_1.Size = New System.Drawing.Size(40, 20)
		_Text1_1.TabIndex = 4
		_Text1_1.Text = "80"
		_Text1_0.AcceptsReturn = True
		_Text1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_0, CType(0, Short))
		_Text1_0.Location = New System.Drawing.Point(207, 39)
		_Text1_0.MaxLength = 0
		_Text1_0.Name = "_Text1_0"
		_Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_0.Size = New System.Drawing.Size(40, 20)
		_Text1_0.TabIndex = 3
		_Text1_0.Text = "180"
		_Text1_8.AcceptsReturn = True
		_Text1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		_Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		_Text1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Text1.SetIndex(_Text1_8, CType(8, Short))
		_Text1_8.Location = New System.Drawing.Point(207, 18)
		_Text1_8.MaxLength = 0
		_Text1_8.Name = "_Text1_8"
		_Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Text1_8.Size = New System.Drawing.Size(40, 20)
		_Text1_8.TabIndex = 2
		_Text1_8.Text = "150"
		_Label32_0.AutoSize = True
		_Label32_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Label32_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label32_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Label32_0.ForeColor = System.Drawing.Color.Black
		Label32.SetIndex(_Label32_0, CType(0, Short))
		_Label32_0.Location = New System.Drawing.Point(36, 21)
		_Label32_0.Name = "_Label32_0"
		_Label32_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label32_0.Size = New System.Drawing.Size(160, 14)
		_Label32_0.TabIndex = 11
		_Label32_0.Text = "Черновая штукатурка, руб/м2"
		_Label32_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label33.AutoSize = True
		Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Label33.Cursor = System.Windows.Forms.Cursors.Default
		Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Label33.ForeColor = System.Drawing.Color.Black
		Label33.Location = New System.Drawing.Point(36, 42)
		Label33.Name = "Label33"
		Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label33.Size = New System.Drawing.Size(160, 14)
		Label33.TabIndex = 10
		Label33.Text = "Чистовая штукатурка, руб/м2"
		Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
		_Label34_0.AutoSize = True
		_Label34_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Label34_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label34_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Label34_0.ForeColor = System.Drawing.Color.Black
		Label34.SetIndex(_Label34_0, CType(0, Short))
		_Label34_0.Location = New System.Drawing.Point(36, 63)
		_Label34_0.Name = "_Label34_0"
		_Label34_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label34_0.Size = New System.Drawing.Size(145, 14)
		_Label34_0.TabIndex = 9
		_Label34_0.Text = "Шпаклевание стен, руб/м2"
		_Label34_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		_Label35_0.AutoSize = True
		_Label35_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Label35_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label35_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Label35_0.ForeColor = System.Drawing.Color.Black
		Label35.SetIndex(_Label35_0, CType(0, Short))
		_Label35_0.Location = New System.Drawing.Point(39, 84)
		_Label35_0.Name = "_Label35_0"
		_Label35_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label35_0.Size = New System.Drawing.Size(153, 14)
		_Label35_0.TabIndex = 8
		_Label35_0.Text = "Гипсокартон на клей, руб/м2"
		_Label35_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		_Label36_0.AutoSize = True
		_Label36_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		_Label36_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label36_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		_Label36_0.ForeColor = System.Drawing.Color.Black
		Label36.SetIndex(_Label36_0, CType(0, Short))
		_Label36_0.Location = New System.Drawing.Point(24, 105)
		_Label36_0.Name = "_Label36_0"
		_Label36_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label36_0.Size = New System.Drawing.Size(169, 14)
		_Label36_0.TabIndex = 7
		_Label36_0.Text = "Гипсокартон по каркасу, руб/м2"
		_Label36_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1192, 724)
		Me.Controls.Add(Frame12)
		Me.Controls.Add(Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 33)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form16"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Прайс - Магнитогорск"
		Frame12.ResumeLayout(False)
		Frame13.ResumeLayout(False)
		Frame13.PerformLayout()
		Frame1.ResumeLayout(False)
		Frame10.ResumeLayout(False)
		Frame10.PerformLayout()
		Frame9.ResumeLayout(False)
		Frame9.PerformLayout()
		Frame8.ResumeLayout(False)
		Frame8.PerformLayout()
		Frame7.ResumeLayout(False)
		Frame7.PerformLayout()
		Frame6.ResumeLayout(False)
		Frame6.PerformLayout()
		_Frame5_0.ResumeLayout(False)
		_Frame5_0.PerformLayout()
		Frame4.ResumeLayout(False)
		Frame4.PerformLayout()
		Frame3.ResumeLayout(False)
		Frame3.PerformLayout()
		Frame2.ResumeLayout(False)
		Frame2.PerformLayout()
		Frame11.ResumeLayout(False)
		Frame11.PerformLayout()
		CType(Frame5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(T1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Text1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Text37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Text7, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
