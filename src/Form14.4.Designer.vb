Partial Class Form14
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Command17 = New System.Windows.Forms.Button
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me._Combo1_25 = New System.Windows.Forms.ComboBox
		Me._Command23_25 = New System.Windows.Forms.Button
		Me._Text7_25 = New System.Windows.Forms.TextBox
		Me._Check36_30 = New System.Windows.Forms.CheckBox
		Me._Check36_29 = New System.Windows.Forms.CheckBox
		Me._Text7_24 = New System.Windows.Forms.TextBox
		Me._Command23_24 = New System.Windows.Forms.Button
		Me._Combo1_24 = New System.Windows.Forms.ComboBox
		Me._Combo1_23 = New System.Windows.Forms.ComboBox
		Me._Command23_23 = New System.Windows.Forms.Button
		Me._Text7_23 = New System.Windows.Forms.TextBox
		Me._Check36_23 = New System.Windows.Forms.CheckBox
		Me.Command34 = New System.Windows.Forms.Button
		Me._Check36_22 = New System.Windows.Forms.CheckBox
		Me._Text7_22 = New System.Windows.Forms.TextBox
		Me._Command23_22 = New System.Windows.Forms.Button
		Me._Combo1_22 = New System.Windows.Forms.ComboBox
		Me._Combo1_21 = New System.Windows.Forms.ComboBox
		Me._Command23_21 = New System.Windows.Forms.Button
		Me._Text7_21 = New System.Windows.Forms.TextBox
		Me._Check36_21 = New System.Windows.Forms.CheckBox
		Me._Check36_20 = New System.Windows.Forms.CheckBox
		Me._Text7_20 = New System.Windows.Forms.TextBox
		Me._Command23_20 = New System.Windows.Forms.Button
		Me._Combo1_20 = New System.Windows.Forms.ComboBox
		Me._Check36_19 = New System.Windows.Forms.CheckBox
		Me._Text7_19 = New System.Windows.Forms.TextBox
		Me._Command23_19 = New System.Windows.Forms.Button
		Me._Combo1_19 = New System.Windows.Forms.ComboBox
		Me._Combo1_18 = New System.Windows.Forms.ComboBox
		Me._Command23_18 = New System.Windows.Forms.Button
		Me._Text7_18 = New System.Windows.Forms.TextBox
		Me._Check36_18 = New System.Windows.Forms.CheckBox
		Me._Check36_17 = New System.Windows.Forms.CheckBox
		Me._Text7_17 = New System.Windows.Forms.TextBox
		Me._Command23_17 = New System.Windows.Forms.Button
		Me._Combo1_17 = New System.Windows.Forms.ComboBox
		Me._Check36_16 = New System.Windows.Forms.CheckBox
		Me._Text7_16 = New System.Windows.Forms.TextBox
		Me._Command23_16 = New System.Windows.Forms.Button
		Me._Combo1_16 = New System.Windows.Forms.ComboBox
		Me._Check36_15 = New System.Windows.Forms.CheckBox
		Me._Text7_15 = New System.Windows.Forms.TextBox
		Me._Command23_15 = New System.Windows.Forms.Button
		Me._Combo1_15 = New System.Windows.Forms.ComboBox
		Me._Check36_14 = New System.Windows.Forms.CheckBox
		Me._Text7_14 = New System.Windows.Forms.TextBox
		Me._Command23_14 = New System.Windows.Forms.Button
		Me._Combo1_14 = New System.Windows.Forms.ComboBox
		Me._Check36_13 = New System.Windows.Forms.CheckBox
		Me._Text7_13 = New System.Windows.Forms.TextBox
		Me._Command23_13 = New System.Windows.Forms.Button
		Me._Combo1_13 = New System.Windows.Forms.ComboBox
		Me._Check36_12 = New System.Windows.Forms.CheckBox
		Me._Text7_12 = New System.Windows.Forms.TextBox
		Me._Command23_12 = New System.Windows.Forms.Button
		Me._Combo1_12 = New System.Windows.Forms.ComboBox
		Me._Check36_11 = New System.Windows.Forms.CheckBox
		Me._Text7_11 = New System.Windows.Forms.TextBox
		Me._Command23_11 = New System.Windows.Forms.Button
		Me._Combo1_11 = New System.Windows.Forms.ComboBox
		Me._Check36_10 = New System.Windows.Forms.CheckBox
		Me._Text7_10 = New System.Windows.Forms.TextBox
		Me._Command23_10 = New System.Windows.Forms.Button
		Me._Combo1_10 = New System.Windows.Forms.ComboBox
		Me._Check36_9 = New System.Windows.Forms.CheckBox
		Me._Text7_9 = New System.Windows.Forms.TextBox
		Me._Command23_9 = New System.Windows.Forms.Button
		Me._Combo1_9 = New System.Windows.Forms.ComboBox
		Me._Check36_8 = New System.Windows.Forms.CheckBox
		Me._Text7_8 = New System.Windows.Forms.TextBox
		Me._Command23_8 = New System.Windows.Forms.Button
		Me._Combo1_8 = New System.Windows.Forms.ComboBox
		Me._Check36_7 = New System.Windows.Forms.CheckBox
		Me._Text7_7 = New System.Windows.Forms.TextBox
		Me._Command23_7 = New System.Windows.Forms.Button
		Me._Combo1_7 = New System.Windows.Forms.ComboBox
		Me._Check36_6 = New System.Windows.Forms.CheckBox
		Me._Text7_6 = New System.Windows.Forms.TextBox
		Me._Command23_6 = New System.Windows.Forms.Button
		Me._Combo1_6 = New System.Windows.Forms.ComboBox
		Me._Check36_0 = New System.Windows.Forms.CheckBox
		Me._Text7_0 = New System.Windows.Forms.TextBox
		Me._Command23_0 = New System.Windows.Forms.Button
		Me._Combo1_0 = New System.Windows.Forms.ComboBox
		Me.Command1 = New System.Windows.Forms.Button
		Me._Combo1_1 = New System.Windows.Forms.ComboBox
		Me._Command23_1 = New System.Windows.Forms.Button
		Me._Text7_1 = New System.Windows.Forms.TextBox
		Me._Check36_1 = New System.Windows.Forms.CheckBox
		Me._Combo1_2 = New System.Windows.Forms.ComboBox
		Me._Command23_2 = New System.Windows.Forms.Button
		Me._Text7_2 = New System.Windows.Forms.TextBox
		Me._Check36_2 = New System.Windows.Forms.CheckBox
		Me._Check36_3 = New System.Windows.Forms.CheckBox
		Me._Text7_3 = New System.Windows.Forms.TextBox
		Me._Command23_3 = New System.Windows.Forms.Button
		Me._Combo1_3 = New System.Windows.Forms.ComboBox
		Me._Check36_4 = New System.Windows.Forms.CheckBox
		Me._Text7_4 = New System.Windows.Forms.TextBox
		Me._Command23_4 = New System.Windows.Forms.Button
		Me._Combo1_4 = New System.Windows.Forms.ComboBox
		Me._Check36_5 = New System.Windows.Forms.CheckBox
		Me._Text7_5 = New System.Windows.Forms.TextBox
		Me._Command23_5 = New System.Windows.Forms.Button
		Me._Combo1_5 = New System.Windows.Forms.ComboBox
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Command26 = New System.Windows.Forms.Button
		Me._Check37_22 = New System.Windows.Forms.CheckBox
		Me._Text36_22 = New System.Windows.Forms.TextBox
		Me._Text36_21 = New System.Windows.Forms.TextBox
		Me._Check37_21 = New System.Windows.Forms.CheckBox
		Me.Command29 = New System.Windows.Forms.Button
		Me.Command28 = New System.Windows.Forms.Button
		Me._Check37_20 = New System.Windows.Forms.CheckBox
		Me._Text36_20 = New System.Windows.Forms.TextBox
		Me.Command25 = New System.Windows.Forms.Button
		Me._Text36_19 = New System.Windows.Forms.TextBox
		Me._Check37_19 = New System.Windows.Forms.CheckBox
		Me.Command21 = New System.Windows.Forms.Button
		Me._Text36_18 = New System.Windows.Forms.TextBox
		Me._Check37_18 = New System.Windows.Forms.CheckBox
		Me.Command20 = New System.Windows.Forms.Button
		Me.Command19 = New System.Windows.Forms.Button
		Me._Check37_17 = New System.Windows.Forms.CheckBox
		Me._Text36_17 = New System.Windows.Forms.TextBox
		Me.Command18 = New System.Windows.Forms.Button
		Me._Check37_16 = New System.Windows.Forms.CheckBox
		Me._Text36_16 = New System.Windows.Forms.TextBox
		Me._Text36_15 = New System.Windows.Forms.TextBox
		Me._Check37_15 = New System.Windows.Forms.CheckBox
		Me.Command16 = New System.Windows.Forms.Button
		Me.Command15 = New System.Windows.Forms.Button
		Me._Check37_14 = New System.Windows.Forms.CheckBox
		Me._Text36_14 = New System.Windows.Forms.TextBox
		Me.Command14 = New System.Windows.Forms.Button
		Me._Check37_13 = New System.Windows.Forms.CheckBox
		Me._Text36_13 = New System.Windows.Forms.TextBox
		Me._Text36_12 = New System.Windows.Forms.TextBox
		Me._Check37_12 = New System.Windows.Forms.CheckBox
		Me.Command13 = New System.Windows.Forms.Button
		Me.Command12 = New System.Windows.Forms.Button
		Me._Check37_11 = New System.Windows.Forms.CheckBox
		Me._Text36_11 = New System.Windows.Forms.TextBox
		Me.Command11 = New System.Windows.Forms.Button
		Me._Check37_10 = New System.Windows.Forms.CheckBox
		Me._Text36_10 = New System.Windows.Forms.TextBox
		Me.Command10 = New System.Windows.Forms.Button
		Me._Check37_9 = New System.Windows.Forms.CheckBox
		Me._Text36_9 = New System.Windows.Forms.TextBox
		Me.Command9 = New System.Windows.Forms.Button
		Me._Check37_8 = New System.Windows.Forms.CheckBox
		Me._Text36_8 = New System.Windows.Forms.TextBox
		Me.Command8 = New System.Windows.Forms.Button
		Me._Check37_7 = New System.Windows.Forms.CheckBox
		Me._Text36_7 = New System.Windows.Forms.TextBox
		Me.Command7 = New System.Windows.Forms.Button
		Me._Check37_6 = New System.Windows.Forms.CheckBox
		Me._Text36_6 = New System.Windows.Forms.TextBox
		Me.Command6 = New System.Windows.Forms.Button
		Me._Check37_5 = New System.Windows.Forms.CheckBox
		Me._Text36_5 = New System.Windows.Forms.TextBox
		Me.Command5 = New System.Windows.Forms.Button
		Me._Check37_4 = New System.Windows.Forms.CheckBox
		Me._Text36_4 = New System.Windows.Forms.TextBox
		Me.Command4 = New System.Windows.Forms.Button
		Me._Check37_3 = New System.Windows.Forms.CheckBox
		Me._Text36_3 = New System.Windows.Forms.TextBox
		Me.Command3 = New System.Windows.Forms.Button
		Me._Check37_2 = New System.Windows.Forms.CheckBox
		Me._Text36_2 = New System.Windows.Forms.TextBox
		Me.Command2 = New System.Windows.Forms.Button
		Me._Check37_1 = New System.Windows.Forms.CheckBox
		Me._Text36_1 = New System.Windows.Forms.TextBox
		Me._Text36_0 = New System.Windows.Forms.TextBox
		Me._Check37_0 = New System.Windows.Forms.CheckBox
		Me.Command44 = New System.Windows.Forms.Button
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Command22 = New System.Windows.Forms.Button
		Me._Check36_28 = New System.Windows.Forms.CheckBox
		Me._Check36_27 = New System.Windows.Forms.CheckBox
		Me._Check36_26 = New System.Windows.Forms.CheckBox
		Me._Check36_25 = New System.Windows.Forms.CheckBox
		Me._Check36_24 = New System.Windows.Forms.CheckBox
		Me._Text39_28 = New System.Windows.Forms.TextBox
		Me._Text39_27 = New System.Windows.Forms.TextBox
		Me._Text39_26 = New System.Windows.Forms.TextBox
		Me._Text39_25 = New System.Windows.Forms.TextBox
		Me._Text39_24 = New System.Windows.Forms.TextBox
		Me.Command24 = New System.Windows.Forms.Button
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Check36 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check37 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Command23 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Text36 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text39 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame1.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.Check36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		''
		'Frame1
		''
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Command17)
		Me.Frame1.Controls.Add(Me.Frame4)
		Me.Frame1.Controls.Add(Me.Frame3)
		Me.Frame1.Controls.Add(Me.Frame2)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(9, 3)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(976, 679)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		''
		'Command17
		''
		Me.Command17.BackColor = System.Drawing.Color.Red
		Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command17.Location = New System.Drawing.Point(126, 651)
		Me.Command17.Name = "Command17"
		Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command17.Size = New System.Drawing.Size(100, 19)
		Me.Command17.TabIndex = 195
		Me.Command17.Text = "Закрыть окно"
		Me.Command17.UseVisualStyleBackColor = False
		''
		'Frame4
		''
		Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame4.Controls.Add(Me._Combo1_25)
		Me.Frame4.Controls.Add(Me._Command23_25)
		Me.Frame4.Controls.Add(Me._Text7_25)
		Me.Frame4.Controls.Add(Me._Check36_30)
		Me.Frame4.Controls.Add(Me._Check36_29)
		Me.Frame4.Controls.Add(Me._Text7_24)
		Me.Frame4.Controls.Add(Me._Command23_24)
		Me.Frame4.Controls.Add(Me._Combo1_24)
		Me.Frame4.Controls.Add(Me._Combo1_23)
		Me.Frame4.Controls.Add(Me._Command23_23)
		Me.Frame4.Controls.Add(Me._Text7_23)
		Me.Frame4.Controls.Add(Me._Check36_23)
		Me.Frame4.Controls.Add(Me.Command34)
		Me.Frame4.Controls.Add(Me._Check36_22)
		Me.Frame4.Controls.Add(Me._Text7_22)
		Me.Frame4.Controls.Add(Me._Command23_22)
		Me.Frame4.Controls.Add(Me._Combo1_22)
		Me.Frame4.Controls.Add(Me._Combo1_21)
		Me.Frame4.Controls.Add(Me._Command23_21)
		Me.Frame4.Controls.Add(Me._Text7_21)
		Me.Frame4.Controls.Add(Me._Check36_21)
		Me.Frame4.Controls.Add(Me._Check36_20)
		Me.Frame4.Controls.Add(Me._Text7_20)
		Me.Frame4.Controls.Add(Me._Command23_20)
		Me.Frame4.Controls.Add(Me._Combo1_20)
		Me.Frame4.Controls.Add(Me._Check36_19)
		Me.Frame4.Controls.Add(Me._Text7_19)
		Me.Frame4.Controls.Add(Me._Command23_19)
		Me.Frame4.Controls.Add(Me._Combo1_19)
		Me.Frame4.Controls.Add(Me._Combo1_18)
		Me.Frame4.Controls.Add(Me._Command23_18)
		Me.Frame4.Controls.Add(Me._Text7_18)
		Me.Frame4.Controls.Add(Me._Check36_18)
		Me.Frame4.Controls.Add(Me._Check36_17)
		Me.Frame4.Controls.Add(Me._Text7_17)
		Me.Frame4.Controls.Add(Me._Command23_17)
		Me.Frame4.Controls.Add(Me._Combo1_17)
		Me.Frame4.Controls.Add(Me._Check36_16)
		Me.Frame4.Controls.Add(Me._Text7_16)
		Me.Frame4.Controls.Add(Me._Command23_16)
		Me.Frame4.Controls.Add(Me._Combo1_16)
		Me.Frame4.Controls.Add(Me._Check36_15)
		Me.Frame4.Controls.Add(Me._Text7_15)
		Me.Frame4.Controls.Add(Me._Command23_15)
		Me.Frame4.Controls.Add(Me._Combo1_15)
		Me.Frame4.Controls.Add(Me._Check36_14)
		Me.Frame4.Controls.Add(Me._Text7_14)
		Me.Frame4.Controls.Add(Me._Command23_14)
		Me.Frame4.Controls.Add(Me._Combo1_14)
		Me.Frame4.Controls.Add(Me._Check36_13)
		Me.Frame4.Controls.Add(Me._Text7_13)
		Me.Frame4.Controls.Add(Me._Command23_13)
		Me.Frame4.Controls.Add(Me._Combo1_13)
		Me.Frame4.Controls.Add(Me._Check36_12)
		Me.Frame4.Controls.Add(Me._Text7_12)
		Me.Frame4.Controls.Add(Me._Command23_12)
		Me.Frame4.Controls.Add(Me._Combo1_12)
		Me.Frame4.Controls.Add(Me._Check36_11)
		Me.Frame4.Controls.Add(Me._Text7_11)
		Me.Frame4.Controls.Add(Me._Command23_11)
		Me.Frame4.Controls.Add(Me._Combo1_11)
		Me.Frame4.Controls.Add(Me._Check36_10)
		Me.Frame4.Controls.Add(Me._Text7_10)
		Me.Frame4.Controls.Add(Me._Command23_10)
		Me.Frame4.Controls.Add(Me._Combo1_10)
		Me.Frame4.Controls.Add(Me._Check36_9)
		Me.Frame4.Controls.Add(Me._Text7_9)
		Me.Frame4.Controls.Add(Me._Command23_9)
		Me.Frame4.Controls.Add(Me._Combo1_9)
		Me.Frame4.Controls.Add(Me._Check36_8)
		Me.Frame4.Controls.Add(Me._Text7_8)
		Me.Frame4.Controls.Add(Me._Command23_8)
		Me.Frame4.Controls.Add(Me._Combo1_8)
		Me.Frame4.Controls.Add(Me._Check36_7)
		Me.Frame4.Controls.Add(Me._Text7_7)
		Me.Frame4.Controls.Add(Me._Command23_7)
		Me.Frame4.Controls.Add(Me._Combo1_7)
		Me.Frame4.Controls.Add(Me._Check36_6)
		Me.Frame4.Controls.Add(Me._Text7_6)
		Me.Frame4.Controls.Add(Me._Command23_6)
		Me.Frame4.Controls.Add(Me._Combo1_6)
		Me.Frame4.Controls.Add(Me._Check36_0)
		Me.Frame4.Controls.Add(Me._Text7_0)
		Me.Frame4.Controls.Add(Me._Command23_0)
		Me.Frame4.Controls.Add(Me._Combo1_0)
		Me.Frame4.Controls.Add(Me.Command1)
		Me.Frame4.Controls.Add(Me._Combo1_1)
		Me.Frame4.Controls.Add(Me._Command23_1)
		Me.Frame4.Controls.Add(Me._Text7_1)
		Me.Frame4.Controls.Add(Me._Check36_1)
		Me.Frame4.Controls.Add(Me._Combo1_2)
		Me.Frame4.Controls.Add(Me._Command23_2)
		Me.Frame4.Controls.Add(Me._Text7_2)
		Me.Frame4.Controls.Add(Me._Check36_2)
		Me.Frame4.Controls.Add(Me._Check36_3)
		Me.Frame4.Controls.Add(Me._Text7_3)
		Me.Frame4.Controls.Add(Me._Command23_3)
		Me.Frame4.Controls.Add(Me._Combo1_3)
		Me.Frame4.Controls.Add(Me._Check36_4)
		Me.Frame4.Controls.Add(Me._Text7_4)
		Me.Frame4.Controls.Add(Me._Command23_4)
		Me.Frame4.Controls.Add(Me._Combo1_4)
		Me.Frame4.Controls.Add(Me._Check36_5)
		Me.Frame4.Controls.Add(Me._Text7_5)
		Me.Frame4.Controls.Add(Me._Command23_5)
		Me.Frame4.Controls.Add(Me._Combo1_5)
		Me.Frame4.Controls.Add(Me.Label53)
		Me.Frame4.Controls.Add(Me.Label51)
		Me.Frame4.Controls.Add(Me.Label49)
		Me.Frame4.Controls.Add(Me.Label43)
		Me.Frame4.Controls.Add(Me.Label42)
		Me.Frame4.Controls.Add(Me.Label40)
		Me.Frame4.Controls.Add(Me.Label39)
		Me.Frame4.Controls.Add(Me.Label36)
		Me.Frame4.Controls.Add(Me.Label34)
		Me.Frame4.Controls.Add(Me.Label33)
		Me.Frame4.Controls.Add(Me.Label32)
		Me.Frame4.Controls.Add(Me.Label31)
		Me.Frame4.Controls.Add(Me.Label30)
		Me.Frame4.Controls.Add(Me.Label23)
		Me.Frame4.Controls.Add(Me.Label22)
		Me.Frame4.Controls.Add(Me.Label21)
		Me.Frame4.Controls.Add(Me.Label20)
		Me.Frame4.Controls.Add(Me.Label19)
		Me.Frame4.Controls.Add(Me.Label18)
		Me.Frame4.Controls.Add(Me.Label17)
		Me.Frame4.Controls.Add(Me.Label64)
		Me.Frame4.Controls.Add(Me.Label1)
		Me.Frame4.Controls.Add(Me.Label3)
		Me.Frame4.Controls.Add(Me.Label14)
		Me.Frame4.Controls.Add(Me.Label15)
		Me.Frame4.Controls.Add(Me.Label16)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame4.Location = New System.Drawing.Point(369, 9)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(598, 661)
		Me.Frame4.TabIndex = 67
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Материалы (цена)"
		''
		'_Combo1_25
		''
		Me._Combo1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_25.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_25, CType(25, Short))
		Me._Combo1_25.Items.AddRange(New Object() {"Технониколь"})
		Me._Combo1_25.Location = New System.Drawing.Point(371, 540)
		Me._Combo1_25.Name = "_Combo1_25"
		Me._Combo1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_25.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_25.TabIndex = 245
		''
		'_Command23_25
		''
		Me._Command23_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_25, CType(25, Short))
		Me._Command23_25.Location = New System.Drawing.Point(491, 540)
		Me._Command23_25.Name = "_Command23_25"
		Me._Command23_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_25.Size = New System.Drawing.Size(100, 22)
		Me._Command23_25.TabIndex = 244
		Me._Command23_25.Text = "В интернете"
		Me._Command23_25.UseVisualStyleBackColor = False
		''
		'_Text7_25
		''
		Me._Text7_25.AcceptsReturn = True
		Me._Text7_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_25, CType(25, Short))
		Me._Text7_25.Location = New System.Drawing.Point(227, 539)
		Me._Text7_25.MaxLength = 0
		Me._Text7_25.Name = "_Text7_25"
		Me._Text7_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_25.Size = New System.Drawing.Size(50, 20)
		Me._Text7_25.TabIndex = 243
		''
		'_Check36_30
		''
		Me._Check36_30.AutoSize = True
		Me._Check36_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_30, CType(30, Short))
		Me._Check36_30.Location = New System.Drawing.Point(283, 543)
		Me._Check36_30.Name = "_Check36_30"
		Me._Check36_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_30.Size = New System.Drawing.Size(53, 18)
		Me._Check36_30.TabIndex = 242
		Me._Check36_30.Text = "Авто"
		Me._Check36_30.UseVisualStyleBackColor = False
		''
		'_Check36_29
		''
		Me._Check36_29.AutoSize = True
		Me._Check36_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_29, CType(29, Short))
		Me._Check36_29.Location = New System.Drawing.Point(283, 522)
		Me._Check36_29.Name = "_Check36_29"
		Me._Check36_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_29.Size = New System.Drawing.Size(53, 18)
		Me._Check36_29.TabIndex = 236
		Me._Check36_29.Text = "Авто"
		Me._Check36_29.UseVisualStyleBackColor = False
		''
		'_Text7_24
		''
		Me._Text7_24.AcceptsReturn = True
		Me._Text7_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_24, CType(24, Short))
		Me._Text7_24.Location = New System.Drawing.Point(227, 518)
		Me._Text7_24.MaxLength = 0
		Me._Text7_24.Name = "_Text7_24"
		Me._Text7_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_24.Size = New System.Drawing.Size(50, 20)
		Me._Text7_24.TabIndex = 235
		''
		'_Command23_24
		''
		Me._Command23_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_24, CType(24, Short))
		Me._Command23_24.Location = New System.Drawing.Point(490, 519)
		Me._Command23_24.Name = "_Command23_24"
		Me._Command23_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_24.Size = New System.Drawing.Size(100, 22)
		Me._Command23_24.TabIndex = 234
		Me._Command23_24.Text = "В интернете"
		Me._Command23_24.UseVisualStyleBackColor = False
		''
		'_Combo1_24
		''
		Me._Combo1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_24.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_24, CType(24, Short))
		Me._Combo1_24.Items.AddRange(New Object() {"Технониколь"})
		Me._Combo1_24.Location = New System.Drawing.Point(370, 519)
		Me._Combo1_24.Name = "_Combo1_24"
		Me._Combo1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_24.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_24.TabIndex = 233
		''
		'_Combo1_23
		''
		Me._Combo1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_23.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_23, CType(23, Short))
		Me._Combo1_23.Items.AddRange(New Object() {"МагСтройБаза"})
		Me._Combo1_23.Location = New System.Drawing.Point(370, 498)
		Me._Combo1_23.Name = "_Combo1_23"
		Me._Combo1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_23.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_23.TabIndex = 227
		''
		'_Command23_23
		''
		Me._Command23_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_23, CType(23, Short))
		Me._Command23_23.Location = New System.Drawing.Point(490, 498)
		Me._Command23_23.Name = "_Command23_23"
		Me._Command23_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_23.Size = New System.Drawing.Size(100, 22)
		Me._Command23_23.TabIndex = 226
		Me._Command23_23.Text = "В интернете"
		Me._Command23_23.UseVisualStyleBackColor = False
		''
		'_Text7_23
		''
		Me._Text7_23.AcceptsReturn = True
		Me._Text7_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_23, CType(23, Short))
		Me._Text7_23.Location = New System.Drawing.Point(227, 497)
		Me._Text7_23.MaxLength = 0
		Me._Text7_23.Name = "_Text7_23"
		Me._Text7_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_23.Size = New System.Drawing.Size(50, 20)
		Me._Text7_23.TabIndex = 225
		''
		'_Check36_23
		''
		Me._Check36_23.AutoSize = True
		Me._Check36_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_23, CType(23, Short))
		Me._Check36_23.Location = New System.Drawing.Point(283, 501)
		Me._Check36_23.Name = "_Check36_23"
		Me._Check36_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_23.Size = New System.Drawing.Size(53, 18)
		Me._Check36_23.TabIndex = 224
		Me._Check36_23.Text = "Авто"
		Me._Check36_23.UseVisualStyleBackColor = False
		''
		'Command34
		''
		Me.Command34.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
		Me.Command34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command34.Location = New System.Drawing.Point(9, 18)
		Me.Command34.Name = "Command34"
		Me.Command34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command34.Size = New System.Drawing.Size(70, 22)
		Me.Command34.TabIndex = 217
		Me.Command34.Text = "Все Авто"
		Me.Command34.UseVisualStyleBackColor = False
		''
		'_Check36_22
		''
		Me._Check36_22.AutoSize = True
		Me._Check36_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_22, CType(22, Short))
		Me._Check36_22.Location = New System.Drawing.Point(283, 480)
		Me._Check36_22.Name = "_Check36_22"
		Me._Check36_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_22.Size = New System.Drawing.Size(53, 18)
		Me._Check36_22.TabIndex = 199
		Me._Check36_22.Text = "Авто"
		Me._Check36_22.UseVisualStyleBackColor = False
		''
		'_Text7_22
		''
		Me._Text7_22.AcceptsReturn = True
		Me._Text7_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_22, CType(22, Short))
		Me._Text7_22.Location = New System.Drawing.Point(227, 476)
		Me._Text7_22.MaxLength = 0
		Me._Text7_22.Name = "_Text7_22"
		Me._Text7_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_22.Size = New System.Drawing.Size(50, 20)
		Me._Text7_22.TabIndex = 198
		''
		'_Command23_22
		''
		Me._Command23_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_22, CType(22, Short))
		Me._Command23_22.Location = New System.Drawing.Point(490, 477)
		Me._Command23_22.Name = "_Command23_22"
		Me._Command23_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_22.Size = New System.Drawing.Size(100, 22)
		Me._Command23_22.TabIndex = 197
		Me._Command23_22.Text = "В интернете"
		Me._Command23_22.UseVisualStyleBackColor = False
		''
		'_Combo1_22
		''
		Me._Combo1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_22.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_22, CType(22, Short))
		Me._Combo1_22.Location = New System.Drawing.Point(370, 477)
		Me._Combo1_22.Name = "_Combo1_22"
		Me._Combo1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_22.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_22.TabIndex = 196
		''
		'_Combo1_21
		''
		Me._Combo1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_21.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_21, CType(21, Short))
		Me._Combo1_21.Items.AddRange(New Object() {"Технониколь"})
		Me._Combo1_21.Location = New System.Drawing.Point(370, 456)
		Me._Combo1_21.Name = "_Combo1_21"
		Me._Combo1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_21.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_21.TabIndex = 193
		''
		'_Command23_21
		''
		Me._Command23_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_21, CType(21, Short))
		Me._Command23_21.Location = New System.Drawing.Point(490, 456)
		Me._Command23_21.Name = "_Command23_21"
		Me._Command23_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_21.Size = New System.Drawing.Size(100, 22)
		Me._Command23_21.TabIndex = 192
		Me._Command23_21.Text = "В интернете"
		Me._Command23_21.UseVisualStyleBackColor = False
		''
		'_Text7_21
		''
		Me._Text7_21.AcceptsReturn = True
		Me._Text7_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_21, CType(21, Short))
		Me._Text7_21.Location = New System.Drawing.Point(227, 455)
		Me._Text7_21.MaxLength = 0
		Me._Text7_21.Name = "_Text7_21"
		Me._Text7_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_21.Size = New System.Drawing.Size(50, 20)
		Me._Text7_21.TabIndex = 191
		''
		'_Check36_21
		''
		Me._Check36_21.AutoSize = True
		Me._Check36_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_21, CType(21, Short))
		Me._Check36_21.Location = New System.Drawing.Point(283, 459)
		Me._Check36_21.Name = "_Check36_21"
		Me._Check36_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_21.Size = New System.Drawing.Size(53, 18)
		Me._Check36_21.TabIndex = 190
		Me._Check36_21.Text = "Авто"
		Me._Check36_21.UseVisualStyleBackColor = False
		''
		'_Check36_20
		''
		Me._Check36_20.AutoSize = True
		Me._Check36_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_20, CType(20, Short))
		Me._Check36_20.Location = New System.Drawing.Point(283, 438)
		Me._Check36_20.Name = "_Check36_20"
		Me._Check36_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_20.Size = New System.Drawing.Size(53, 18)
		Me._Check36_20.TabIndex = 184
		Me._Check36_20.Text = "Авто"
		Me._Check36_20.UseVisualStyleBackColor = False
		''
		'_Text7_20
		''
		Me._Text7_20.AcceptsReturn = True
		Me._Text7_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_20, CType(20, Short))
		Me._Text7_20.Location = New System.Drawing.Point(227, 434)
		Me._Text7_20.MaxLength = 0
		Me._Text7_20.Name = "_Text7_20"
		Me._Text7_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_20.Size = New System.Drawing.Size(50, 20)
		Me._Text7_20.TabIndex = 183
		''
		'_Command23_20
		''
		Me._Command23_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_20, CType(20, Short))
		Me._Command23_20.Location = New System.Drawing.Point(490, 435)
		Me._Command23_20.Name = "_Command23_20"
		Me._Command23_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_20.Size = New System.Drawing.Size(100, 22)
		Me._Command23_20.TabIndex = 182
		Me._Command23_20.Text = "В интернете"
		Me._Command23_20.UseVisualStyleBackColor = False
		''
		'_Combo1_20
		''
		Me._Combo1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_20.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_20, CType(20, Short))
		Me._Combo1_20.Location = New System.Drawing.Point(370, 435)
		Me._Combo1_20.Name = "_Combo1_20"
		Me._Combo1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_20.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_20.TabIndex = 181
		''
		'_Check36_19
		''
		Me._Check36_19.AutoSize = True
		Me._Check36_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_19, CType(19, Short))
		Me._Check36_19.Location = New System.Drawing.Point(283, 417)
		Me._Check36_19.Name = "_Check36_19"
		Me._Check36_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_19.Size = New System.Drawing.Size(53, 18)
		Me._Check36_19.TabIndex = 179
		Me._Check36_19.Text = "Авто"
		Me._Check36_19.UseVisualStyleBackColor = False
		''
		'_Text7_19
		''
		Me._Text7_19.AcceptsReturn = True
		Me._Text7_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_19, CType(19, Short))
		Me._Text7_19.Location = New System.Drawing.Point(227, 413)
		Me._Text7_19.MaxLength = 0
		Me._Text7_19.Name = "_Text7_19"
		Me._Text7_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_19.Size = New System.Drawing.Size(50, 20)
		Me._Text7_19.TabIndex = 178
		''
		'_Command23_19
		''
		Me._Command23_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_19, CType(19, Short))
		Me._Command23_19.Location = New System.Drawing.Point(490, 414)
		Me._Command23_19.Name = "_Command23_19"
		Me._Command23_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_19.Size = New System.Drawing.Size(100, 22)
		Me._Command23_19.TabIndex = 177
		Me._Command23_19.Text = "В интернете"
		Me._Command23_19.UseVisualStyleBackColor = False
		''
		'_Combo1_19
		''
		Me._Combo1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_19.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_19, CType(19, Short))
		Me._Combo1_19.Items.AddRange(New Object() {"ИНСИ", "Технониколь"})
		Me._Combo1_19.Location = New System.Drawing.Point(370, 414)
		Me._Combo1_19.Name = "_Combo1_19"
		Me._Combo1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_19.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_19.TabIndex = 176
		''
		'_Combo1_18
		''
		Me._Combo1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Combo1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Combo1_18.ForeColor = System.Drawing.Color.Black
		Me.Combo1.SetIndex(Me._Combo1_18, CType(18, Short))
		Me._Combo1_18.Items.AddRange(New Object() {"Технониколь"})
		Me._Combo1_18.Location = New System.Drawing.Point(370, 393)
		Me._Combo1_18.Name = "_Combo1_18"
		Me._Combo1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_18.Size = New System.Drawing.Size(118, 22)
		Me._Combo1_18.TabIndex = 166
		''
		'_Command23_18
		''
		Me._Command23_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Command23_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command23_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Command23_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command23.SetIndex(Me._Command23_18, CType(18, Short))
		Me._Command23_18.Location = New System.Drawing.Point(490, 393)
		Me._Command23_18.Name = "_Command23_18"
		Me._Command23_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command23_18.Size = New System.Drawing.Size(100, 22)
		Me._Command23_18.TabIndex = 165
		Me._Command23_18.Text = "В интернете"
		Me._Command23_18.UseVisualStyleBackColor = False
		''
		'_Text7_18
		''
		Me._Text7_18.AcceptsReturn = True
		Me._Text7_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_18, CType(18, Short))
		Me._Text7_18.Location = New System.Drawing.Point(227, 392)
		Me._Text7_18.MaxLength = 0
		Me._Text7_18.Name = "_Text7_18"
		Me._Text7_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_18.Size = New System.Drawing.Size(50, 20)
		Me._Text7_18.TabIndex = 164
		''
		'_Check36_18
		''
		Me._Check36_18.AutoSize = True
		Me._Check36_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_18, CType(18, Short))
		Me._Check36_18.Location = New System.Drawing.Point(283, 396)
		Me._Check36_18.Name = "_Check36_18"
		Me._Check36_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_18.Size = New System.Drawing.Size(53, 18)
		Me._Check36_18.TabIndex = 163
		Me._Check36_18.Text = "Авто"
		Me._Check36_18.UseVisualStyleBackColor = False
		''
		'_Check36_17
		''
		Me._Check36_17.AutoSize = True
		Me._Check36_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check36_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check36_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check36_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check36.SetIndex(Me._Check36_17, CType(17, Short))
		Me._Check36_17.Location = New System.Drawing.Point(283, 375)
		Me._Check36_17.Name = "_Check36_17"
		Me._Check36_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check36_17.Size = New System.Drawing.Size(53, 18)
		Me._Check36_17.TabIndex = 157
		Me._Check36_17.Text = "Авто"
		Me._Check36_17.UseVisualStyleBackColor = False
		''
		'_Text7_17
		''
		Me._Text7_17.AcceptsReturn = True
		Me._Text7_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_17, CType(17, Short))
		Me._Text7_17.Location = New System.Drawing.Point(227, 371)
		Me._Text7_17.MaxLength = 0
		Me._Text7_17.Name = "_Text7_17"
		Me._Text7_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_17.Size = New System.Drawing.Size(50, 20)
		Me._Text7_17.TabIndex = 156
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region 
End Class
