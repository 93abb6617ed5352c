Partial Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._Check36_28 = New System.Windows.Forms.CheckBox
		Me._Check36_27 = New System.Windows.Forms.CheckBox
		Me._Check36_26 = New System.Windows.Forms.CheckBox
		Me._Check36_25 = New System.Windows.Forms.CheckBox
		Me._Check36_24 = New System.Windows.Forms.CheckBox
		Me._Check36_23 = New System.Windows.Forms.CheckBox
		Me._Text36_28 = New System.Windows.Forms.TextBox
		Me._Text36_27 = New System.Windows.Forms.TextBox
		Me._Text36_26 = New System.Windows.Forms.TextBox
		Me._Text36_25 = New System.Windows.Forms.TextBox
		Me._Text36_24 = New System.Windows.Forms.TextBox
		Me._Text36_23 = New System.Windows.Forms.TextBox
		Me.Command9 = New System.Windows.Forms.Button
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me._Text36_29 = New System.Windows.Forms.TextBox
		Me._Check36_29 = New System.Windows.Forms.CheckBox
		Me._Check36_9 = New System.Windows.Forms.CheckBox
		Me._Check36_8 = New System.Windows.Forms.CheckBox
		Me._Check36_7 = New System.Windows.Forms.CheckBox
		Me._Check36_6 = New System.Windows.Forms.CheckBox
		Me._Check36_5 = New System.Windows.Forms.CheckBox
		Me._Check36_4 = New System.Windows.Forms.CheckBox
		Me._Check36_3 = New System.Windows.Forms.CheckBox
		Me._Check36_2 = New System.Windows.Forms.CheckBox
		Me._Check36_1 = New System.Windows.Forms.CheckBox
		Me._Text36_9 = New System.Windows.Forms.TextBox
		Me._Text36_8 = New System.Windows.Forms.TextBox
		Me._Text36_7 = New System.Windows.Forms.TextBox
		Me._Text36_6 = New System.Windows.Forms.TextBox
		Me._Text36_5 = New System.Windows.Forms.TextBox
		Me._Text36_4 = New System.Windows.Forms.TextBox
		Me._Text36_3 = New System.Windows.Forms.TextBox
		Me._Text36_2 = New System.Windows.Forms.TextBox
		Me._Text36_1 = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me._Text36_0 = New System.Windows.Forms.TextBox
		Me._Check36_0 = New System.Windows.Forms.CheckBox
		Me.Command44 = New System.Windows.Forms.Button
		Me.Command43 = New System.Windows.Forms.Button
		Me.Command42 = New System.Windows.Forms.Button
		Me.Command41 = New System.Windows.Forms.Button
		Me.Command40 = New System.Windows.Forms.Button
		Me.Command39 = New System.Windows.Forms.Button
		Me.Command36 = New System.Windows.Forms.Button
		Me.Command45 = New System.Windows.Forms.Button
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me._Command23_12 = New System.Windows.Forms.Button
		Me._Command23_11 = New System.Windows.Forms.Button
		Me._Command23_10 = New System.Windows.Forms.Button
		Me._Command23_9 = New System.Windows.Forms.Button
		Me._Command23_8 = New System.Windows.Forms.Button
		Me._Command23_7 = New System.Windows.Forms.Button
		Me._Command23_6 = New System.Windows.Forms.Button
		Me._Command23_5 = New System.Windows.Forms.Button
		Me._Command23_4 = New System.Windows.Forms.Button
		Me._Command23_3 = New System.Windows.Forms.Button
		Me._Command23_2 = New System.Windows.Forms.Button
		Me._Command23_1 = New System.Windows.Forms.Button
		Me._Text36_22 = New System.Windows.Forms.TextBox
		Me._Check36_22 = New System.Windows.Forms.CheckBox
		Me._Combo1_12 = New System.Windows.Forms.ComboBox
		Me._Combo1_11 = New System.Windows.Forms.ComboBox
		Me._Combo1_10 = New System.Windows.Forms.ComboBox
		Me._Combo1_9 = New System.Windows.Forms.ComboBox
		Me._Combo1_8 = New System.Windows.Forms.ComboBox
		Me._Combo1_7 = New System.Windows.Forms.ComboBox
		Me._Combo1_6 = New System.Windows.Forms.ComboBox
		Me._Combo1_5 = New System.Windows.Forms.ComboBox
		Me._Combo1_4 = New System.Windows.Forms.ComboBox
		Me._Combo1_3 = New System.Windows.Forms.ComboBox
		Me._Combo1_2 = New System.Windows.Forms.ComboBox
		Me._Combo1_1 = New System.Windows.Forms.ComboBox
		Me._Check36_21 = New System.Windows.Forms.CheckBox
		Me._Check36_20 = New System.Windows.Forms.CheckBox
		Me._Check36_19 = New System.Windows.Forms.CheckBox
		Me._Check36_18 = New System.Windows.Forms.CheckBox
		Me._Check36_17 = New System.Windows.Forms.CheckBox
		Me._Check36_16 = New System.Windows.Forms.CheckBox
		Me._Check36_15 = New System.Windows.Forms.CheckBox
		Me._Check36_14 = New System.Windows.Forms.CheckBox
		Me._Check36_13 = New System.Windows.Forms.CheckBox
		Me._Check36_12 = New System.Windows.Forms.CheckBox
		Me._Check36_11 = New System.Windows.Forms.CheckBox
		Me._Check36_10 = New System.Windows.Forms.CheckBox
		Me._Text36_21 = New System.Windows.Forms.TextBox
		Me._Text36_20 = New System.Windows.Forms.TextBox
		Me._Text36_19 = New System.Windows.Forms.TextBox
		Me._Text36_18 = New System.Windows.Forms.TextBox
		Me._Text36_17 = New System.Windows.Forms.TextBox
		Me._Text36_16 = New System.Windows.Forms.TextBox
		Me._Text36_15 = New System.Windows.Forms.TextBox
		Me._Text36_14 = New System.Windows.Forms.TextBox
		Me._Text36_13 = New System.Windows.Forms.TextBox
		Me._Text36_12 = New System.Windows.Forms.TextBox
		Me._Text36_11 = New System.Windows.Forms.TextBox
		Me._Text36_10 = New System.Windows.Forms.TextBox
		Me.Command18 = New System.Windows.Forms.Button
		Me._Combo1_0 = New System.Windows.Forms.ComboBox
		Me._Command23_0 = New System.Windows.Forms.Button
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Check36 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Command23 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Text36 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame7.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		CType(Me.Check36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text36, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame7.Controls.Add(Me.Frame2)
		Me.Frame7.Controls.Add(Me.Frame5)
		Me.Frame7.Controls.Add(Me.Frame4)
		Me.Frame7.Controls.Add(Me.Label12)
		Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame7.ForeColor = System.Drawing.Color.Yellow
		Me.Frame7.Location = New System.Drawing.Point(6, 0)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(1030, 430)
		Me.Frame7.TabIndex = 0
		Me.Frame7.TabStop = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame2.Controls.Add(Me._Check36_28)
		Me.Frame2.Controls.Add(Me._Check36_27)
		Me.Frame2.Controls.Add(Me._Check36_26)
		Me.Frame2.Controls.Add(Me._Check36_25)
		Me.Frame2.Controls.Add(Me._Check36_24)
		Me.Frame2.Controls.Add(Me._Check36_23)
		Me.Frame2.Controls.Add(Me._Text36_28)
		Me.Frame2.Controls.Add(Me._Text36_27)
		Me.Frame2.Controls.Add(Me._Text36_26)
		Me.Frame2.Controls.Add(Me._Text36_25)
		Me.Frame2.Controls.Add(Me._Text36_24)
		Me.Frame2.Controls.Add(Me._Text36_23)
		Me.Frame2.Controls.Add(Me.Command9)
		Me.Frame2.Controls.Add(Me.Label5)
		Me.Frame2.Controls.Add(Me.Label10)
		Me.Frame2.Controls.Add(Me.Label9)
		Me.Frame2.Controls.Add(Me.Label8)
		Me.Frame2.Controls.Add(Me.Label7)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame2.ForeColor = System.Drawing.Color.Yellow
		Me.Frame2.Location = New System.Drawing.Point(9, 270)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(502, 151)
		Me.Frame2.TabIndex = 34
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Дополнительные затраты"
		'
		'_Check36_28
		'
		Me._Check36_28.AutoSize = True
		Me._Check36_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_28, CType(28, Short))
		Me._Check36_28.Location = New System.Drawing.Point(315, 126)
		Me._Check36_28.Name = "_Check36_28"
		Me._Check36_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_28.Size = New System.Drawing.Size(152, 18)
		Me._Check36_28.TabIndex = 88
		Me._Check36_28.Text = "Принять автоматически"
		Me._Check36_28.UseVisualStyleBackColor = False
		'
		'_Check36_27
		'
		Me._Check36_27.AutoSize = True
		Me._Check36_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_27, CType(27, Short))
		Me._Check36_27.Location = New System.Drawing.Point(315, 105)
		Me._Check36_27.Name = "_Check36_27"
		Me._Check36_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_27.Size = New System.Drawing.Size(152, 18)
		Me._Check36_27.TabIndex = 87
		Me._Check36_27.Text = "Принять автоматически"
		Me._Check36_27.UseVisualStyleBackColor = False
		'
		'_Check36_26
		'
		Me._Check36_26.AutoSize = True
		Me._Check36_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_26, CType(26, Short))
		Me._Check36_26.Location = New System.Drawing.Point(315, 84)
		Me._Check36_26.Name = "_Check36_26"
		Me._Check36_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_26.Size = New System.Drawing.Size(152, 18)
		Me._Check36_26.TabIndex = 86
		Me._Check36_26.Text = "Принять автоматически"
		Me._Check36_26.UseVisualStyleBackColor = False
		'
		'_Check36_25
		'
		Me._Check36_25.AutoSize = True
		Me._Check36_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_25, CType(25, Short))
		Me._Check36_25.Location = New System.Drawing.Point(315, 63)
		Me._Check36_25.Name = "_Check36_25"
		Me._Check36_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_25.Size = New System.Drawing.Size(152, 18)
		Me._Check36_25.TabIndex = 85
		Me._Check36_25.Text = "Принять автоматически"
		Me._Check36_25.UseVisualStyleBackColor = False
		'
		'_Check36_24
		'
		Me._Check36_24.AutoSize = True
		Me._Check36_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_24, CType(24, Short))
		Me._Check36_24.Location = New System.Drawing.Point(315, 42)
		Me._Check36_24.Name = "_Check36_24"
		Me._Check36_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_24.Size = New System.Drawing.Size(152, 18)
		Me._Check36_24.TabIndex = 84
		Me._Check36_24.Text = "Принять автоматически"
		Me._Check36_24.UseVisualStyleBackColor = False
		'
		'_Check36_23
		'
		Me._Check36_23.AutoSize = True
		Me._Check36_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_23, CType(23, Short))
		Me._Check36_23.Location = New System.Drawing.Point(315, 21)
		Me._Check36_23.Name = "_Check36_23"
		Me._Check36_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_23.Size = New System.Drawing.Size(152, 18)
		Me._Check36_23.TabIndex = 83
		Me._Check36_23.Text = "Принять автоматически"
		Me._Check36_23.UseVisualStyleBackColor = False
		'
		'_Text36_28
		'
		Me._Text36_28.AcceptsReturn = True
		Me._Text36_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_28.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_28, CType(28, Short))
		Me._Text36_28.Location = New System.Drawing.Point(216, 123)
		Me._Text36_28.MaxLength = 0
		Me._Text36_28.Name = "_Text36_28"
		Me._Text36_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_28.Size = New System.Drawing.Size(91, 20)
		Me._Text36_28.TabIndex = 73
		'
		'_Text36_27
		'
		Me._Text36_27.AcceptsReturn = True
		Me._Text36_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_27.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_27, CType(27, Short))
		Me._Text36_27.Location = New System.Drawing.Point(216, 102)
		Me._Text36_27.MaxLength = 0
		Me._Text36_27.Name = "_Text36_27"
		Me._Text36_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_27.Size = New System.Drawing.Size(91, 20)
		Me._Text36_27.TabIndex = 72
		'
		'_Text36_26
		'
		Me._Text36_26.AcceptsReturn = True
		Me._Text36_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_26.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_26, CType(26, Short))
		Me._Text36_26.Location = New System.Drawing.Point(216, 81)
		Me._Text36_26.MaxLength = 0
		Me._Text36_26.Name = "_Text36_26"
		Me._Text36_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_26.Size = New System.Drawing.Size(91, 20)
		Me._Text36_26.TabIndex = 71
		'
		'_Text36_25
		'
		Me._Text36_25.AcceptsReturn = True
		Me._Text36_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_25.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_25, CType(25, Short))
		Me._Text36_25.Location = New System.Drawing.Point(216, 60)
		Me._Text36_25.MaxLength = 0
		Me._Text36_25.Name = "_Text36_25"
		Me._Text36_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_25.Size = New System.Drawing.Size(91, 20)
		Me._Text36_25.TabIndex = 70
		'
		'_Text36_24
		'
		Me._Text36_24.AcceptsReturn = True
		Me._Text36_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_24.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_24, CType(24, Short))
		Me._Text36_24.Location = New System.Drawing.Point(216, 39)
		Me._Text36_24.MaxLength = 0
		Me._Text36_24.Name = "_Text36_24"
		Me._Text36_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_24.Size = New System.Drawing.Size(91, 20)
		Me._Text36_24.TabIndex = 69
		'
		'_Text36_23
		'
		Me._Text36_23.AcceptsReturn = True
		Me._Text36_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_23.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_23, CType(23, Short))
		Me._Text36_23.Location = New System.Drawing.Point(216, 18)
		Me._Text36_23.MaxLength = 0
		Me._Text36_23.Name = "_Text36_23"
		Me._Text36_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_23.Size = New System.Drawing.Size(91, 20)
		Me._Text36_23.TabIndex = 68
		'
		'Command9
		'
		Me.Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command9.Location = New System.Drawing.Point(471, 26)
		Me.Command9.Name = "Command9"
		Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command9.Size = New System.Drawing.Size(22, 118)
		Me.Command9.TabIndex = 35
		Me.Command9.Text = "?"
		Me.Command9.UseVisualStyleBackColor = False
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.White
		Me.Label5.Location = New System.Drawing.Point(9, 126)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(68, 14)
		Me.Label5.TabIndex = 46
		Me.Label5.Text = "Прочее, руб"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.White
		Me.Label10.Location = New System.Drawing.Point(9, 42)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(97, 14)
		Me.Label10.TabIndex = 40
		Me.Label10.Text = "Вывоз мусора, %"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.White
		Me.Label9.Location = New System.Drawing.Point(9, 63)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(125, 14)
		Me.Label9.TabIndex = 39
		Me.Label9.Text = "Зарплата прораба, руб"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.White
		Me.Label8.Location = New System.Drawing.Point(9, 84)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(143, 14)
		Me.Label8.TabIndex = 38
		Me.Label8.Text = "Транспортные расходы, %"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.White
		Me.Label7.Location = New System.Drawing.Point(9, 105)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(114, 14)
		Me.Label7.TabIndex = 37
		Me.Label7.Text = "Электроэнергия, руб"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.White
		Me.Label6.Location = New System.Drawing.Point(9, 21)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(112, 14)
		Me.Label6.TabIndex = 36
		Me.Label6.Text = "Водопонижение, руб"
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame5.Controls.Add(Me.Command3)
		Me.Frame5.Controls.Add(Me.Command2)
		Me.Frame5.Controls.Add(Me._Text36_29)
		Me.Frame5.Controls.Add(Me._Check36_29)
		Me.Frame5.Controls.Add(Me._Check36_9)
		Me.Frame5.Controls.Add(Me._Check36_8)
		Me.Frame5.Controls.Add(Me._Check36_7)
		Me.Frame5.Controls.Add(Me._Check36_6)
		Me.Frame5.Controls.Add(Me._Check36_5)
		Me.Frame5.Controls.Add(Me._Check36_4)
		Me.Frame5.Controls.Add(Me._Check36_3)
		Me.Frame5.Controls.Add(Me._Check36_2)
		Me.Frame5.Controls.Add(Me._Check36_1)
		Me.Frame5.Controls.Add(Me._Text36_9)
		Me.Frame5.Controls.Add(Me._Text36_8)
		Me.Frame5.Controls.Add(Me._Text36_7)
		Me.Frame5.Controls.Add(Me._Text36_6)
		Me.Frame5.Controls.Add(Me._Text36_5)
		Me.Frame5.Controls.Add(Me._Text36_4)
		Me.Frame5.Controls.Add(Me._Text36_3)
		Me.Frame5.Controls.Add(Me._Text36_2)
		Me.Frame5.Controls.Add(Me._Text36_1)
		Me.Frame5.Controls.Add(Me.Command1)
		Me.Frame5.Controls.Add(Me._Text36_0)
		Me.Frame5.Controls.Add(Me._Check36_0)
		Me.Frame5.Controls.Add(Me.Command44)
		Me.Frame5.Controls.Add(Me.Command43)
		Me.Frame5.Controls.Add(Me.Command42)
		Me.Frame5.Controls.Add(Me.Command41)
		Me.Frame5.Controls.Add(Me.Command40)
		Me.Frame5.Controls.Add(Me.Command39)
		Me.Frame5.Controls.Add(Me.Command36)
		Me.Frame5.Controls.Add(Me.Command45)
		Me.Frame5.Controls.Add(Me._Label2_1)
		Me.Frame5.Controls.Add(Me._Label2_0)
		Me.Frame5.Controls.Add(Me.Label1)
		Me.Frame5.Controls.Add(Me.Label26)
		Me.Frame5.Controls.Add(Me.Label27)
		Me.Frame5.Controls.Add(Me.Label28)
		Me.Frame5.Controls.Add(Me.Label29)
		Me.Frame5.Controls.Add(Me.Label30)
		Me.Frame5.Controls.Add(Me.Label31)
		Me.Frame5.Controls.Add(Me.Label41)
		Me.Frame5.Controls.Add(Me.Label45)
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame5.ForeColor = System.Drawing.Color.Yellow
		Me.Frame5.Location = New System.Drawing.Point(9, 12)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(502, 256)
		Me.Frame5.TabIndex = 15
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Материалы (расход)"
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(471, 225)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(22, 22)
		Me.Command3.TabIndex = 132
		Me.Command3.Text = "?"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(471, 204)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(22, 22)
		Me.Command2.TabIndex = 131
		Me.Command2.Text = "?"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'_Text36_29
		'
		Me._Text36_29.AcceptsReturn = True
		Me._Text36_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_29, CType(29, Short))
		Me._Text36_29.Location = New System.Drawing.Point(197, 225)
		Me._Text36_29.MaxLength = 0
		Me._Text36_29.Name = "_Text36_29"
		Me._Text36_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_29.Size = New System.Drawing.Size(110, 20)
		Me._Text36_29.TabIndex = 129
		'
		'_Check36_29
		'
		Me._Check36_29.AutoSize = True
		Me._Check36_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_29, CType(29, Short))
		Me._Check36_29.Location = New System.Drawing.Point(315, 228)
		Me._Check36_29.Name = "_Check36_29"
		Me._Check36_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_29.Size = New System.Drawing.Size(152, 18)
		Me._Check36_29.TabIndex = 128
		Me._Check36_29.Text = "Принять автоматически"
		Me._Check36_29.UseVisualStyleBackColor = False
		'
		'_Check36_9
		'
		Me._Check36_9.AutoSize = True
		Me._Check36_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_9, CType(9, Short))
		Me._Check36_9.Location = New System.Drawing.Point(315, 207)
		Me._Check36_9.Name = "_Check36_9"
		Me._Check36_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_9.Size = New System.Drawing.Size(152, 18)
		Me._Check36_9.TabIndex = 82
		Me._Check36_9.Text = "Принять автоматически"
		Me._Check36_9.UseVisualStyleBackColor = False
		'
		'_Check36_8
		'
		Me._Check36_8.AutoSize = True
		Me._Check36_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_8, CType(8, Short))
		Me._Check36_8.Location = New System.Drawing.Point(315, 186)
		Me._Check36_8.Name = "_Check36_8"
		Me._Check36_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_8.Size = New System.Drawing.Size(152, 18)
		Me._Check36_8.TabIndex = 81
		Me._Check36_8.Text = "Принять автоматически"
		Me._Check36_8.UseVisualStyleBackColor = False
		'
		'_Check36_7
		'
		Me._Check36_7.AutoSize = True
		Me._Check36_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_7, CType(7, Short))
		Me._Check36_7.Location = New System.Drawing.Point(315, 165)
		Me._Check36_7.Name = "_Check36_7"
		Me._Check36_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_7.Size = New System.Drawing.Size(152, 18)
		Me._Check36_7.TabIndex = 80
		Me._Check36_7.Text = "Принять автоматически"
		Me._Check36_7.UseVisualStyleBackColor = False
		'
		'_Check36_6
		'
		Me._Check36_6.AutoSize = True
		Me._Check36_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_6, CType(6, Short))
		Me._Check36_6.Location = New System.Drawing.Point(315, 144)
		Me._Check36_6.Name = "_Check36_6"
		Me._Check36_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_6.Size = New System.Drawing.Size(152, 18)
		Me._Check36_6.TabIndex = 79
		Me._Check36_6.Text = "Принять автоматически"
		Me._Check36_6.UseVisualStyleBackColor = False
		'
		'_Check36_5
		'
		Me._Check36_5.AutoSize = True
		Me._Check36_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_5, CType(5, Short))
		Me._Check36_5.Location = New System.Drawing.Point(315, 123)
		Me._Check36_5.Name = "_Check36_5"
		Me._Check36_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_5.Size = New System.Drawing.Size(152, 18)
		Me._Check36_5.TabIndex = 78
		Me._Check36_5.Text = "Принять автоматически"
		Me._Check36_5.UseVisualStyleBackColor = False
		'
		'_Check36_4
		'
		Me._Check36_4.AutoSize = True
		Me._Check36_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_4, CType(4, Short))
		Me._Check36_4.Location = New System.Drawing.Point(315, 102)
		Me._Check36_4.Name = "_Check36_4"
		Me._Check36_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_4.Size = New System.Drawing.Size(152, 18)
		Me._Check36_4.TabIndex = 77
		Me._Check36_4.Text = "Принять автоматически"
		Me._Check36_4.UseVisualStyleBackColor = False
		'
		'_Check36_3
		'
		Me._Check36_3.AutoSize = True
		Me._Check36_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_3, CType(3, Short))
		Me._Check36_3.Location = New System.Drawing.Point(315, 81)
		Me._Check36_3.Name = "_Check36_3"
		Me._Check36_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_3.Size = New System.Drawing.Size(152, 18)
		Me._Check36_3.TabIndex = 76
		Me._Check36_3.Text = "Принять автоматически"
		Me._Check36_3.UseVisualStyleBackColor = False
		'
		'_Check36_2
		'
		Me._Check36_2.AutoSize = True
		Me._Check36_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_2, CType(2, Short))
		Me._Check36_2.Location = New System.Drawing.Point(315, 60)
		Me._Check36_2.Name = "_Check36_2"
		Me._Check36_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_2.Size = New System.Drawing.Size(152, 18)
		Me._Check36_2.TabIndex = 75
		Me._Check36_2.Text = "Принять автоматически"
		Me._Check36_2.UseVisualStyleBackColor = False
		'
		'_Check36_1
		'
		Me._Check36_1.AutoSize = True
		Me._Check36_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_1, CType(1, Short))
		Me._Check36_1.Location = New System.Drawing.Point(315, 39)
		Me._Check36_1.Name = "_Check36_1"
		Me._Check36_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_1.Size = New System.Drawing.Size(152, 18)
		Me._Check36_1.TabIndex = 74
		Me._Check36_1.Text = "Принять автоматически"
		Me._Check36_1.UseVisualStyleBackColor = False
		'
		'_Text36_9
		'
		Me._Text36_9.AcceptsReturn = True
		Me._Text36_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_9, CType(9, Short))
		Me._Text36_9.Location = New System.Drawing.Point(197, 204)
		Me._Text36_9.MaxLength = 0
		Me._Text36_9.Name = "_Text36_9"
		Me._Text36_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_9.Size = New System.Drawing.Size(110, 20)
		Me._Text36_9.TabIndex = 55
		'
		'_Text36_8
		'
		Me._Text36_8.AcceptsReturn = True
		Me._Text36_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_8, CType(8, Short))
		Me._Text36_8.Location = New System.Drawing.Point(197, 183)
		Me._Text36_8.MaxLength = 0
		Me._Text36_8.Name = "_Text36_8"
		Me._Text36_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_8.Size = New System.Drawing.Size(110, 20)
		Me._Text36_8.TabIndex = 54
		'
		'_Text36_7
		'
		Me._Text36_7.AcceptsReturn = True
		Me._Text36_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_7, CType(7, Short))
		Me._Text36_7.Location = New System.Drawing.Point(197, 162)
		Me._Text36_7.MaxLength = 0
		Me._Text36_7.Name = "_Text36_7"
		Me._Text36_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_7.Size = New System.Drawing.Size(110, 20)
		Me._Text36_7.TabIndex = 53
		'
		'_Text36_6
		'
		Me._Text36_6.AcceptsReturn = True
		Me._Text36_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_6, CType(6, Short))
		Me._Text36_6.Location = New System.Drawing.Point(197, 141)
		Me._Text36_6.MaxLength = 0
		Me._Text36_6.Name = "_Text36_6"
		Me._Text36_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_6.Size = New System.Drawing.Size(110, 20)
		Me._Text36_6.TabIndex = 52
		'
		'_Text36_5
		'
		Me._Text36_5.AcceptsReturn = True
		Me._Text36_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_5, CType(5, Short))
		Me._Text36_5.Location = New System.Drawing.Point(197, 120)
		Me._Text36_5.MaxLength = 0
		Me._Text36_5.Name = "_Text36_5"
		Me._Text36_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_5.Size = New System.Drawing.Size(110, 20)
		Me._Text36_5.TabIndex = 51
		'
		'_Text36_4
		'
		Me._Text36_4.AcceptsReturn = True
		Me._Text36_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_4, CType(4, Short))
		Me._Text36_4.Location = New System.Drawing.Point(197, 99)
		Me._Text36_4.MaxLength = 0
		Me._Text36_4.Name = "_Text36_4"
		Me._Text36_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_4.Size = New System.Drawing.Size(110, 20)
		Me._Text36_4.TabIndex = 50
		'
		'_Text36_3
		'
		Me._Text36_3.AcceptsReturn = True
		Me._Text36_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_3, CType(3, Short))
		Me._Text36_3.Location = New System.Drawing.Point(197, 78)
		Me._Text36_3.MaxLength = 0
		Me._Text36_3.Name = "_Text36_3"
		Me._Text36_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_3.Size = New System.Drawing.Size(110, 20)
		Me._Text36_3.TabIndex = 49
		'
		'_Text36_2
		'
		Me._Text36_2.AcceptsReturn = True
		Me._Text36_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_2, CType(2, Short))
		Me._Text36_2.Location = New System.Drawing.Point(197, 57)
		Me._Text36_2.MaxLength = 0
		Me._Text36_2.Name = "_Text36_2"
		Me._Text36_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_2.Size = New System.Drawing.Size(110, 20)
		Me._Text36_2.TabIndex = 48
		'
		'_Text36_1
		'
		Me._Text36_1.AcceptsReturn = True
		Me._Text36_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_1, CType(1, Short))
		Me._Text36_1.Location = New System.Drawing.Point(197, 36)
		Me._Text36_1.MaxLength = 0
		Me._Text36_1.Name = "_Text36_1"
		Me._Text36_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_1.Size = New System.Drawing.Size(110, 20)
		Me._Text36_1.TabIndex = 47
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(471, 183)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(22, 22)
		Me.Command1.TabIndex = 41
		Me.Command1.Text = "?"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_Text36_0
		'
		Me._Text36_0.AcceptsReturn = True
		Me._Text36_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text36_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.SetIndex(Me._Text36_0, CType(0, Short))
		Me._Text36_0.Location = New System.Drawing.Point(197, 15)
		Me._Text36_0.MaxLength = 0
		Me._Text36_0.Name = "_Text36_0"
		Me._Text36_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_0.Size = New System.Drawing.Size(110, 20)
		Me._Text36_0.TabIndex = 25
		'
		'_Check36_0
		'
		Me._Check36_0.AutoSize = True
		Me._Check36_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_0, CType(0, Short))
		Me._Check36_0.Location = New System.Drawing.Point(315, 18)
		Me._Check36_0.Name = "_Check36_0"
		Me._Check36_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_0.Size = New System.Drawing.Size(152, 18)
		Me._Check36_0.TabIndex = 24
		Me._Check36_0.Text = "Принять автоматически"
		Me._Check36_0.UseVisualStyleBackColor = False
		'
		'Command44
		'
		Me.Command44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command44.Location = New System.Drawing.Point(471, 15)
		Me.Command44.Name = "Command44"
		Me.Command44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command44.Size = New System.Drawing.Size(22, 22)
		Me.Command44.TabIndex = 23
		Me.Command44.Text = "?"
		Me.Command44.UseVisualStyleBackColor = False
		'
		'Command43
		'
		Me.Command43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command43.Location = New System.Drawing.Point(471, 36)
		Me.Command43.Name = "Command43"
		Me.Command43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command43.Size = New System.Drawing.Size(22, 22)
		Me.Command43.TabIndex = 22
		Me.Command43.Text = "?"
		Me.Command43.UseVisualStyleBackColor = False
		'
		'Command42
		'
		Me.Command42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command42.Location = New System.Drawing.Point(471, 57)
		Me.Command42.Name = "Command42"
		Me.Command42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command42.Size = New System.Drawing.Size(22, 22)
		Me.Command42.TabIndex = 21
		Me.Command42.Text = "?"
		Me.Command42.UseVisualStyleBackColor = False
		'
		'Command41
		'
		Me.Command41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command41.Location = New System.Drawing.Point(471, 78)
		Me.Command41.Name = "Command41"
		Me.Command41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command41.Size = New System.Drawing.Size(22, 22)
		Me.Command41.TabIndex = 20
		Me.Command41.Text = "?"
		Me.Command41.UseVisualStyleBackColor = False
		'
		'Command40
		'
		Me.Command40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command40.Location = New System.Drawing.Point(471, 99)
		Me.Command40.Name = "Command40"
		Me.Command40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command40.Size = New System.Drawing.Size(22, 22)
		Me.Command40.TabIndex = 19
		Me.Command40.Text = "?"
		Me.Command40.UseVisualStyleBackColor = False
		'
		'Command39
		'
		Me.Command39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command39.Location = New System.Drawing.Point(471, 120)
		Me.Command39.Name = "Command39"
		Me.Command39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command39.Size = New System.Drawing.Size(22, 22)
		Me.Command39.TabIndex = 18
		Me.Command39.Text = "?"
		Me.Command39.UseVisualStyleBackColor = False
		'
		'Command36
		'
		Me.Command36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command36.Location = New System.Drawing.Point(471, 141)
		Me.Command36.Name = "Command36"
		Me.Command36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command36.Size = New System.Drawing.Size(22, 22)
		Me.Command36.TabIndex = 17
		Me.Command36.Text = "?"
		Me.Command36.UseVisualStyleBackColor = False
		'
		'Command45
		'
		Me.Command45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command45.Location = New System.Drawing.Point(471, 162)
		Me.Command45.Name = "Command45"
		Me.Command45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command45.Size = New System.Drawing.Size(22, 22)
		Me.Command45.TabIndex = 16
		Me.Command45.Text = "?"
		Me.Command45.UseVisualStyleBackColor = False
		'
		'_Label2_1
		'
		Me._Label2_1.AutoSize = True
		Me._Label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(12, 225)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(89, 14)
		Me._Label2_1.TabIndex = 130
		Me._Label2_1.Text = "Сб. подушка, шт"
		'
		'_Label2_0
		'
		Me._Label2_0.AutoSize = True
		Me._Label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(12, 204)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(163, 14)
		Me._Label2_0.TabIndex = 43
		Me._Label2_0.Text = "Обмазачная гидроизоляция, кг"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(12, 183)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(153, 14)
		Me.Label1.TabIndex = 42
		Me.Label1.Text = "Рулонная гидроизоляция, м2"
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(12, 21)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(67, 14)
		Me.Label26.TabIndex = 33
		Me.Label26.Text = "Щебень, м3"
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(12, 42)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(58, 14)
		Me.Label27.TabIndex = 32
		Me.Label27.Text = "Бетон, м3"
		'
		'Label28
		'
		Me.Label28.AutoSize = True
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(12, 60)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(57, 14)
		Me.Label28.TabIndex = 31
		Me.Label28.Text = "Песок, м3"
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(12, 80)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(57, 14)
		Me.Label29.TabIndex = 30
		Me.Label29.Text = "Цемент, т"
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(12, 99)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(52, 14)
		Me.Label30.TabIndex = 29
		Me.Label30.Text = "Вода, м3"
		'
		'Label31
		'
		Me.Label31.AutoSize = True
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(12, 120)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(74, 14)
		Me.Label31.TabIndex = 28
		Me.Label31.Text = "Арматура, кг"
		'
		'Label41
		'
		Me.Label41.AutoSize = True
		Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.Location = New System.Drawing.Point(12, 141)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(58, 14)
		Me.Label41.TabIndex = 27
		Me.Label41.Text = "Доска, м3"
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(12, 162)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(82, 14)
		Me.Label45.TabIndex = 26
		Me.Label45.Text = "Блоки ФБС, м3"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame4.Controls.Add(Me._Command23_12)
		Me.Frame4.Controls.Add(Me._Command23_11)
		Me.Frame4.Controls.Add(Me._Command23_10)
		Me.Frame4.Controls.Add(Me._Command23_9)
		Me.Frame4.Controls.Add(Me._Command23_8)
		Me.Frame4.Controls.Add(Me._Command23_7)
		Me.Frame4.Controls.Add(Me._Command23_6)
		Me.Frame4.Controls.Add(Me._Command23_5)
		Me.Frame4.Controls.Add(Me._Command23_4)
		Me.Frame4.Controls.Add(Me._Command23_3)
		Me.Frame4.Controls.Add(Me._Command23_2)
		Me.Frame4.Controls.Add(Me._Command23_1)
		Me.Frame4.Controls.Add(Me._Text36_22)
		Me.Frame4.Controls.Add(Me._Check36_22)
		Me.Frame4.Controls.Add(Me._Combo1_12)
		Me.Frame4.Controls.Add(Me._Combo1_11)
		Me.Frame4.Controls.Add(Me._Combo1_10)
		Me.Frame4.Controls.Add(Me._Combo1_9)
		Me.Frame4.Controls.Add(Me._Combo1_8)
		Me.Frame4.Controls.Add(Me._Combo1_7)
		Me.Frame4.Controls.Add(Me._Combo1_6)
		Me.Frame4.Controls.Add(Me._Combo1_5)
		Me.Frame4.Controls.Add(Me._Combo1_4)
		Me.Frame4.Controls.Add(Me._Combo1_3)
		Me.Frame4.Controls.Add(Me._Combo1_2)
		Me.Frame4.Controls.Add(Me._Combo1_1)
		Me.Frame4.Controls.Add(Me._Check36_21)
		Me.Frame4.Controls.Add(Me._Check36_20)
		Me.Frame4.Controls.Add(Me._Check36_19)
		Me.Frame4.Controls.Add(Me._Check36_18)
		Me.Frame4.Controls.Add(Me._Check36_17)
		Me.Frame4.Controls.Add(Me._Check36_16)
		Me.Frame4.Controls.Add(Me._Check36_15)
		Me.Frame4.Controls.Add(Me._Check36_14)
		Me.Frame4.Controls.Add(Me._Check36_13)
		Me.Frame4.Controls.Add(Me._Check36_12)
		Me.Frame4.Controls.Add(Me._Check36_11)
		Me.Frame4.Controls.Add(Me._Check36_10)
		Me.Frame4.Controls.Add(Me._Text36_21)
		Me.Frame4.Controls.Add(Me._Text36_20)
		Me.Frame4.Controls.Add(Me._Text36_19)
		Me.Frame4.Controls.Add(Me._Text36_18)
		Me.Frame4.Controls.Add(Me._Text36_17)
		Me.Frame4.Controls.Add(Me._Text36_16)
		Me.Frame4.Controls.Add(Me._Text36_15)
		Me.Frame4.Controls.Add(Me._Text36_14)
		Me.Frame4.Controls.Add(Me._Text36_13)
		Me.Frame4.Controls.Add(Me._Text36_12)
		Me.Frame4.Controls.Add(Me._Text36_11)
		Me.Frame4.Controls.Add(Me._Text36_10)
		Me.Frame4.Controls.Add(Me.Command18)
		Me.Frame4.Controls.Add(Me._Combo1_0)
		Me.Frame4.Controls.Add(Me._Command23_0)
		Me.Frame4.Controls.Add(Me.Label11)
		Me.Frame4.Controls.Add(Me.Label4)
		Me.Frame4.Controls.Add(Me.Label3)
		Me.Frame4.Controls.Add(Me.Label32)
		Me.Frame4.Controls.Add(Me.Label33)
		Me.Frame4.Controls.Add(Me.Label34)
		Me.Frame4.Controls.Add(Me.Label35)
		Me.Frame4.Controls.Add(Me.Label36)
		Me.Frame4.Controls.Add(Me.Label19)
		Me.Frame4.Controls.Add(Me.Label38)
		Me.Frame4.Controls.Add(Me.Label39)
		Me.Frame4.Controls.Add(Me.Label42)
		Me.Frame4.Controls.Add(Me.Label46)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame4.ForeColor = System.Drawing.Color.Yellow
		Me.Frame4.Location = New System.Drawing.Point(516, 12)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(502, 295)
		Me.Frame4.TabIndex = 1
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Материалы (цены)"
		'
		'_Command23_12
		'
		Me._Command23_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_12, CType(12, Short))
		Me._Command23_12.Location = New System.Drawing.Point(372, 267)
		Me._Command23_12.Name = "_Command23_12"
		Me._Command23_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_12.Size = New System.Drawing.Size(121, 22)
		Me._Command23_12.TabIndex = 127
		Me._Command23_12.Text = "В интернете"
		Me._Command23_12.UseVisualStyleBackColor = False
		'
		'_Command23_11
		'
		Me._Command23_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_11, CType(11, Short))
		Me._Command23_11.Location = New System.Drawing.Point(372, 246)
		Me._Command23_11.Name = "_Command23_11"
		Me._Command23_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_11.Size = New System.Drawing.Size(121, 22)
		Me._Command23_11.TabIndex = 126
		Me._Command23_11.Text = "В интернете"
		Me._Command23_11.UseVisualStyleBackColor = False
		'
		'_Command23_10
		'
		Me._Command23_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_10, CType(10, Short))
		Me._Command23_10.Location = New System.Drawing.Point(372, 225)
		Me._Command23_10.Name = "_Command23_10"
		Me._Command23_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_10.Size = New System.Drawing.Size(121, 22)
		Me._Command23_10.TabIndex = 125
		Me._Command23_10.Text = "В интернете"
		Me._Command23_10.UseVisualStyleBackColor = False
		'
		'_Command23_9
		'
		Me._Command23_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_9, CType(9, Short))
		Me._Command23_9.Location = New System.Drawing.Point(372, 204)
		Me._Command23_9.Name = "_Command23_9"
		Me._Command23_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_9.Size = New System.Drawing.Size(121, 22)
		Me._Command23_9.TabIndex = 124
		Me._Command23_9.Text = "В интернете"
		Me._Command23_9.UseVisualStyleBackColor = False
		'
		'_Command23_8
		'
		Me._Command23_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_8, CType(8, Short))
		Me._Command23_8.Location = New System.Drawing.Point(372, 183)
		Me._Command23_8.Name = "_Command23_8"
		Me._Command23_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_8.Size = New System.Drawing.Size(121, 22)
		Me._Command23_8.TabIndex = 123
		Me._Command23_8.Text = "В интернете"
		Me._Command23_8.UseVisualStyleBackColor = False
		'
		'_Command23_7
		'
		Me._Command23_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_7, CType(7, Short))
		Me._Command23_7.Location = New System.Drawing.Point(372, 162)
		Me._Command23_7.Name = "_Command23_7"
		Me._Command23_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_7.Size = New System.Drawing.Size(121, 22)
		Me._Command23_7.TabIndex = 122
		Me._Command23_7.Text = "В интернете"
		Me._Command23_7.UseVisualStyleBackColor = False
		'
		'_Command23_6
		'
		Me._Command23_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_6, CType(6, Short))
		Me._Command23_6.Location = New System.Drawing.Point(372, 141)
		Me._Command23_6.Name = "_Command23_6"
		Me._Command23_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_6.Size = New System.Drawing.Size(121, 22)
		Me._Command23_6.TabIndex = 121
		Me._Command23_6.Text = "В интернете"
		Me._Command23_6.UseVisualStyleBackColor = False
		'
		'_Command23_5
		'
		Me._Command23_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_5, CType(5, Short))
		Me._Command23_5.Location = New System.Drawing.Point(372, 120)
		Me._Command23_5.Name = "_Command23_5"
		Me._Command23_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_5.Size = New System.Drawing.Size(121, 22)
		Me._Command23_5.TabIndex = 120
		Me._Command23_5.Text = "В интернете"
		Me._Command23_5.UseVisualStyleBackColor = False
		'
		'_Command23_4
		'
		Me._Command23_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_4, CType(4, Short))
		Me._Command23_4.Location = New System.Drawing.Point(372, 99)
		Me._Command23_4.Name = "_Command23_4"
		Me._Command23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_4.Size = New System.Drawing.Size(121, 22)
		Me._Command23_4.TabIndex = 119
		Me._Command23_4.Text = "В интернете"
		Me._Command23_4.UseVisualStyleBackColor = False
		'
		'_Command23_3
		'
		Me._Command23_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_3, CType(3, Short))
		Me._Command23_3.Location = New System.Drawing.Point(372, 78)
		Me._Command23_3.Name = "_Command23_3"
		Me._Command23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_3.Size = New System.Drawing.Size(121, 22)
		Me._Command23_3.TabIndex = 118
		Me._Command23_3.Text = "В интернете"
		Me._Command23_3.UseVisualStyleBackColor = False
		'
		'_Command23_2
		'
		Me._Command23_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_2, CType(2, Short))
		Me._Command23_2.Location = New System.Drawing.Point(372, 57)
		Me._Command23_2.Name = "_Command23_2"
		Me._Command23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_2.Size = New System.Drawing.Size(121, 22)
		Me._Command23_2.TabIndex = 117
		Me._Command23_2.Text = "В интернете"
		Me._Command23_2.UseVisualStyleBackColor = False
		'
		'_Command23_1
		'
		Me._Command23_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_1, CType(1, Short))
		Me._Command23_1.Location = New System.Drawing.Point(372, 36)
		Me._Command23_1.Name = "_Command23_1"
		Me._Command23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_1.Size = New System.Drawing.Size(121, 22)
		Me._Command23_1.TabIndex = 116
		Me._Command23_1.Text = "В интернете"
		Me._Command23_1.UseVisualStyleBackColor = False
		'
		'_Text36_22
		'
		Me._Text36_22.AcceptsReturn = True
		Me._Text36_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_22.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_22, CType(22, Short))
		Me._Text36_22.Location = New System.Drawing.Point(120, 268)
		Me._Text36_22.MaxLength = 0
		Me._Text36_22.Name = "_Text36_22"
		Me._Text36_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_22.Size = New System.Drawing.Size(45, 20)
		Me._Text36_22.TabIndex = 114
		'
		'_Check36_22
		'
		Me._Check36_22.AutoSize = True
		Me._Check36_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_22, CType(22, Short))
		Me._Check36_22.Location = New System.Drawing.Point(168, 270)
		Me._Check36_22.Name = "_Check36_22"
		Me._Check36_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_22.Size = New System.Drawing.Size(53, 18)
		Me._Check36_22.TabIndex = 113
		Me._Check36_22.Text = "Авто"
		Me._Check36_22.UseVisualStyleBackColor = False
		'
		'_Combo1_12
		'
		Me._Combo1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_12.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_12, CType(12, Short))
		Me._Combo1_12.Items.AddRange(New Object() {"ЗЖБИ-500"})
		Me._Combo1_12.Location = New System.Drawing.Point(246, 267)
		Me._Combo1_12.Name = "_Combo1_12"
		Me._Combo1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_12.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_12.TabIndex = 112
		'
		'_Combo1_11
		'
		Me._Combo1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_11.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_11, CType(11, Short))
		Me._Combo1_11.Location = New System.Drawing.Point(246, 246)
		Me._Combo1_11.Name = "_Combo1_11"
		Me._Combo1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_11.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_11.TabIndex = 111
		'
		'_Combo1_10
		'
		Me._Combo1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_10.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_10, CType(10, Short))
		Me._Combo1_10.Items.AddRange(New Object() {"Технониколь"})
		Me._Combo1_10.Location = New System.Drawing.Point(246, 225)
		Me._Combo1_10.Name = "_Combo1_10"
		Me._Combo1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_10.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_10.TabIndex = 110
		'
		'_Combo1_9
		'
		Me._Combo1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_9.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_9, CType(9, Short))
		Me._Combo1_9.Items.AddRange(New Object() {"ЗЖБИ-500", "Дом"})
		Me._Combo1_9.Location = New System.Drawing.Point(246, 204)
		Me._Combo1_9.Name = "_Combo1_9"
		Me._Combo1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_9.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_9.TabIndex = 109
		'
		'_Combo1_8
		'
		Me._Combo1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_8.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_8, CType(8, Short))
		Me._Combo1_8.Items.AddRange(New Object() {"Mnogonado DO"})
		Me._Combo1_8.Location = New System.Drawing.Point(246, 183)
		Me._Combo1_8.Name = "_Combo1_8"
		Me._Combo1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_8.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_8.TabIndex = 108
		'
		'_Combo1_7
		'
		Me._Combo1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_7.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_7, CType(7, Short))
		Me._Combo1_7.Items.AddRange(New Object() {"ЗЖБИ-500"})
		Me._Combo1_7.Location = New System.Drawing.Point(246, 162)
		Me._Combo1_7.Name = "_Combo1_7"
		Me._Combo1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_7.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_7.TabIndex = 107
		'
		'_Combo1_6
		'
		Me._Combo1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_6.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_6, CType(6, Short))
		Me._Combo1_6.Items.AddRange(New Object() {"ЗЖБИ-500"})
		Me._Combo1_6.Location = New System.Drawing.Point(246, 141)
		Me._Combo1_6.Name = "_Combo1_6"
		Me._Combo1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_6.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_6.TabIndex = 106
		'
		'_Combo1_5
		'
		Me._Combo1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_5.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_5, CType(5, Short))
		Me._Combo1_5.Items.AddRange(New Object() {"ООО 'Феррум'", "Союз ЛиБ"})
		Me._Combo1_5.Location = New System.Drawing.Point(246, 120)
		Me._Combo1_5.Name = "_Combo1_5"
		Me._Combo1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_5.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_5.TabIndex = 105
		'
		'_Combo1_4
		'
		Me._Combo1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_4.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_4, CType(4, Short))
		Me._Combo1_4.Location = New System.Drawing.Point(246, 99)
		Me._Combo1_4.Name = "_Combo1_4"
		Me._Combo1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_4.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_4.TabIndex = 104
		'
		'_Combo1_3
		'
		Me._Combo1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_3.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_3, CType(3, Short))
		Me._Combo1_3.Items.AddRange(New Object() {"МЦОЗ"})
		Me._Combo1_3.Location = New System.Drawing.Point(246, 78)
		Me._Combo1_3.Name = "_Combo1_3"
		Me._Combo1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_3.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_3.TabIndex = 103
		'
		'_Combo1_2
		'
		Me._Combo1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_2.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_2, CType(2, Short))
		Me._Combo1_2.Items.AddRange(New Object() {"Камень-Лайф"})
		Me._Combo1_2.Location = New System.Drawing.Point(246, 57)
		Me._Combo1_2.Name = "_Combo1_2"
		Me._Combo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_2.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_2.TabIndex = 102
		'
		'_Combo1_1
		'
		Me._Combo1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_1.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_1, CType(1, Short))
		Me._Combo1_1.Items.AddRange(New Object() {"ЗЖБИ-500", "Дом", "Строитель-М"})
		Me._Combo1_1.Location = New System.Drawing.Point(246, 36)
		Me._Combo1_1.Name = "_Combo1_1"
		Me._Combo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_1.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_1.TabIndex = 101
		'
		'_Check36_21
		'
		Me._Check36_21.AutoSize = True
		Me._Check36_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_21, CType(21, Short))
		Me._Check36_21.Location = New System.Drawing.Point(168, 249)
		Me._Check36_21.Name = "_Check36_21"
		Me._Check36_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_21.Size = New System.Drawing.Size(53, 18)
		Me._Check36_21.TabIndex = 100
		Me._Check36_21.Text = "Авто"
		Me._Check36_21.UseVisualStyleBackColor = False
		'
		'_Check36_20
		'
		Me._Check36_20.AutoSize = True
		Me._Check36_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_20, CType(20, Short))
		Me._Check36_20.Location = New System.Drawing.Point(168, 228)
		Me._Check36_20.Name = "_Check36_20"
		Me._Check36_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_20.Size = New System.Drawing.Size(53, 18)
		Me._Check36_20.TabIndex = 99
		Me._Check36_20.Text = "Авто"
		Me._Check36_20.UseVisualStyleBackColor = False
		'
		'_Check36_19
		'
		Me._Check36_19.AutoSize = True
		Me._Check36_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_19, CType(19, Short))
		Me._Check36_19.Location = New System.Drawing.Point(168, 207)
		Me._Check36_19.Name = "_Check36_19"
		Me._Check36_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_19.Size = New System.Drawing.Size(53, 18)
		Me._Check36_19.TabIndex = 98
		Me._Check36_19.Text = "Авто"
		Me._Check36_19.UseVisualStyleBackColor = False
		'
		'_Check36_18
		'
		Me._Check36_18.AutoSize = True
		Me._Check36_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_18, CType(18, Short))
		Me._Check36_18.Location = New System.Drawing.Point(168, 186)
		Me._Check36_18.Name = "_Check36_18"
		Me._Check36_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_18.Size = New System.Drawing.Size(53, 18)
		Me._Check36_18.TabIndex = 97
		Me._Check36_18.Text = "Авто"
		Me._Check36_18.UseVisualStyleBackColor = False
		'
		'_Check36_17
		'
		Me._Check36_17.AutoSize = True
		Me._Check36_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_17, CType(17, Short))
		Me._Check36_17.Location = New System.Drawing.Point(168, 165)
		Me._Check36_17.Name = "_Check36_17"
		Me._Check36_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_17.Size = New System.Drawing.Size(53, 18)
		Me._Check36_17.TabIndex = 96
		Me._Check36_17.Text = "Авто"
		Me._Check36_17.UseVisualStyleBackColor = False
		'
		'_Check36_16
		'
		Me._Check36_16.AutoSize = True
		Me._Check36_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_16, CType(16, Short))
		Me._Check36_16.Location = New System.Drawing.Point(168, 144)
		Me._Check36_16.Name = "_Check36_16"
		Me._Check36_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_16.Size = New System.Drawing.Size(53, 18)
		Me._Check36_16.TabIndex = 95
		Me._Check36_16.Text = "Авто"
		Me._Check36_16.UseVisualStyleBackColor = False
		'
		'_Check36_15
		'
		Me._Check36_15.AutoSize = True
		Me._Check36_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_15, CType(15, Short))
		Me._Check36_15.Location = New System.Drawing.Point(168, 123)
		Me._Check36_15.Name = "_Check36_15"
		Me._Check36_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_15.Size = New System.Drawing.Size(53, 18)
		Me._Check36_15.TabIndex = 94
		Me._Check36_15.Text = "Авто"
		Me._Check36_15.UseVisualStyleBackColor = False
		'
		'_Check36_14
		'
		Me._Check36_14.AutoSize = True
		Me._Check36_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_14, CType(14, Short))
		Me._Check36_14.Location = New System.Drawing.Point(168, 102)
		Me._Check36_14.Name = "_Check36_14"
		Me._Check36_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_14.Size = New System.Drawing.Size(53, 18)
		Me._Check36_14.TabIndex = 93
		Me._Check36_14.Text = "Авто"
		Me._Check36_14.UseVisualStyleBackColor = False
		'
		'_Check36_13
		'
		Me._Check36_13.AutoSize = True
		Me._Check36_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_13, CType(13, Short))
		Me._Check36_13.Location = New System.Drawing.Point(168, 81)
		Me._Check36_13.Name = "_Check36_13"
		Me._Check36_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_13.Size = New System.Drawing.Size(53, 18)
		Me._Check36_13.TabIndex = 92
		Me._Check36_13.Text = "Авто"
		Me._Check36_13.UseVisualStyleBackColor = False
		'
		'_Check36_12
		'
		Me._Check36_12.AutoSize = True
		Me._Check36_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_12, CType(12, Short))
		Me._Check36_12.Location = New System.Drawing.Point(168, 60)
		Me._Check36_12.Name = "_Check36_12"
		Me._Check36_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_12.Size = New System.Drawing.Size(53, 18)
		Me._Check36_12.TabIndex = 91
		Me._Check36_12.Text = "Авто"
		Me._Check36_12.UseVisualStyleBackColor = False
		'
		'_Check36_11
		'
		Me._Check36_11.AutoSize = True
		Me._Check36_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_11, CType(11, Short))
		Me._Check36_11.Location = New System.Drawing.Point(168, 39)
		Me._Check36_11.Name = "_Check36_11"
		Me._Check36_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_11.Size = New System.Drawing.Size(53, 18)
		Me._Check36_11.TabIndex = 90
		Me._Check36_11.Text = "Авто"
		Me._Check36_11.UseVisualStyleBackColor = False
		'
		'_Check36_10
		'
		Me._Check36_10.AutoSize = True
		Me._Check36_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check36_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_10, CType(10, Short))
		Me._Check36_10.Location = New System.Drawing.Point(168, 18)
		Me._Check36_10.Name = "_Check36_10"
		Me._Check36_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_10.Size = New System.Drawing.Size(53, 18)
		Me._Check36_10.TabIndex = 89
		Me._Check36_10.Text = "Авто"
		Me._Check36_10.UseVisualStyleBackColor = False
		'
		'_Text36_21
		'
		Me._Text36_21.AcceptsReturn = True
		Me._Text36_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_21.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_21, CType(21, Short))
		Me._Text36_21.Location = New System.Drawing.Point(120, 247)
		Me._Text36_21.MaxLength = 0
		Me._Text36_21.Name = "_Text36_21"
		Me._Text36_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_21.Size = New System.Drawing.Size(45, 20)
		Me._Text36_21.TabIndex = 67
		'
		'_Text36_20
		'
		Me._Text36_20.AcceptsReturn = True
		Me._Text36_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_20.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_20, CType(20, Short))
		Me._Text36_20.Location = New System.Drawing.Point(120, 226)
		Me._Text36_20.MaxLength = 0
		Me._Text36_20.Name = "_Text36_20"
		Me._Text36_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_20.Size = New System.Drawing.Size(45, 20)
		Me._Text36_20.TabIndex = 66
		'
		'_Text36_19
		'
		Me._Text36_19.AcceptsReturn = True
		Me._Text36_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_19.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_19, CType(19, Short))
		Me._Text36_19.Location = New System.Drawing.Point(120, 205)
		Me._Text36_19.MaxLength = 0
		Me._Text36_19.Name = "_Text36_19"
		Me._Text36_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_19.Size = New System.Drawing.Size(45, 20)
		Me._Text36_19.TabIndex = 65
		'
		'_Text36_18
		'
		Me._Text36_18.AcceptsReturn = True
		Me._Text36_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_18.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_18, CType(18, Short))
		Me._Text36_18.Location = New System.Drawing.Point(120, 184)
		Me._Text36_18.MaxLength = 0
		Me._Text36_18.Name = "_Text36_18"
		Me._Text36_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_18.Size = New System.Drawing.Size(45, 20)
		Me._Text36_18.TabIndex = 64
		'
		'_Text36_17
		'
		Me._Text36_17.AcceptsReturn = True
		Me._Text36_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_17.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_17, CType(17, Short))
		Me._Text36_17.Location = New System.Drawing.Point(120, 163)
		Me._Text36_17.MaxLength = 0
		Me._Text36_17.Name = "_Text36_17"
		Me._Text36_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_17.Size = New System.Drawing.Size(45, 20)
		Me._Text36_17.TabIndex = 63
		'
		'_Text36_16
		'
		Me._Text36_16.AcceptsReturn = True
		Me._Text36_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_16.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_16, CType(16, Short))
		Me._Text36_16.Location = New System.Drawing.Point(120, 142)
		Me._Text36_16.MaxLength = 0
		Me._Text36_16.Name = "_Text36_16"
		Me._Text36_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_16.Size = New System.Drawing.Size(45, 20)
		Me._Text36_16.TabIndex = 62
		'
		'_Text36_15
		'
		Me._Text36_15.AcceptsReturn = True
		Me._Text36_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_15.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_15, CType(15, Short))
		Me._Text36_15.Location = New System.Drawing.Point(120, 121)
		Me._Text36_15.MaxLength = 0
		Me._Text36_15.Name = "_Text36_15"
		Me._Text36_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_15.Size = New System.Drawing.Size(45, 20)
		Me._Text36_15.TabIndex = 61
		'
		'_Text36_14
		'
		Me._Text36_14.AcceptsReturn = True
		Me._Text36_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_14.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_14, CType(14, Short))
		Me._Text36_14.Location = New System.Drawing.Point(120, 100)
		Me._Text36_14.MaxLength = 0
		Me._Text36_14.Name = "_Text36_14"
		Me._Text36_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_14.Size = New System.Drawing.Size(45, 20)
		Me._Text36_14.TabIndex = 60
		'
		'_Text36_13
		'
		Me._Text36_13.AcceptsReturn = True
		Me._Text36_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_13.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_13, CType(13, Short))
		Me._Text36_13.Location = New System.Drawing.Point(120, 79)
		Me._Text36_13.MaxLength = 0
		Me._Text36_13.Name = "_Text36_13"
		Me._Text36_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_13.Size = New System.Drawing.Size(45, 20)
		Me._Text36_13.TabIndex = 59
		'
		'_Text36_12
		'
		Me._Text36_12.AcceptsReturn = True
		Me._Text36_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_12.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_12, CType(12, Short))
		Me._Text36_12.Location = New System.Drawing.Point(120, 58)
		Me._Text36_12.MaxLength = 0
		Me._Text36_12.Name = "_Text36_12"
		Me._Text36_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_12.Size = New System.Drawing.Size(45, 20)
		Me._Text36_12.TabIndex = 58
		'
		'_Text36_11
		'
		Me._Text36_11.AcceptsReturn = True
		Me._Text36_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_11.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_11, CType(11, Short))
		Me._Text36_11.Location = New System.Drawing.Point(120, 37)
		Me._Text36_11.MaxLength = 0
		Me._Text36_11.Name = "_Text36_11"
		Me._Text36_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_11.Size = New System.Drawing.Size(45, 20)
		Me._Text36_11.TabIndex = 57
		'
		'_Text36_10
		'
		Me._Text36_10.AcceptsReturn = True
		Me._Text36_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text36_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text36_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text36_10.ForeColor = System.Drawing.Color.White
		Me.Text36.SetIndex(Me._Text36_10, CType(10, Short))
		Me._Text36_10.Location = New System.Drawing.Point(120, 16)
		Me._Text36_10.MaxLength = 0
		Me._Text36_10.Name = "_Text36_10"
		Me._Text36_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text36_10.Size = New System.Drawing.Size(45, 20)
		Me._Text36_10.TabIndex = 56
		'
		'Command18
		'
		Me.Command18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command18.Location = New System.Drawing.Point(219, 15)
		Me.Command18.Name = "Command18"
		Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command18.Size = New System.Drawing.Size(22, 274)
		Me.Command18.TabIndex = 4
		Me.Command18.Text = "?"
		Me.Command18.UseVisualStyleBackColor = False
		'
		'_Combo1_0
		'
		Me._Combo1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Combo1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_0.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_0, CType(0, Short))
		Me._Combo1_0.Items.AddRange(New Object() {"Камень-Лайф", "ПКФ Орион"})
		Me._Combo1_0.Location = New System.Drawing.Point(246, 15)
		Me._Combo1_0.Name = "_Combo1_0"
		Me._Combo1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_0.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_0.TabIndex = 3
		'
		'_Command23_0
		'
		Me._Command23_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Command23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_0, CType(0, Short))
		Me._Command23_0.Location = New System.Drawing.Point(372, 15)
		Me._Command23_0.Name = "_Command23_0"
		Me._Command23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_0.Size = New System.Drawing.Size(121, 22)
		Me._Command23_0.TabIndex = 2
		Me._Command23_0.Text = "В интернете"
		Me._Command23_0.UseVisualStyleBackColor = False
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.White
		Me.Label11.Location = New System.Drawing.Point(6, 270)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(110, 14)
		Me.Label11.TabIndex = 115
		Me.Label11.Text = "Сб. подушка, руб/шт"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.White
		Me.Label4.Location = New System.Drawing.Point(6, 249)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(107, 14)
		Me.Label4.TabIndex = 45
		Me.Label4.Text = "Обм.гидроиз.,руб/кг"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.White
		Me.Label3.Location = New System.Drawing.Point(6, 228)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(108, 14)
		Me.Label3.TabIndex = 44
		Me.Label3.Text = "Рул.гидроиз.,руб/м2"
		'
		'Label32
		'
		Me.Label32.AutoSize = True
		Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label32.ForeColor = System.Drawing.Color.White
		Me.Label32.Location = New System.Drawing.Point(12, 123)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(92, 14)
		Me.Label32.TabIndex = 14
		Me.Label32.Text = "Арматура, руб/т"
		'
		'Label33
		'
		Me.Label33.AutoSize = True
		Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label33.ForeColor = System.Drawing.Color.White
		Me.Label33.Location = New System.Drawing.Point(12, 102)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(73, 14)
		Me.Label33.TabIndex = 13
		Me.Label33.Text = "Вода, руб/м3"
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label34.ForeColor = System.Drawing.Color.White
		Me.Label34.Location = New System.Drawing.Point(12, 81)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(78, 14)
		Me.Label34.TabIndex = 12
		Me.Label34.Text = "Цемент, руб/т"
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label35.ForeColor = System.Drawing.Color.White
		Me.Label35.Location = New System.Drawing.Point(12, 60)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(78, 14)
		Me.Label35.TabIndex = 11
		Me.Label35.Text = "Песок, руб/м3"
		'
		'Label36
		'
		Me.Label36.AutoSize = True
		Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label36.ForeColor = System.Drawing.Color.White
		Me.Label36.Location = New System.Drawing.Point(12, 42)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(79, 14)
		Me.Label36.TabIndex = 10
		Me.Label36.Text = "Бетон, руб/м3"
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label19.ForeColor = System.Drawing.Color.White
		Me.Label19.Location = New System.Drawing.Point(12, 21)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(88, 14)
		Me.Label19.TabIndex = 9
		Me.Label19.Text = "Щебень, руб/м3"
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label38.ForeColor = System.Drawing.Color.White
		Me.Label38.Location = New System.Drawing.Point(12, 144)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(74, 14)
		Me.Label38.TabIndex = 8
		Me.Label38.Text = "Сваи, руб/шт"
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label39.ForeColor = System.Drawing.Color.White
		Me.Label39.Location = New System.Drawing.Point(12, 168)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(94, 14)
		Me.Label39.TabIndex = 7
		Me.Label39.Text = "Ф. балки , руб/шт"
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label42.ForeColor = System.Drawing.Color.White
		Me.Label42.Location = New System.Drawing.Point(12, 188)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(82, 14)
		Me.Label42.TabIndex = 6
		Me.Label42.Text = "Доска , руб/м3"
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label46.ForeColor = System.Drawing.Color.White
		Me.Label46.Location = New System.Drawing.Point(6, 207)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(106, 14)
		Me.Label46.TabIndex = 5
		Me.Label46.Text = "Блоки ФБС , руб/м3"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(531, 318)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(484, 49)
		Me.Label12.TabIndex = 133
		Me.Label12.Text = "Если будешь добавлять элементы, то не забудь добавить в сохранение и загрузку и в" &
	" процедура formload и formactivate на этой форме и в кнопке 39 Расчет на form1"
		Me.Label12.Visible = False
		'
		'Form2
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1046, 437)
		Me.Controls.Add(Me.Frame7)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Материалы и дополнительные затраты"
		Me.Frame7.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame5.ResumeLayout(False)
		Me.Frame5.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		CType(Me.Check36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text36, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
