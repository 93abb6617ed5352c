<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
    Public WithEvents _Text1_12 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_11 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_10 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_9 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_4 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Check4_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _Check2_3 As System.Windows.Forms.CheckBox
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents _Check2_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check2_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _Text1_13 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check4_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_6 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Check4_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_7 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check4 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._Text1_12 = New System.Windows.Forms.TextBox
		Me._Text1_11 = New System.Windows.Forms.TextBox
		Me._Check4_9 = New System.Windows.Forms.CheckBox
		Me._Text1_10 = New System.Windows.Forms.TextBox
		Me._Check4_8 = New System.Windows.Forms.CheckBox
		Me._Text1_9 = New System.Windows.Forms.TextBox
		Me._Check4_7 = New System.Windows.Forms.CheckBox
		Me._Text1_4 = New System.Windows.Forms.TextBox
		Me._Check4_6 = New System.Windows.Forms.CheckBox
		Me._Check4_5 = New System.Windows.Forms.CheckBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Check2_3 = New System.Windows.Forms.CheckBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Command3 = New System.Windows.Forms.Button
		Me._Check2_4 = New System.Windows.Forms.CheckBox
		Me._Check2_5 = New System.Windows.Forms.CheckBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me.Command4 = New System.Windows.Forms.Button
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me.Check3 = New System.Windows.Forms.CheckBox
		Me.Check1 = New System.Windows.Forms.CheckBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me._Text1_13 = New System.Windows.Forms.TextBox
		Me._Text1_8 = New System.Windows.Forms.TextBox
		Me._Check4_4 = New System.Windows.Forms.CheckBox
		Me._Check4_3 = New System.Windows.Forms.CheckBox
		Me._Text1_6 = New System.Windows.Forms.TextBox
		Me._Check4_2 = New System.Windows.Forms.CheckBox
		Me._Text1_5 = New System.Windows.Forms.TextBox
		Me._Check4_1 = New System.Windows.Forms.CheckBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Check4_0 = New System.Windows.Forms.CheckBox
		Me._Text1_7 = New System.Windows.Forms.TextBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check4 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame2.Controls.Add(Me._Text1_12)
		Me.Frame2.Controls.Add(Me._Text1_11)
		Me.Frame2.Controls.Add(Me._Check4_9)
		Me.Frame2.Controls.Add(Me._Text1_10)
		Me.Frame2.Controls.Add(Me._Check4_8)
		Me.Frame2.Controls.Add(Me._Text1_9)
		Me.Frame2.Controls.Add(Me._Check4_7)
		Me.Frame2.Controls.Add(Me._Text1_4)
		Me.Frame2.Controls.Add(Me._Check4_6)
		Me.Frame2.Controls.Add(Me._Check4_5)
		Me.Frame2.Controls.Add(Me._Text1_0)
		Me.Frame2.Controls.Add(Me.Label13)
		Me.Frame2.Controls.Add(Me.Label12)
		Me.Frame2.Controls.Add(Me.Label11)
		Me.Frame2.Controls.Add(Me.Label10)
		Me.Frame2.Controls.Add(Me.Label5)
		Me.Frame2.Controls.Add(Me.Label1)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame2.ForeColor = System.Drawing.Color.Black
		Me.Frame2.Location = New System.Drawing.Point(6, 237)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(385, 160)
		Me.Frame2.TabIndex = 28
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Перекрытие"
		'
		'_Text1_12
		'
		Me._Text1_12.AcceptsReturn = True
		Me._Text1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Text1_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_12, CType(12, Short))
		Me._Text1_12.Location = New System.Drawing.Point(252, 21)
		Me._Text1_12.MaxLength = 0
		Me._Text1_12.Name = "_Text1_12"
		Me._Text1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_12.Size = New System.Drawing.Size(40, 19)
		Me._Text1_12.TabIndex = 44
		'
		'_Text1_11
		'
		Me._Text1_11.AcceptsReturn = True
		Me._Text1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_11, CType(11, Short))
		Me._Text1_11.Location = New System.Drawing.Point(252, 42)
		Me._Text1_11.MaxLength = 0
		Me._Text1_11.Name = "_Text1_11"
		Me._Text1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_11.Size = New System.Drawing.Size(40, 19)
		Me._Text1_11.TabIndex = 38
		'
		'_Check4_9
		'
		Me._Check4_9.AutoSize = True
		Me._Check4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_9, CType(9, Short))
		Me._Check4_9.Location = New System.Drawing.Point(297, 42)
		Me._Check4_9.Name = "_Check4_9"
		Me._Check4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_9.Size = New System.Drawing.Size(53, 18)
		Me._Check4_9.TabIndex = 37
		Me._Check4_9.Text = "Авто"
		Me._Check4_9.UseVisualStyleBackColor = False
		'
		'_Text1_10
		'
		Me._Text1_10.AcceptsReturn = True
		Me._Text1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_10, CType(10, Short))
		Me._Text1_10.Location = New System.Drawing.Point(252, 63)
		Me._Text1_10.MaxLength = 0
		Me._Text1_10.Name = "_Text1_10"
		Me._Text1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_10.Size = New System.Drawing.Size(40, 19)
		Me._Text1_10.TabIndex = 36
		'
		'_Check4_8
		'
		Me._Check4_8.AutoSize = True
		Me._Check4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_8, CType(8, Short))
		Me._Check4_8.Location = New System.Drawing.Point(297, 63)
		Me._Check4_8.Name = "_Check4_8"
		Me._Check4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_8.Size = New System.Drawing.Size(53, 18)
		Me._Check4_8.TabIndex = 35
		Me._Check4_8.Text = "Авто"
		Me._Check4_8.UseVisualStyleBackColor = False
		'
		'_Text1_9
		'
		Me._Text1_9.AcceptsReturn = True
		Me._Text1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_9, CType(9, Short))
		Me._Text1_9.Location = New System.Drawing.Point(252, 84)
		Me._Text1_9.MaxLength = 0
		Me._Text1_9.Name = "_Text1_9"
		Me._Text1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_9.Size = New System.Drawing.Size(40, 19)
		Me._Text1_9.TabIndex = 34
		'
		'_Check4_7
		'
		Me._Check4_7.AutoSize = True
		Me._Check4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_7, CType(7, Short))
		Me._Check4_7.Location = New System.Drawing.Point(297, 84)
		Me._Check4_7.Name = "_Check4_7"
		Me._Check4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_7.Size = New System.Drawing.Size(53, 18)
		Me._Check4_7.TabIndex = 33
		Me._Check4_7.Text = "Авто"
		Me._Check4_7.UseVisualStyleBackColor = False
		'
		'_Text1_4
		'
		Me._Text1_4.AcceptsReturn = True
		Me._Text1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
		Me._Text1_4.Location = New System.Drawing.Point(252, 105)
		Me._Text1_4.MaxLength = 0
		Me._Text1_4.Name = "_Text1_4"
		Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_4.Size = New System.Drawing.Size(40, 19)
		Me._Text1_4.TabIndex = 32
		'
		'_Check4_6
		'
		Me._Check4_6.AutoSize = True
		Me._Check4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_6, CType(6, Short))
		Me._Check4_6.Location = New System.Drawing.Point(297, 105)
		Me._Check4_6.Name = "_Check4_6"
		Me._Check4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_6.Size = New System.Drawing.Size(53, 18)
		Me._Check4_6.TabIndex = 31
		Me._Check4_6.Text = "Авто"
		Me._Check4_6.UseVisualStyleBackColor = False
		'
		'_Check4_5
		'
		Me._Check4_5.AutoSize = True
		Me._Check4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_5, CType(5, Short))
		Me._Check4_5.Location = New System.Drawing.Point(297, 126)
		Me._Check4_5.Name = "_Check4_5"
		Me._Check4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_5.Size = New System.Drawing.Size(53, 18)
		Me._Check4_5.TabIndex = 30
		Me._Check4_5.Text = "Авто"
		Me._Check4_5.UseVisualStyleBackColor = False
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(252, 126)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(40, 19)
		Me._Text1_0.TabIndex = 29
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.Black
		Me.Label13.Location = New System.Drawing.Point(69, 24)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(184, 16)
		Me.Label13.TabIndex = 45
		Me.Label13.Text = "Общая площадь перекрытий, м2"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.Black
		Me.Label12.Location = New System.Drawing.Point(96, 45)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(157, 16)
		Me.Label12.TabIndex = 43
		Me.Label12.Text = "Ширина сечения балки, мм"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.Black
		Me.Label11.Location = New System.Drawing.Point(96, 66)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(160, 16)
		Me.Label11.TabIndex = 42
		Me.Label11.Text = "Высота сечения балки, мм"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.Black
		Me.Label10.Location = New System.Drawing.Point(159, 87)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(97, 16)
		Me.Label10.TabIndex = 41
		Me.Label10.Text = "Шаг балок, мм"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Black
		Me.Label5.Location = New System.Drawing.Point(90, 108)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(166, 16)
		Me.Label5.TabIndex = 40
		Me.Label5.Text = "Толщина досок настила, мм"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(81, 129)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(175, 16)
		Me.Label1.TabIndex = 39
		Me.Label1.Text = "Толщина досок подшивки, мм"
		'
		'_Check2_3
		'
		Me._Check2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check2_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_3, CType(3, Short))
		Me._Check2_3.Location = New System.Drawing.Point(165, 399)
		Me._Check2_3.Name = "_Check2_3"
		Me._Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_3.Size = New System.Drawing.Size(193, 19)
		Me._Check2_3.TabIndex = 24
		Me._Check2_3.Text = "Сруб из оцилиндрованного брева"
		Me._Check2_3.UseVisualStyleBackColor = False
		Me._Check2_3.Visible = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Command3)
		Me.Frame1.Controls.Add(Me._Check2_4)
		Me.Frame1.Controls.Add(Me._Check2_5)
		Me.Frame1.Controls.Add(Me._Text1_2)
		Me.Frame1.Controls.Add(Me.Command4)
		Me.Frame1.Controls.Add(Me._Text1_3)
		Me.Frame1.Controls.Add(Me.Check3)
		Me.Frame1.Controls.Add(Me.Check1)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.Black
		Me.Frame1.Location = New System.Drawing.Point(6, 3)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(385, 73)
		Me.Frame1.TabIndex = 3
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Стены - сруб"
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(351, 18)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(22, 19)
		Me.Command3.TabIndex = 11
		Me.Command3.Text = "?"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'_Check2_4
		'
		Me._Check2_4.AutoSize = True
		Me._Check2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check2_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_4, CType(4, Short))
		Me._Check2_4.Location = New System.Drawing.Point(102, 18)
		Me._Check2_4.Name = "_Check2_4"
		Me._Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_4.Size = New System.Drawing.Size(100, 18)
		Me._Check2_4.TabIndex = 10
		Me._Check2_4.Text = "Сруб обычный"
		Me._Check2_4.UseVisualStyleBackColor = False
		'
		'_Check2_5
		'
		Me._Check2_5.AutoSize = True
		Me._Check2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_5, CType(5, Short))
		Me._Check2_5.Location = New System.Drawing.Point(6, 39)
		Me._Check2_5.Name = "_Check2_5"
		Me._Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_5.Size = New System.Drawing.Size(197, 18)
		Me._Check2_5.TabIndex = 9
		Me._Check2_5.Text = "Сруб из оцилиндрованного брева"
		Me._Check2_5.UseVisualStyleBackColor = False
		'
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(249, 18)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(40, 19)
		Me._Text1_2.TabIndex = 8
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(351, 39)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(22, 19)
		Me.Command4.TabIndex = 7
		Me.Command4.Text = "?"
		Me.Command4.UseVisualStyleBackColor = False
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(249, 39)
		Me._Text1_3.MaxLength = 0
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(40, 19)
		Me._Text1_3.TabIndex = 6
		'
		'Check3
		'
		Me.Check3.AutoSize = True
		Me.Check3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check3.Location = New System.Drawing.Point(294, 18)
		Me.Check3.Name = "Check3"
		Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check3.Size = New System.Drawing.Size(53, 18)
		Me.Check3.TabIndex = 5
		Me.Check3.Text = "Авто"
		Me.Check3.UseVisualStyleBackColor = False
		'
		'Check1
		'
		Me.Check1.AutoSize = True
		Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.Location = New System.Drawing.Point(294, 39)
		Me.Check1.Name = "Check1"
		Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check1.Size = New System.Drawing.Size(53, 18)
		Me.Check1.TabIndex = 4
		Me.Check1.Text = "Авто"
		Me.Check1.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(204, 21)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(47, 14)
		Me.Label3.TabIndex = 13
		Me.Label3.Text = "D (мм)="
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(204, 42)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(47, 14)
		Me.Label4.TabIndex = 12
		Me.Label4.Text = "D (мм)="
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame3.Controls.Add(Me._Text1_13)
		Me.Frame3.Controls.Add(Me._Text1_8)
		Me.Frame3.Controls.Add(Me._Check4_4)
		Me.Frame3.Controls.Add(Me._Check4_3)
		Me.Frame3.Controls.Add(Me._Text1_6)
		Me.Frame3.Controls.Add(Me._Check4_2)
		Me.Frame3.Controls.Add(Me._Text1_5)
		Me.Frame3.Controls.Add(Me._Check4_1)
		Me.Frame3.Controls.Add(Me._Text1_1)
		Me.Frame3.Controls.Add(Me._Check4_0)
		Me.Frame3.Controls.Add(Me._Text1_7)
		Me.Frame3.Controls.Add(Me.Label14)
		Me.Frame3.Controls.Add(Me.Label9)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.Controls.Add(Me.Label6)
		Me.Frame3.Controls.Add(Me.Label2)
		Me.Frame3.Controls.Add(Me.Label8)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.Black
		Me.Frame3.Location = New System.Drawing.Point(6, 78)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(385, 157)
		Me.Frame3.TabIndex = 0
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Стены - каркас"
		'
		'_Text1_13
		'
		Me._Text1_13.AcceptsReturn = True
		Me._Text1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Text1_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_13, CType(13, Short))
		Me._Text1_13.Location = New System.Drawing.Point(252, 126)
		Me._Text1_13.MaxLength = 0
		Me._Text1_13.Name = "_Text1_13"
		Me._Text1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_13.Size = New System.Drawing.Size(40, 19)
		Me._Text1_13.TabIndex = 46
		'
		'_Text1_8
		'
		Me._Text1_8.AcceptsReturn = True
		Me._Text1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
		Me._Text1_8.Location = New System.Drawing.Point(252, 105)
		Me._Text1_8.MaxLength = 0
		Me._Text1_8.Name = "_Text1_8"
		Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_8.Size = New System.Drawing.Size(40, 19)
		Me._Text1_8.TabIndex = 26
		'
		'_Check4_4
		'
		Me._Check4_4.AutoSize = True
		Me._Check4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_4, CType(4, Short))
		Me._Check4_4.Location = New System.Drawing.Point(297, 105)
		Me._Check4_4.Name = "_Check4_4"
		Me._Check4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_4.Size = New System.Drawing.Size(53, 18)
		Me._Check4_4.TabIndex = 25
		Me._Check4_4.Text = "Авто"
		Me._Check4_4.UseVisualStyleBackColor = False
		'
		'_Check4_3
		'
		Me._Check4_3.AutoSize = True
		Me._Check4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_3, CType(3, Short))
		Me._Check4_3.Location = New System.Drawing.Point(297, 84)
		Me._Check4_3.Name = "_Check4_3"
		Me._Check4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_3.Size = New System.Drawing.Size(53, 18)
		Me._Check4_3.TabIndex = 23
		Me._Check4_3.Text = "Авто"
		Me._Check4_3.UseVisualStyleBackColor = False
		'
		'_Text1_6
		'
		Me._Text1_6.AcceptsReturn = True
		Me._Text1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_6, CType(6, Short))
		Me._Text1_6.Location = New System.Drawing.Point(252, 84)
		Me._Text1_6.MaxLength = 0
		Me._Text1_6.Name = "_Text1_6"
		Me._Text1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_6.Size = New System.Drawing.Size(40, 19)
		Me._Text1_6.TabIndex = 21
		'
		'_Check4_2
		'
		Me._Check4_2.AutoSize = True
		Me._Check4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_2, CType(2, Short))
		Me._Check4_2.Location = New System.Drawing.Point(297, 63)
		Me._Check4_2.Name = "_Check4_2"
		Me._Check4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_2.Size = New System.Drawing.Size(53, 18)
		Me._Check4_2.TabIndex = 20
		Me._Check4_2.Text = "Авто"
		Me._Check4_2.UseVisualStyleBackColor = False
		'
		'_Text1_5
		'
		Me._Text1_5.AcceptsReturn = True
		Me._Text1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
		Me._Text1_5.Location = New System.Drawing.Point(252, 63)
		Me._Text1_5.MaxLength = 0
		Me._Text1_5.Name = "_Text1_5"
		Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_5.Size = New System.Drawing.Size(40, 19)
		Me._Text1_5.TabIndex = 18
		'
		'_Check4_1
		'
		Me._Check4_1.AutoSize = True
		Me._Check4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_1, CType(1, Short))
		Me._Check4_1.Location = New System.Drawing.Point(297, 42)
		Me._Check4_1.Name = "_Check4_1"
		Me._Check4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_1.Size = New System.Drawing.Size(53, 18)
		Me._Check4_1.TabIndex = 17
		Me._Check4_1.Text = "Авто"
		Me._Check4_1.UseVisualStyleBackColor = False
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(252, 42)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(40, 19)
		Me._Text1_1.TabIndex = 15
		'
		'_Check4_0
		'
		Me._Check4_0.AutoSize = True
		Me._Check4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me._Check4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check4_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check4.SetIndex(Me._Check4_0, CType(0, Short))
		Me._Check4_0.Location = New System.Drawing.Point(297, 21)
		Me._Check4_0.Name = "_Check4_0"
		Me._Check4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check4_0.Size = New System.Drawing.Size(53, 18)
		Me._Check4_0.TabIndex = 14
		Me._Check4_0.Text = "Авто"
		Me._Check4_0.UseVisualStyleBackColor = False
		'
		'_Text1_7
		'
		Me._Text1_7.AcceptsReturn = True
		Me._Text1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text1_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_7, CType(7, Short))
		Me._Text1_7.Location = New System.Drawing.Point(252, 21)
		Me._Text1_7.MaxLength = 0
		Me._Text1_7.Name = "_Text1_7"
		Me._Text1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_7.Size = New System.Drawing.Size(40, 19)
		Me._Text1_7.TabIndex = 1
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.Black
		Me.Label14.Location = New System.Drawing.Point(111, 129)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(142, 16)
		Me.Label14.TabIndex = 47
		Me.Label14.Text = "Общая площадь стен, м2"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.Location = New System.Drawing.Point(51, 108)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(205, 16)
		Me.Label9.TabIndex = 27
		Me.Label9.Text = "Толщина досок обшивки снаружи, мм"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.Location = New System.Drawing.Point(51, 87)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(205, 16)
		Me.Label7.TabIndex = 22
		Me.Label7.Text = "Толщина досок обшивки изнутри, мм"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.Location = New System.Drawing.Point(120, 66)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(136, 16)
		Me.Label6.TabIndex = 19
		Me.Label6.Text = "Шаг стоек каркаса, мм"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(51, 45)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(205, 16)
		Me.Label2.TabIndex = 16
		Me.Label2.Text = "Высота сечения стойки каркаса, мм"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.Black
		Me.Label8.Location = New System.Drawing.Point(54, 24)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(199, 16)
		Me.Label8.TabIndex = 2
		Me.Label8.Text = "Ширина сечения стойки каркаса, мм"
		'
		'Form13
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(401, 408)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me._Check2_3)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Frame3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form13"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Деревянные дома"
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
