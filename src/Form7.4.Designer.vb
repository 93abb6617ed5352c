Partial Class Form7
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Command38 = New System.Windows.Forms.Button
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Command37 = New System.Windows.Forms.Button
        Me.Command72 = New System.Windows.Forms.Button
        Me.Command59 = New System.Windows.Forms.Button
        Me.Command64 = New System.Windows.Forms.Button
        Me.Command63 = New System.Windows.Forms.Button
        Me.Frame24 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Command62 = New System.Windows.Forms.Button
        Me.Command56 = New System.Windows.Forms.Button
        Me.Frame19 = New System.Windows.Forms.GroupBox
        Me.Frame22 = New System.Windows.Forms.GroupBox
        Me.Frame25 = New System.Windows.Forms.GroupBox
        Me.Command71 = New System.Windows.Forms.Button
        Me._Option1_9 = New System.Windows.Forms.RadioButton
        Me._Option1_8 = New System.Windows.Forms.RadioButton
        Me._Option1_7 = New System.Windows.Forms.RadioButton
        Me.Frame23 = New System.Windows.Forms.GroupBox
        Me._Option1_10 = New System.Windows.Forms.RadioButton
        Me._Option1_6 = New System.Windows.Forms.RadioButton
        Me._Option1_5 = New System.Windows.Forms.RadioButton
        Me._Option1_4 = New System.Windows.Forms.RadioButton
        Me._Option1_3 = New System.Windows.Forms.RadioButton
        Me._Text1_49 = New System.Windows.Forms.TextBox
        Me.Command58 = New System.Windows.Forms.Button
        Me.Command57 = New System.Windows.Forms.Button
        Me._Text1_48 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Frame21 = New System.Windows.Forms.GroupBox
        Me._Text1_45 = New System.Windows.Forms.TextBox
        Me.Command55 = New System.Windows.Forms.Button
        Me._Text1_44 = New System.Windows.Forms.TextBox
        Me.Command54 = New System.Windows.Forms.Button
        Me.Command53 = New System.Windows.Forms.Button
        Me._Text1_46 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Frame20 = New System.Windows.Forms.GroupBox
        Me.Command49 = New System.Windows.Forms.Button
        Me._Check2_39 = New System.Windows.Forms.CheckBox
        Me.Command51 = New System.Windows.Forms.Button
        Me._Check2_37 = New System.Windows.Forms.CheckBox
        Me.Command50 = New System.Windows.Forms.Button
        Me._Check2_38 = New System.Windows.Forms.CheckBox
        Me._Text1_43 = New System.Windows.Forms.TextBox
        Me._Text1_41 = New System.Windows.Forms.TextBox
        Me._Check2_36 = New System.Windows.Forms.CheckBox
        Me.Command48 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Frame16 = New System.Windows.Forms.GroupBox
        Me.Command61 = New System.Windows.Forms.Button
        Me._Text1_47 = New System.Windows.Forms.TextBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Frame18 = New System.Windows.Forms.GroupBox
        Me.Command47 = New System.Windows.Forms.Button
        Me._Check2_35 = New System.Windows.Forms.CheckBox
        Me._Text1_40 = New System.Windows.Forms.TextBox
        Me._Text1_39 = New System.Windows.Forms.TextBox
        Me._Check2_30 = New System.Windows.Forms.CheckBox
        Me.Command42 = New System.Windows.Forms.Button
        Me._Text1_33 = New System.Windows.Forms.TextBox
        Me._Check2_27 = New System.Windows.Forms.CheckBox
        Me.Command39 = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Frame17 = New System.Windows.Forms.GroupBox
        Me.Command43 = New System.Windows.Forms.Button
        Me._Check2_31 = New System.Windows.Forms.CheckBox
        Me._Text1_34 = New System.Windows.Forms.TextBox
        Me.Command44 = New System.Windows.Forms.Button
        Me._Check2_32 = New System.Windows.Forms.CheckBox
        Me._Text1_37 = New System.Windows.Forms.TextBox
        Me._Text1_38 = New System.Windows.Forms.TextBox
        Me._Check2_33 = New System.Windows.Forms.CheckBox
        Me.Command45 = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Frame14 = New System.Windows.Forms.GroupBox
        Me.Frame15 = New System.Windows.Forms.GroupBox
        Me._Check2_26 = New System.Windows.Forms.CheckBox
        Me.Command41 = New System.Windows.Forms.Button
        Me._Check2_29 = New System.Windows.Forms.CheckBox
        Me._Text1_36 = New System.Windows.Forms.TextBox
        Me._Text1_35 = New System.Windows.Forms.TextBox
        Me._Check2_28 = New System.Windows.Forms.CheckBox
        Me.Command40 = New System.Windows.Forms.Button
        Me._Check2_25 = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.Frame13 = New System.Windows.Forms.GroupBox
        Me._Text1_32 = New System.Windows.Forms.TextBox
        Me._Text1_52 = New System.Windows.Forms.TextBox
        Me.Command68 = New System.Windows.Forms.Button
        Me._Text1_51 = New System.Windows.Forms.TextBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Command46 = New System.Windows.Forms.Button
        Me._Check2_34 = New System.Windows.Forms.CheckBox
        Me.Command34 = New System.Windows.Forms.Button
        Me._Check2_24 = New System.Windows.Forms.CheckBox
        Me.Command29 = New System.Windows.Forms.Button
        Me._Check2_23 = New System.Windows.Forms.CheckBox
        Me.Command28 = New System.Windows.Forms.Button
        Me._Check2_22 = New System.Windows.Forms.CheckBox
        Me._Text1_31 = New System.Windows.Forms.TextBox
        Me.Command10 = New System.Windows.Forms.Button
        Me._Check2_17 = New System.Windows.Forms.CheckBox
        Me._Text1_5 = New System.Windows.Forms.TextBox
        Me._Text1_4 = New System.Windows.Forms.TextBox
        Me._Check2_16 = New System.Windows.Forms.CheckBox
        Me.Command9 = New System.Windows.Forms.Button
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me._Text1_26 = New System.Windows.Forms.TextBox
        Me._Text1_25 = New System.Windows.Forms.TextBox
        Me.Command36 = New System.Windows.Forms.Button
        Me.Command35 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.Command69 = New System.Windows.Forms.Button
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.Command67 = New System.Windows.Forms.Button
        Me._Text1_11 = New System.Windows.Forms.TextBox
        Me._Text1_10 = New System.Windows.Forms.TextBox
        Me.Command17 = New System.Windows.Forms.Button
        Me.Command16 = New System.Windows.Forms.Button
        Me.Command15 = New System.Windows.Forms.Button
        Me._Text1_9 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Command66 = New System.Windows.Forms.Button
        Me._Check2_42 = New System.Windows.Forms.CheckBox
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me._Check2_43 = New System.Windows.Forms.CheckBox
        Me.Command70 = New System.Windows.Forms.Button
        Me._Text1_50 = New System.Windows.Forms.TextBox
        Me._Text1_30 = New System.Windows.Forms.TextBox
        Me.Command33 = New System.Windows.Forms.Button
        Me._Check2_21 = New System.Windows.Forms.CheckBox
        Me._Text1_29 = New System.Windows.Forms.TextBox
        Me.Command32 = New System.Windows.Forms.Button
        Me._Text1_28 = New System.Windows.Forms.TextBox
        Me.Command31 = New System.Windows.Forms.Button
        Me._Text1_27 = New System.Windows.Forms.TextBox
        Me.Command30 = New System.Windows.Forms.Button
        Me._Text1_24 = New System.Windows.Forms.TextBox
        Me.Command27 = New System.Windows.Forms.Button
        Me._Text1_23 = New System.Windows.Forms.TextBox
        Me._Check2_20 = New System.Windows.Forms.CheckBox
        Me._Check2_19 = New System.Windows.Forms.CheckBox
        Me._Check2_18 = New System.Windows.Forms.CheckBox
        Me._Check2_15 = New System.Windows.Forms.CheckBox
        Me._Check2_14 = New System.Windows.Forms.CheckBox
        Me.Command26 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me._Text1_54 = New System.Windows.Forms.TextBox
        Me.Command74 = New System.Windows.Forms.Button
        Me._Check2_45 = New System.Windows.Forms.CheckBox
        Me.Command25 = New System.Windows.Forms.Button
        Me._Check2_13 = New System.Windows.Forms.CheckBox
        Me._Check2_12 = New System.Windows.Forms.CheckBox
        Me._Check2_11 = New System.Windows.Forms.CheckBox
        Me._Check2_10 = New System.Windows.Forms.CheckBox
        Me._Check2_9 = New System.Windows.Forms.CheckBox
        Me._Check2_8 = New System.Windows.Forms.CheckBox
        Me._Check2_7 = New System.Windows.Forms.CheckBox
        Me._Text1_22 = New System.Windows.Forms.TextBox
        Me.Command24 = New System.Windows.Forms.Button
        Me._Text1_21 = New System.Windows.Forms.TextBox
        Me.Command23 = New System.Windows.Forms.Button
        Me._Text1_20 = New System.Windows.Forms.TextBox
        Me.Command22 = New System.Windows.Forms.Button
        Me._Text1_19 = New System.Windows.Forms.TextBox
        Me.Command21 = New System.Windows.Forms.Button
        Me._Text1_18 = New System.Windows.Forms.TextBox
        Me.Command8 = New System.Windows.Forms.Button
        Me._Text1_7 = New System.Windows.Forms.TextBox
        Me.Command7 = New System.Windows.Forms.Button
        Me._Text1_6 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me._Check2_46 = New System.Windows.Forms.CheckBox
        Me._Text1_53 = New System.Windows.Forms.TextBox
        Me.Command73 = New System.Windows.Forms.Button
        Me._Check2_44 = New System.Windows.Forms.CheckBox
        Me.Command65 = New System.Windows.Forms.Button
        Me._Check2_41 = New System.Windows.Forms.CheckBox
        Me._Check2_40 = New System.Windows.Forms.CheckBox
        Me.Command52 = New System.Windows.Forms.Button
        Me._Text1_42 = New System.Windows.Forms.TextBox
        Me._Text1_17 = New System.Windows.Forms.TextBox
        Me.Command20 = New System.Windows.Forms.Button
        Me._Text1_16 = New System.Windows.Forms.TextBox
        Me.Command19 = New System.Windows.Forms.Button
        Me._Text1_15 = New System.Windows.Forms.TextBox
        Me.Command18 = New System.Windows.Forms.Button
        Me._Text1_14 = New System.Windows.Forms.TextBox
        Me.Command13 = New System.Windows.Forms.Button
        Me._Text1_13 = New System.Windows.Forms.TextBox
        Me.Command12 = New System.Windows.Forms.Button
        Me._Text1_12 = New System.Windows.Forms.TextBox
        Me.Command11 = New System.Windows.Forms.Button
        Me._Text1_8 = New System.Windows.Forms.TextBox
        Me._Check2_6 = New System.Windows.Forms.CheckBox
        Me._Check2_5 = New System.Windows.Forms.CheckBox
        Me._Check2_4 = New System.Windows.Forms.CheckBox
        Me._Check2_3 = New System.Windows.Forms.CheckBox
        Me._Check2_2 = New System.Windows.Forms.CheckBox
        Me._Check2_1 = New System.Windows.Forms.CheckBox
        Me._Check2_0 = New System.Windows.Forms.CheckBox
        Me.Command14 = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Check23 = New System.Windows.Forms.CheckBox
        Me._Text1_2 = New System.Windows.Forms.TextBox
        Me.Command6 = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me._Option1_2 = New System.Windows.Forms.RadioButton
        Me._Option1_1 = New System.Windows.Forms.RadioButton
        Me._Option1_0 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._Text1_3 = New System.Windows.Forms.TextBox
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Command60 = New System.Windows.Forms.Button
        Me._Text1_1 = New System.Windows.Forms.TextBox
        Me._Text1_0 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame24.SuspendLayout()
        Me.Frame19.SuspendLayout()
        Me.Frame22.SuspendLayout()
        Me.Frame25.SuspendLayout()
        Me.Frame23.SuspendLayout()
        Me.Frame21.SuspendLayout()
        Me.Frame20.SuspendLayout()
        Me.Frame16.SuspendLayout()
        Me.Frame18.SuspendLayout()
        Me.Frame17.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame15.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Command38)
        Me.Frame1.Controls.Add(Me.Text2)
        Me.Frame1.Controls.Add(Me.Command37)
        Me.Frame1.Controls.Add(Me.Command72)
        Me.Frame1.Controls.Add(Me.Command59)
        Me.Frame1.Controls.Add(Me.Command64)
        Me.Frame1.Controls.Add(Me.Command63)
        Me.Frame1.Controls.Add(Me.Frame24)
        Me.Frame1.Controls.Add(Me.Command62)
        Me.Frame1.Controls.Add(Me.Command56)
        Me.Frame1.Controls.Add(Me.Frame19)
        Me.Frame1.Controls.Add(Me.Frame16)
        Me.Frame1.Controls.Add(Me.Frame14)
        Me.Frame1.Controls.Add(Me.Frame11)
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.Frame6)
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.Label58)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(6, 3)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(925, 694)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'Command38
        '
        Me.Command38.BackColor = System.Drawing.Color.White
        Me.Command38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command38.Location = New System.Drawing.Point(705, 606)
        Me.Command38.Name = "Command38"
        Me.Command38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command38.Size = New System.Drawing.Size(22, 22)
        Me.Command38.TabIndex = 271
        Me.Command38.Text = "?"
        Me.Command38.UseVisualStyleBackColor = False
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(665, 606)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(38, 20)
        Me.Text2.TabIndex = 270
        '
        'Command37
        '
        Me.Command37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command37.Location = New System.Drawing.Point(171, 354)
        Me.Command37.Name = "Command37"
        Me.Command37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command37.Size = New System.Drawing.Size(127, 27)
        Me.Command37.TabIndex = 267
        Me.Command37.Text = "Деревянные дома"
        Me.Command37.UseVisualStyleBackColor = False
        '
        'Command72
        '
        Me.Command72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command72.Location = New System.Drawing.Point(618, 630)
        Me.Command72.Name = "Command72"
        Me.Command72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command72.Size = New System.Drawing.Size(109, 22)
        Me.Command72.TabIndex = 254
        Me.Command72.Text = "Лестницы"
        Me.Command72.UseVisualStyleBackColor = False
        '
        'Command59
        '
        Me.Command59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command59.Location = New System.Drawing.Point(9, 663)
        Me.Command59.Name = "Command59"
        Me.Command59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command59.Size = New System.Drawing.Size(55, 25)
        Me.Command59.TabIndex = 230
        Me.Command59.Text = "Работа"
        Me.Command59.UseVisualStyleBackColor = False
        '
        'Command64
        '
        Me.Command64.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command64.Location = New System.Drawing.Point(618, 657)
        Me.Command64.Name = "Command64"
        Me.Command64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command64.Size = New System.Drawing.Size(145, 28)
        Me.Command64.TabIndex = 229
        Me.Command64.Text = "Расчет"
        Me.Command64.UseVisualStyleBackColor = False
        '
        'Command63
        '
        Me.Command63.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command63.Location = New System.Drawing.Point(774, 657)
        Me.Command63.Name = "Command63"
        Me.Command63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command63.Size = New System.Drawing.Size(142, 28)
        Me.Command63.TabIndex = 228
        Me.Command63.Text = "Отчет"
        Me.Command63.UseVisualStyleBackColor = False
        '
        'Frame24
        '
        Me.Frame24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame24.Controls.Add(Me.Label52)
        Me.Frame24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame24.ForeColor = System.Drawing.Color.Black
        Me.Frame24.Location = New System.Drawing.Point(729, 603)
        Me.Frame24.Name = "Frame24"
        Me.Frame24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame24.Size = New System.Drawing.Size(187, 49)
        Me.Frame24.TabIndex = 226
        Me.Frame24.TabStop = False
        Me.Frame24.Text = "Стоимость, тыс.руб"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(12, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(166, 28)
        Me.Label52.TabIndex = 227
        Me.Label52.Text = "0"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Command62
        '
        Me.Command62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command62.Location = New System.Drawing.Point(63, 663)
        Me.Command62.Name = "Command62"
        Me.Command62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command62.Size = New System.Drawing.Size(133, 25)
        Me.Command62.TabIndex = 225
        Me.Command62.Text = "Материалы и прочее"
        Me.Command62.UseVisualStyleBackColor = False
        '
        'Command56
        '
        Me.Command56.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Command56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command56.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command56.Location = New System.Drawing.Point(195, 663)
        Me.Command56.Name = "Command56"
        Me.Command56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command56.Size = New System.Drawing.Size(112, 25)
        Me.Command56.TabIndex = 224
        Me.Command56.Text = ">> Фундамент <<"
        Me.Command56.UseVisualStyleBackColor = False
        '
        'Frame19
        '
        Me.Frame19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame19.Controls.Add(Me.Frame22)
        Me.Frame19.Controls.Add(Me.Frame21)
        Me.Frame19.Controls.Add(Me.Frame20)
        Me.Frame19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame19.Location = New System.Drawing.Point(618, 228)
        Me.Frame19.Name = "Frame19"
        Me.Frame19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame19.Size = New System.Drawing.Size(298, 373)
        Me.Frame19.TabIndex = 186
        Me.Frame19.TabStop = False
        Me.Frame19.Text = "Крыша (кровля)"
        '
        'Frame22
        '
        Me.Frame22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame22.Controls.Add(Me.Frame25)
        Me.Frame22.Controls.Add(Me.Frame23)
        Me.Frame22.Controls.Add(Me._Option1_4)
        Me.Frame22.Controls.Add(Me._Option1_3)
        Me.Frame22.Controls.Add(Me._Text1_49)
        Me.Frame22.Controls.Add(Me.Command58)
        Me.Frame22.Controls.Add(Me.Command57)
        Me.Frame22.Controls.Add(Me._Text1_48)
        Me.Frame22.Controls.Add(Me.Label50)
        Me.Frame22.Controls.Add(Me.Label49)
        Me.Frame22.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame22.ForeColor = System.Drawing.Color.White
        Me.Frame22.Location = New System.Drawing.Point(9, 198)
        Me.Frame22.Name = "Frame22"
        Me.Frame22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame22.Size = New System.Drawing.Size(280, 166)
        Me.Frame22.TabIndex = 212
        Me.Frame22.TabStop = False
        Me.Frame22.Text = "Материал"
        '
        'Frame25
        '
        Me.Frame25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame25.Controls.Add(Me.Command71)
        Me.Frame25.Controls.Add(Me._Option1_9)
        Me.Frame25.Controls.Add(Me._Option1_8)
        Me.Frame25.Controls.Add(Me._Option1_7)
        Me.Frame25.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame25.Location = New System.Drawing.Point(9, 72)
        Me.Frame25.Name = "Frame25"
        Me.Frame25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame25.Size = New System.Drawing.Size(262, 43)
        Me.Frame25.TabIndex = 249
        Me.Frame25.TabStop = False
        Me.Frame25.Text = "Мансарда (зашивка)"
        '
        'Command71
        '
        Me.Command71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command71.Location = New System.Drawing.Point(234, 15)
        Me.Command71.Name = "Command71"
        Me.Command71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command71.Size = New System.Drawing.Size(22, 19)
        Me.Command71.TabIndex = 253
        Me.Command71.Text = "?"
        Me.Command71.UseVisualStyleBackColor = False
        '
        '_Option1_9
        '
        Me._Option1_9.AutoSize = True
        Me._Option1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_9, CType(9, Short))
        Me._Option1_9.Location = New System.Drawing.Point(180, 15)
        Me._Option1_9.Name = "_Option1_9"
        Me._Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_9.Size = New System.Drawing.Size(47, 18)
        Me._Option1_9.TabIndex = 252
        Me._Option1_9.TabStop = True
        Me._Option1_9.Text = "ДСП"
        Me._Option1_9.UseVisualStyleBackColor = False
        '
        '_Option1_8
        '
        Me._Option1_8.AutoSize = True
        Me._Option1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_8.Checked = True
        Me._Option1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_8, CType(8, Short))
        Me._Option1_8.Location = New System.Drawing.Point(6, 15)
        Me._Option1_8.Name = "_Option1_8"
        Me._Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_8.Size = New System.Drawing.Size(89, 18)
        Me._Option1_8.TabIndex = 251
        Me._Option1_8.TabStop = True
        Me._Option1_8.Text = "Гипсокартон"
        Me._Option1_8.UseVisualStyleBackColor = False
        '
        '_Option1_7
        '
        Me._Option1_7.AutoSize = True
        Me._Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_7, CType(7, Short))
        Me._Option1_7.Location = New System.Drawing.Point(102, 15)
        Me._Option1_7.Name = "_Option1_7"
        Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_7.Size = New System.Drawing.Size(56, 18)
        Me._Option1_7.TabIndex = 250
        Me._Option1_7.TabStop = True
        Me._Option1_7.Text = "Доска"
        Me._Option1_7.UseVisualStyleBackColor = False
        '
        'Frame23
        '
        Me.Frame23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame23.Controls.Add(Me._Option1_10)
        Me.Frame23.Controls.Add(Me._Option1_6)
        Me.Frame23.Controls.Add(Me._Option1_5)
        Me.Frame23.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame23.ForeColor = System.Drawing.Color.Blue
        Me.Frame23.Location = New System.Drawing.Point(9, 117)
        Me.Frame23.Name = "Frame23"
        Me.Frame23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame23.Size = New System.Drawing.Size(262, 40)
        Me.Frame23.TabIndex = 221
        Me.Frame23.TabStop = False
        Me.Frame23.Text = "Основание плоской кровли"
        '
        '_Option1_10
        '
        Me._Option1_10.AutoSize = True
        Me._Option1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_10.Checked = True
        Me._Option1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_10, CType(10, Short))
        Me._Option1_10.Location = New System.Drawing.Point(198, 12)
        Me._Option1_10.Name = "_Option1_10"
        Me._Option1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_10.Size = New System.Drawing.Size(56, 18)
        Me._Option1_10.TabIndex = 272
        Me._Option1_10.TabStop = True
        Me._Option1_10.Text = "Плита"
        Me._Option1_10.UseVisualStyleBackColor = False
        '
        '_Option1_6
        '
        Me._Option1_6.AutoSize = True
        Me._Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_6, CType(6, Short))
        Me._Option1_6.Location = New System.Drawing.Point(90, 12)
        Me._Option1_6.Name = "_Option1_6"
        Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_6.Size = New System.Drawing.Size(105, 18)
        Me._Option1_6.TabIndex = 223
        Me._Option1_6.TabStop = True
        Me._Option1_6.Text = "Сендвичпанель"
        Me._Option1_6.UseVisualStyleBackColor = False
        '
        '_Option1_5
        '
        Me._Option1_5.AutoSize = True
        Me._Option1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_5, CType(5, Short))
        Me._Option1_5.Location = New System.Drawing.Point(6, 12)
        Me._Option1_5.Name = "_Option1_5"
        Me._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_5.Size = New System.Drawing.Size(76, 18)
        Me._Option1_5.TabIndex = 222
        Me._Option1_5.TabStop = True
        Me._Option1_5.Text = "Профлист"
        Me._Option1_5.UseVisualStyleBackColor = False
        '
        '_Option1_4
        '
        Me._Option1_4.AutoSize = True
        Me._Option1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_4, CType(4, Short))
        Me._Option1_4.Location = New System.Drawing.Point(147, 51)
        Me._Option1_4.Name = "_Option1_4"
        Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_4.Size = New System.Drawing.Size(110, 18)
        Me._Option1_4.TabIndex = 220
        Me._Option1_4.TabStop = True
        Me._Option1_4.Text = "Гибкая черепица"
        Me._Option1_4.UseVisualStyleBackColor = False
        '
        '_Option1_3
        '
        Me._Option1_3.AutoSize = True
        Me._Option1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Option1_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Option1_3.Checked = True
        Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_3, CType(3, Short))
        Me._Option1_3.Location = New System.Drawing.Point(12, 51)
        Me._Option1_3.Name = "_Option1_3"
        Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_3.Size = New System.Drawing.Size(117, 18)
        Me._Option1_3.TabIndex = 219
        Me._Option1_3.TabStop = True
        Me._Option1_3.Text = "Маталлочерепица"
        Me._Option1_3.UseVisualStyleBackColor = False
        '
        '_Text1_49
        '
        Me._Text1_49.AcceptsReturn = True
        Me._Text1_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_49, CType(49, Short))
        Me._Text1_49.Location = New System.Drawing.Point(204, 12)
        Me._Text1_49.MaxLength = 0
        Me._Text1_49.Name = "_Text1_49"
        Me._Text1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_49.Size = New System.Drawing.Size(40, 20)
        Me._Text1_49.TabIndex = 216
        '
        'Command58
        '
        Me.Command58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command58.Location = New System.Drawing.Point(249, 12)
        Me.Command58.Name = "Command58"
        Me.Command58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command58.Size = New System.Drawing.Size(22, 19)
        Me.Command58.TabIndex = 215
        Me.Command58.Text = "?"
        Me.Command58.UseVisualStyleBackColor = False
        '
        'Command57
        '
        Me.Command57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command57.Location = New System.Drawing.Point(249, 30)
        Me.Command57.Name = "Command57"
        Me.Command57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command57.Size = New System.Drawing.Size(22, 19)
        Me.Command57.TabIndex = 214
        Me.Command57.Text = "?"
        Me.Command57.UseVisualStyleBackColor = False
        '
        '_Text1_48
        '
        Me._Text1_48.AcceptsReturn = True
        Me._Text1_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_48, CType(48, Short))
        Me._Text1_48.Location = New System.Drawing.Point(204, 30)
        Me._Text1_48.MaxLength = 0
        Me._Text1_48.Name = "_Text1_48"
        Me._Text1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_48.Size = New System.Drawing.Size(40, 20)
        Me._Text1_48.TabIndex = 213
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(39, 15)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(165, 14)
        Me.Label50.TabIndex = 218
        Me.Label50.Text = "Утеплитель мансарды б (мм)="
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(54, 33)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(146, 14)
        Me.Label49.TabIndex = 217
        Me.Label49.Text = "Утеплитель крыши б (мм)="
        '
        'Frame21
        '
        Me.Frame21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame21.Controls.Add(Me._Text1_45)
        Me.Frame21.Controls.Add(Me.Command55)
        Me.Frame21.Controls.Add(Me._Text1_44)
        Me.Frame21.Controls.Add(Me.Command54)
        Me.Frame21.Controls.Add(Me.Command53)
        Me.Frame21.Controls.Add(Me._Text1_46)
        Me.Frame21.Controls.Add(Me.Label46)
        Me.Frame21.Controls.Add(Me.Label45)
        Me.Frame21.Controls.Add(Me.Label47)
        Me.Frame21.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame21.ForeColor = System.Drawing.Color.White
        Me.Frame21.Location = New System.Drawing.Point(9, 15)
        Me.Frame21.Name = "Frame21"
        Me.Frame21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame21.Size = New System.Drawing.Size(280, 79)
        Me.Frame21.TabIndex = 196
        Me.Frame21.TabStop = False
        Me.Frame21.Text = "Геометрия"
        '
        '_Text1_45
        '
        Me._Text1_45.AcceptsReturn = True
        Me._Text1_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_45, CType(45, Short))
        Me._Text1_45.Location = New System.Drawing.Point(212, 51)
        Me._Text1_45.MaxLength = 0
        Me._Text1_45.Name = "_Text1_45"
        Me._Text1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_45.Size = New System.Drawing.Size(32, 20)
        Me._Text1_45.TabIndex = 210
        '
        'Command55
        '
        Me.Command55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command55.Location = New System.Drawing.Point(249, 51)
        Me.Command55.Name = "Command55"
        Me.Command55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command55.Size = New System.Drawing.Size(22, 19)
        Me.Command55.TabIndex = 209
        Me.Command55.Text = "?"
        Me.Command55.UseVisualStyleBackColor = False
        '
        '_Text1_44
        '
        Me._Text1_44.AcceptsReturn = True
        Me._Text1_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_44, CType(44, Short))
        Me._Text1_44.Location = New System.Drawing.Point(212, 33)
        Me._Text1_44.MaxLength = 0
        Me._Text1_44.Name = "_Text1_44"
        Me._Text1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_44.Size = New System.Drawing.Size(32, 20)
        Me._Text1_44.TabIndex = 207
        '
        'Command54
        '
        Me.Command54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command54.Location = New System.Drawing.Point(249, 33)
        Me.Command54.Name = "Command54"
        Me.Command54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command54.Size = New System.Drawing.Size(22, 19)
        Me.Command54.TabIndex = 206
        Me.Command54.Text = "?"
        Me.Command54.UseVisualStyleBackColor = False
        '
        'Command53
        '
        Me.Command53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command53.Location = New System.Drawing.Point(249, 15)
        Me.Command53.Name = "Command53"
        Me.Command53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command53.Size = New System.Drawing.Size(22, 19)
        Me.Command53.TabIndex = 198
        Me.Command53.Text = "?"
        Me.Command53.UseVisualStyleBackColor = False
        '
        '_Text1_46
        '
        Me._Text1_46.AcceptsReturn = True
        Me._Text1_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_46, CType(46, Short))
        Me._Text1_46.Location = New System.Drawing.Point(212, 15)
        Me._Text1_46.MaxLength = 0
        Me._Text1_46.Name = "_Text1_46"
        Me._Text1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_46.Size = New System.Drawing.Size(32, 20)
        Me._Text1_46.TabIndex = 197
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(39, 54)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(166, 14)
        Me.Label46.TabIndex = 211
        Me.Label46.Text = "Площадь плоской кровли (м2)="
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(39, 36)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(166, 14)
        Me.Label45.TabIndex = 208
        Me.Label45.Text = "Площадь скатной кровли (м2)="
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(12, 18)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(194, 14)
        Me.Label47.TabIndex = 159
        Me.Label47.Text = "Площадь мансарды по стенам (м2)="
        '
        'Frame20
        '
        Me.Frame20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame20.Controls.Add(Me.Command49)
        Me.Frame20.Controls.Add(Me._Check2_39)
        Me.Frame20.Controls.Add(Me.Command51)
        Me.Frame20.Controls.Add(Me._Check2_37)
        Me.Frame20.Controls.Add(Me.Command50)
        Me.Frame20.Controls.Add(Me._Check2_38)
        Me.Frame20.Controls.Add(Me._Text1_43)
        Me.Frame20.Controls.Add(Me._Text1_41)
        Me.Frame20.Controls.Add(Me._Check2_36)
        Me.Frame20.Controls.Add(Me.Command48)
        Me.Frame20.Controls.Add(Me.Label44)
        Me.Frame20.Controls.Add(Me.Label42)
        Me.Frame20.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame20.ForeColor = System.Drawing.Color.White
        Me.Frame20.Location = New System.Drawing.Point(9, 96)
        Me.Frame20.Name = "Frame20"
        Me.Frame20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame20.Size = New System.Drawing.Size(280, 100)
        Me.Frame20.TabIndex = 187
        Me.Frame20.TabStop = False
        Me.Frame20.Text = "Стропила и обрешетка"
        '
        'Command49
        '
        Me.Command49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command49.Location = New System.Drawing.Point(243, 57)
        Me.Command49.Name = "Command49"
        Me.Command49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command49.Size = New System.Drawing.Size(22, 19)
        Me.Command49.TabIndex = 268
        Me.Command49.Text = "?"
        Me.Command49.UseVisualStyleBackColor = False
        '
        '_Check2_39
        '
        Me._Check2_39.AutoSize = True
        Me._Check2_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_39.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_39, CType(39, Short))
        Me._Check2_39.Location = New System.Drawing.Point(6, 75)
        Me._Check2_39.Name = "_Check2_39"
        Me._Check2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_39.Size = New System.Drawing.Size(214, 18)
        Me._Check2_39.TabIndex = 201
        Me._Check2_39.Text = "Принять металлические автоматич."
        Me._Check2_39.UseVisualStyleBackColor = False
        '
        'Command51
        '
        Me.Command51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command51.Location = New System.Drawing.Point(243, 75)
        Me.Command51.Name = "Command51"
        Me.Command51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command51.Size = New System.Drawing.Size(22, 19)
        Me.Command51.TabIndex = 200
        Me.Command51.Text = "?"
        Me.Command51.UseVisualStyleBackColor = False
        '
        '_Check2_37
        '
        Me._Check2_37.AutoSize = True
        Me._Check2_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check2_37.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Check2_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check2_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_37, CType(37, Short))
        Me._Check2_37.Location = New System.Drawing.Point(6, 57)
        Me._Check2_37.Name = "_Check2_37"
        Me._Check2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_37.Size = New System.Drawing.Size(212, 18)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region
    End Class
