<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command13 As System.Windows.Forms.Button
	Public WithEvents _Text39_28 As System.Windows.Forms.TextBox
	Public WithEvents _Text39_27 As System.Windows.Forms.TextBox
	Public WithEvents _Text39_26 As System.Windows.Forms.TextBox
	Public WithEvents _Text39_25 As System.Windows.Forms.TextBox
	Public WithEvents _Text39_24 As System.Windows.Forms.TextBox
	Public WithEvents Command22 As System.Windows.Forms.Button
	Public WithEvents Command21 As System.Windows.Forms.Button
	Public WithEvents Command20 As System.Windows.Forms.Button
	Public WithEvents Command24 As System.Windows.Forms.Button
	Public WithEvents _Label24_2 As System.Windows.Forms.Label
	Public WithEvents Label60 As System.Windows.Forms.Label
	Public WithEvents Label61 As System.Windows.Forms.Label
	Public WithEvents Label65 As System.Windows.Forms.Label
	Public WithEvents Label66 As System.Windows.Forms.Label
	Public WithEvents Frame14 As System.Windows.Forms.GroupBox
	Public WithEvents Label24 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Text39 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command13 = New System.Windows.Forms.Button
		Me.Frame14 = New System.Windows.Forms.GroupBox
		Me._Text39_28 = New System.Windows.Forms.TextBox
		Me._Text39_27 = New System.Windows.Forms.TextBox
		Me._Text39_26 = New System.Windows.Forms.TextBox
		Me._Text39_25 = New System.Windows.Forms.TextBox
		Me._Text39_24 = New System.Windows.Forms.TextBox
		Me.Command22 = New System.Windows.Forms.Button
		Me.Command21 = New System.Windows.Forms.Button
		Me.Command20 = New System.Windows.Forms.Button
		Me.Command24 = New System.Windows.Forms.Button
		Me._Label24_2 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label65 = New System.Windows.Forms.Label
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label24 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Text39 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Frame14.SuspendLayout()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text39, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Command13.BackColor = System.Drawing.Color.Red
		Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command13.Location = New System.Drawing.Point(12, 119)
		Me.Command13.Name = "Command13"
		Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command13.Size = New System.Drawing.Size(116, 26)
		Me.Command13.TabIndex = 15
		Me.Command13.Text = "Закрыть окно"
		Me.Command13.UseVisualStyleBackColor = False
		Me.Frame14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame14.Controls.Add(Me._Text39_28)
		Me.Frame14.Controls.Add(Me._Text39_27)
		Me.Frame14.Controls.Add(Me._Text39_26)
		Me.Frame14.Controls.Add(Me._Text39_25)
		Me.Frame14.Controls.Add(Me._Text39_24)
		Me.Frame14.Controls.Add(Me.Command22)
		Me.Frame14.Controls.Add(Me.Command21)
		Me.Frame14.Controls.Add(Me.Command20)
		Me.Frame14.Controls.Add(Me.Command24)
		Me.Frame14.Controls.Add(Me._Label24_2)
		Me.Frame14.Controls.Add(Me.Label60)
		Me.Frame14.Controls.Add(Me.Label61)
		Me.Frame14.Controls.Add(Me.Label65)
		Me.Frame14.Controls.Add(Me.Label66)
		Me.Frame14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame14.Location = New System.Drawing.Point(6, 0)
		Me.Frame14.Name = "Frame14"
		Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame14.Size = New System.Drawing.Size(271, 151)
		Me.Frame14.TabIndex = 0
		Me.Frame14.TabStop = False
		Me.Frame14.Text = "Дополнительные затраты"
		Me._Text39_28.AcceptsReturn = True
		Me._Text39_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_28.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_28, CType(28, Short))
		Me._Text39_28.Location = New System.Drawing.Point(177, 99)
		Me._Text39_28.MaxLength = 0
		Me._Text39_28.Name = "_Text39_28"
		Me._Text39_28.ReadOnly = True
		Me._Text39_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_28.Size = New System.Drawing.Size(55, 21)
		Me._Text39_28.TabIndex = 9
		Me._Text39_28.Text = "15000"
		Me._Text39_27.AcceptsReturn = True
		Me._Text39_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_27.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_27, CType(27, Short))
		Me._Text39_27.Location = New System.Drawing.Point(177, 78)
		Me._Text39_27.MaxLength = 0
		Me._Text39_27.Name = "_Text39_27"
		Me._Text39_27.ReadOnly = True
		Me._Text39_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_27.Size = New System.Drawing.Size(55, 21)
		Me._Text39_27.TabIndex = 8
		Me._Text39_27.Text = "3000"
		Me._Text39_26.AcceptsReturn = True
		Me._Text39_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_26.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_26, CType(26, Short))
		Me._Text39_26.Location = New System.Drawing.Point(177, 57)
		Me._Text39_26.MaxLength = 0
		Me._Text39_26.Name = "_Text39_26"
		Me._Text39_26.ReadOnly = True
		Me._Text39_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_26.Size = New System.Drawing.Size(55, 21)
		Me._Text39_26.TabIndex = 7
		Me._Text39_26.Text = "5"
		Me._Text39_25.AcceptsReturn = True
		Me._Text39_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_25.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_25, CType(25, Short))
		Me._Text39_25.Location = New System.Drawing.Point(177, 36)
		Me._Text39_25.MaxLength = 0
		Me._Text39_25.Name = "_Text39_25"
		Me._Text39_25.ReadOnly = True
		Me._Text39_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_25.Size = New System.Drawing.Size(55, 21)
		Me._Text39_25.TabIndex = 6
		Me._Text39_25.Text = "60000"
		Me._Text39_24.AcceptsReturn = True
		Me._Text39_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text39_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text39_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text39_24.ForeColor = System.Drawing.Color.Black
		Me.Text39.SetIndex(Me._Text39_24, CType(24, Short))
		Me._Text39_24.Location = New System.Drawing.Point(177, 15)
		Me._Text39_24.MaxLength = 0
		Me._Text39_24.Name = "_Text39_24"
		Me._Text39_24.ReadOnly = True
		Me._Text39_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text39_24.Size = New System.Drawing.Size(55, 21)
		Me._Text39_24.TabIndex = 5
		Me._Text39_24.Text = "5"
		Me.Command22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command22.Location = New System.Drawing.Point(240, 15)
		Me.Command22.Name = "Command22"
		Me.Command22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command22.Size = New System.Drawing.Size(22, 22)
		Me.Command22.TabIndex = 4
		Me.Command22.Text = "?"
		Me.Command22.UseVisualStyleBackColor = False
		Me.Command21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command21.Location = New System.Drawing.Point(240, 57)
		Me.Command21.Name = "Command21"
		Me.Command21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command21.Size = New System.Drawing.Size(22, 22)
		Me.Command21.TabIndex = 3
		Me.Command21.Text = "?"
		Me.Command21.UseVisualStyleBackColor = False
		Me.Command20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command20.Location = New System.Drawing.Point(240, 36)
		Me.Command20.Name = "Command20"
		Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command20.Size = New System.Drawing.Size(22, 22)
		Me.Command20.TabIndex = 2
		Me.Command20.Text = "?"
		Me.Command20.UseVisualStyleBackColor = False
		Me.Command24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command24.Location = New System.Drawing.Point(240, 78)
		Me.Command24.Name = "Command24"
		Me.Command24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command24.Size = New System.Drawing.Size(22, 43)
		Me.Command24.TabIndex = 1
		Me.Command24.Text = "?"
		Me.Command24.UseVisualStyleBackColor = False
		Me._Label24_2.AutoSize = True
		Me._Label24_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Label24_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label24_2.ForeColor = System.Drawing.Color.Black
		Me.Label24.SetIndex(Me._Label24_2, CType(2, Short))
		Me._Label24_2.Location = New System.Drawing.Point(103, 102)
		Me._Label24_2.Name = "_Label24_2"
		Me._Label24_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label24_2.Size = New System.Drawing.Size(68, 14)
		Me._Label24_2.TabIndex = 14
		Me._Label24_2.Text = "Прочее, руб"
		Me._Label24_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label60.AutoSize = True
		Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label60.ForeColor = System.Drawing.Color.Black
		Me.Label60.Location = New System.Drawing.Point(78, 18)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(94, 14)
		Me.Label60.TabIndex = 13
		Me.Label60.Text = "Вывоз мусора,%"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label61.AutoSize = True
		Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label61.ForeColor = System.Drawing.Color.Black
		Me.Label61.Location = New System.Drawing.Point(46, 40)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(125, 14)
		Me.Label61.TabIndex = 12
		Me.Label61.Text = "Зарплата прораба, руб"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label65.AutoSize = True
		Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label65.ForeColor = System.Drawing.Color.Black
		Me.Label65.Location = New System.Drawing.Point(29, 60)
		Me.Label65.Name = "Label65"
		Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label65.Size = New System.Drawing.Size(143, 14)
		Me.Label65.TabIndex = 11
		Me.Label65.Text = "Транспортные расходы, %"
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label66.AutoSize = True
		Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label66.ForeColor = System.Drawing.Color.Black
		Me.Label66.Location = New System.Drawing.Point(57, 81)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(114, 14)
		Me.Label66.TabIndex = 10
		Me.Label66.Text = "Электроэнергия, руб"
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(285, 158)
		Me.Controls.Add(Me.Command13)
		Me.Controls.Add(Me.Frame14)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 33)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form17"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Прайс - Магнитогорск"
		Me.Frame14.ResumeLayout(False)
		Me.Frame14.PerformLayout()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text39, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
