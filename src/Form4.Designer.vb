<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
	Public WithEvents Command13 As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Text28 As System.Windows.Forms.TextBox
	Public WithEvents Text27 As System.Windows.Forms.TextBox
	Public WithEvents Text26 As System.Windows.Forms.TextBox
	Public WithEvents Text25 As System.Windows.Forms.TextBox
	Public WithEvents Text24 As System.Windows.Forms.TextBox
	Public WithEvents Text23 As System.Windows.Forms.TextBox
	Public WithEvents Text22 As System.Windows.Forms.TextBox
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.Command13 = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Text28 = New System.Windows.Forms.TextBox
		Me.Label28 = New System.Windows.Forms.Label
		Me.Text27 = New System.Windows.Forms.TextBox
		Me.Label27 = New System.Windows.Forms.Label
		Me.Text26 = New System.Windows.Forms.TextBox
		Me.Label26 = New System.Windows.Forms.Label
		Me.Text25 = New System.Windows.Forms.TextBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.Text24 = New System.Windows.Forms.TextBox
		Me.Label24 = New System.Windows.Forms.Label
		Me.Text23 = New System.Windows.Forms.TextBox
		Me.Label23 = New System.Windows.Forms.Label
		Me.Text22 = New System.Windows.Forms.TextBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.Command13.BackColor = System.Drawing.Color.Red
		Me.Command13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command13.Location = New System.Drawing.Point(12, 182)
		Me.Command13.Name = "Command13"
		Me.Command13.Size = New System.Drawing.Size(116, 26)
		Me.Command13.TabIndex = 1
		Me.Command13.Text = "Закрыть окно"
		Me.Command13.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Text28)
		Me.Frame1.Controls.Add(Me.Label28)
		Me.Frame1.Controls.Add(Me.Text27)
		Me.Frame1.Controls.Add(Me.Label27)
		Me.Frame1.Controls.Add(Me.Text26)
		Me.Frame1.Controls.Add(Me.Label26)
		Me.Frame1.Controls.Add(Me.Text25)
		Me.Frame1.Controls.Add(Me.Label25)
		Me.Frame1.Controls.Add(Me.Text24)
		Me.Frame1.Controls.Add(Me.Label24)
		Me.Frame1.Controls.Add(Me.Text23)
		Me.Frame1.Controls.Add(Me.Label23)
		Me.Frame1.Controls.Add(Me.Text22)
		Me.Frame1.Controls.Add(Me.Label22)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame1.Location = New System.Drawing.Point(6, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(300, 176)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Работа"
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label28.ForeColor = System.Drawing.Color.Black
		Me.Label28.Location = New System.Drawing.Point(6, 21)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(220, 14)
		Me.Label28.Text = "Разработка грунта вручную, руб/м3"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text28.ForeColor = System.Drawing.Color.Black
		Me.Text28.Location = New System.Drawing.Point(232, 18)
		Me.Text28.Name = "Text28"
		Me.Text28.Size = New System.Drawing.Size(55, 21)
		Me.Text28.TabIndex = 0
		Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.Black
		Me.Label27.Location = New System.Drawing.Point(6, 42)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(220, 14)
		Me.Label27.Text = "Уплотнение грунта, руб/м2"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text27.ForeColor = System.Drawing.Color.Black
		Me.Text27.Location = New System.Drawing.Point(232, 39)
		Me.Text27.Name = "Text27"
		Me.Text27.Size = New System.Drawing.Size(55, 21)
		Me.Text27.TabIndex = 1
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label26.ForeColor = System.Drawing.Color.Black
		Me.Label26.Location = New System.Drawing.Point(6, 63)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(220, 14)
		Me.Label26.Text = "Устройство подготовки, руб/м2"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text26.ForeColor = System.Drawing.Color.Black
		Me.Text26.Location = New System.Drawing.Point(232, 60)
		Me.Text26.Name = "Text26"
		Me.Text26.Size = New System.Drawing.Size(55, 21)
		Me.Text26.TabIndex = 2
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.Black
		Me.Label25.Location = New System.Drawing.Point(6, 84)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(220, 14)
		Me.Label25.Text = "Устройство ж/б монолита, руб/м3"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text25.ForeColor = System.Drawing.Color.Black
		Me.Text25.Location = New System.Drawing.Point(232, 81)
		Me.Text25.Name = "Text25"
		Me.Text25.Size = New System.Drawing.Size(55, 21)
		Me.Text25.TabIndex = 3
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.Black
		Me.Label24.Location = New System.Drawing.Point(6, 105)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(220, 14)
		Me.Label24.Text = "Монтаж сборных элементов, руб/шт"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text24.ForeColor = System.Drawing.Color.Black
		Me.Text24.Location = New System.Drawing.Point(232, 102)
		Me.Text24.Name = "Text24"
		Me.Text24.Size = New System.Drawing.Size(55, 21)
		Me.Text24.TabIndex = 4
		Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label23.ForeColor = System.Drawing.Color.Black
		Me.Label23.Location = New System.Drawing.Point(6, 126)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(220, 14)
		Me.Label23.Text = "Обмазочная гидроизоляция, руб/м2"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text23.ForeColor = System.Drawing.Color.Black
		Me.Text23.Location = New System.Drawing.Point(232, 123)
		Me.Text23.Name = "Text23"
		Me.Text23.Size = New System.Drawing.Size(55, 21)
		Me.Text23.TabIndex = 5
		Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label22.ForeColor = System.Drawing.Color.Black
		Me.Label22.Location = New System.Drawing.Point(6, 147)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(220, 14)
		Me.Label22.Text = "Наплавляемая гидроизоляция, руб/м2"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Text22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text22.ForeColor = System.Drawing.Color.Black
		Me.Text22.Location = New System.Drawing.Point(232, 144)
		Me.Text22.Name = "Text22"
		Me.Text22.Size = New System.Drawing.Size(55, 21)
		Me.Text22.TabIndex = 6
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(312, 214)
		Me.Controls.Add(Me.Command13)
		Me.Controls.Add(Me.Frame1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form4"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Прайс фирмы - СтройПример"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
