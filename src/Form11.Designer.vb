<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
	Public WithEvents _Check2_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check23_4 As System.Windows.Forms.CheckBox
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents _Check2_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents _Check23_3 As System.Windows.Forms.CheckBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents _Check2_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Public WithEvents _Check23_2 As System.Windows.Forms.CheckBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _Check2_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Public WithEvents _Check23_1 As System.Windows.Forms.CheckBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _Check2_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Public WithEvents _Check23_0 As System.Windows.Forms.CheckBox
	Public WithEvents Command14 As System.Windows.Forms.Button
	Public WithEvents _Check2_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Check23 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me._Check2_5 = New System.Windows.Forms.CheckBox
		Me._Check23_4 = New System.Windows.Forms.CheckBox
		Me.Command4 = New System.Windows.Forms.Button
		Me._Check2_4 = New System.Windows.Forms.CheckBox
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me._Check23_3 = New System.Windows.Forms.CheckBox
		Me.Command3 = New System.Windows.Forms.Button
		Me._Check2_3 = New System.Windows.Forms.CheckBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me._Check23_2 = New System.Windows.Forms.CheckBox
		Me.Command2 = New System.Windows.Forms.Button
		Me._Check2_2 = New System.Windows.Forms.CheckBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Check23_1 = New System.Windows.Forms.CheckBox
		Me.Command1 = New System.Windows.Forms.Button
		Me._Check2_1 = New System.Windows.Forms.CheckBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me._Check23_0 = New System.Windows.Forms.CheckBox
		Me.Command14 = New System.Windows.Forms.Button
		Me._Check2_0 = New System.Windows.Forms.CheckBox
		Me._Text1_8 = New System.Windows.Forms.TextBox
		Me.Line1 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check23 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame9.SuspendLayout()
		CType(Me.Check2, system.componentmodel.isupportinitialize).BeginInit()
		CType(Me.Check23, system.componentmodel.isupportinitialize).BeginInit()
		CType(Me.Text1, system.componentmodel.isupportinitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ToolTip1
		'
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame9.Controls.Add(Me._Check2_5)
		Me.Frame9.Controls.Add(Me._Check23_4)
		Me.Frame9.Controls.Add(Me.Command4)
		Me.Frame9.Controls.Add(Me._Check2_4)
		Me.Frame9.Controls.Add(Me._Text1_3)
		Me.Frame9.Controls.Add(Me._Check23_3)
		Me.Frame9.Controls.Add(Me.Command3)
		Me.Frame9.Controls.Add(Me._Check2_3)
		Me.Frame9.Controls.Add(Me._Text1_2)
		Me.Frame9.Controls.Add(Me._Check23_2)
		Me.Frame9.Controls.Add(Me.Command2)
		Me.Frame9.Controls.Add(Me._Check2_2)
		Me.Frame9.Controls.Add(Me._Text1_1)
		Me.Frame9.Controls.Add(Me._Check23_1)
		Me.Frame9.Controls.Add(Me.Command1)
		Me.Frame9.Controls.Add(Me._Check2_1)
		Me.Frame9.Controls.Add(Me._Text1_0)
		Me.Frame9.Controls.Add(Me._Check23_0)
		Me.Frame9.Controls.Add(Me.Command14)
		Me.Frame9.Controls.Add(Me._Check2_0)
		Me.Frame9.Controls.Add(Me._Text1_8)
		Me.Frame9.Controls.Add(Me.Line1)
		Me.Frame9.Controls.Add(Me.Label4)
		Me.Frame9.Controls.Add(Me.Label3)
		Me.Frame9.Controls.Add(Me.Label2)
		Me.Frame9.Controls.Add(Me.Label1)
		Me.Frame9.Controls.Add(Me.Label9)
		Me.Frame9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame9.ForeColor = System.Drawing.Color.White
		Me.Frame9.Location = New System.Drawing.Point(6, 3)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(337, 182)
		Me.Frame9.TabIndex = 0
		Me.Frame9.TabStop = False
		Me.Frame9.Text = "Вид отделки"
		'
		'_Check2_5
		'
		Me._Check2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_5, CType(5, Short))
		Me._Check2_5.Location = New System.Drawing.Point(74, 138)
		Me._Check2_5.Name = "_Check2_5"
		Me._Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_5.Size = New System.Drawing.Size(191, 38)
		Me._Check2_5.TabIndex = 26
		Me._Check2_5.Text = "Чистовая штукатурка сухими строительными смесями"
		Me._Check2_5.UseVisualStyleBackColor = False
		'
		'_Check23_4
		'
		Me._Check23_4.AutoSize = True
		Me._Check23_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check23_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check23_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check23_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check23.SetIndex(Me._Check23_4, CType(4, Short))
		Me._Check23_4.Location = New System.Drawing.Point(252, 102)
		Me._Check23_4.Name = "_Check23_4"
		Me._Check23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check23_4.Size = New System.Drawing.Size(53, 18)
		Me._Check23_4.TabIndex = 25
		Me._Check23_4.Text = "Авто"
		Me._Check23_4.UseVisualStyleBackColor = False
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(303, 102)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(22, 19)
		Me.Command4.TabIndex = 23
		Me.Command4.Text = "?"
		Me.Command4.UseVisualStyleBackColor = False
		'
		'_Check2_4
		'
		Me._Check2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check2_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_4, CType(4, Short))
		Me._Check2_4.Location = New System.Drawing.Point(6, 102)
		Me._Check2_4.Name = "_Check2_4"
		Me._Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_4.Size = New System.Drawing.Size(148, 19)
		Me._Check2_4.TabIndex = 22
		Me._Check2_4.Text = "Гипсокартон по каркасу"
		Me._Check2_4.UseVisualStyleBackColor = False
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(204, 102)
		Me._Text1_3.MaxLength = 0
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(40, 19)
		Me._Text1_3.TabIndex = 21
		'
		'_Check23_3
		'
		Me._Check23_3.AutoSize = True
		Me._Check23_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check23_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check23_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check23_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check23.SetIndex(Me._Check23_3, CType(3, Short))
		Me._Check23_3.Location = New System.Drawing.Point(252, 81)
		Me._Check23_3.Name = "_Check23_3"
		Me._Check23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check23_3.Size = New System.Drawing.Size(53, 18)
		Me._Check23_3.TabIndex = 20
		Me._Check23_3.Text = "Авто"
		Me._Check23_3.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(303, 81)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(22, 19)
		Me.Command3.TabIndex = 18
		Me.Command3.Text = "?"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'_Check2_3
		'
		Me._Check2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check2_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_3, CType(3, Short))
		Me._Check2_3.Location = New System.Drawing.Point(15, 81)
		Me._Check2_3.Name = "_Check2_3"
		Me._Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_3.Size = New System.Drawing.Size(139, 19)
		Me._Check2_3.TabIndex = 17
		Me._Check2_3.Text = "Гипсокартон на клей"
		Me._Check2_3.UseVisualStyleBackColor = False
		'
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(204, 81)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(40, 19)
		Me._Text1_2.TabIndex = 16
		'
		'_Check23_2
		'
		Me._Check23_2.AutoSize = True
		Me._Check23_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check23_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check23_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check23_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check23.SetIndex(Me._Check23_2, CType(2, Short))
		Me._Check23_2.Location = New System.Drawing.Point(252, 60)
		Me._Check23_2.Name = "_Check23_2"
		Me._Check23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check23_2.Size = New System.Drawing.Size(53, 18)
		Me._Check23_2.TabIndex = 15
		Me._Check23_2.Text = "Авто"
		Me._Check23_2.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(303, 60)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(22, 19)
		Me.Command2.TabIndex = 13
		Me.Command2.Text = "?"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'_Check2_2
		'
		Me._Check2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check2_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_2, CType(2, Short))
		Me._Check2_2.Location = New System.Drawing.Point(27, 60)
		Me._Check2_2.Name = "_Check2_2"
		Me._Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_2.Size = New System.Drawing.Size(127, 19)
		Me._Check2_2.TabIndex = 12
		Me._Check2_2.Text = "Шпаклевание стен"
		Me._Check2_2.UseVisualStyleBackColor = False
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(204, 60)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(40, 19)
		Me._Text1_1.TabIndex = 11
		'
		'_Check23_1
		'
		Me._Check23_1.AutoSize = True
		Me._Check23_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check23_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check23_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check23_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check23.SetIndex(Me._Check23_1, CType(1, Short))
		Me._Check23_1.Location = New System.Drawing.Point(252, 39)
		Me._Check23_1.Name = "_Check23_1"
		Me._Check23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check23_1.Size = New System.Drawing.Size(53, 18)
		Me._Check23_1.TabIndex = 10
		Me._Check23_1.Text = "Авто"
		Me._Check23_1.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(303, 39)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(22, 19)
		Me.Command1.TabIndex = 8
		Me.Command1.Text = "?"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_Check2_1
		'
		Me._Check2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check2_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_1, CType(1, Short))
		Me._Check2_1.Location = New System.Drawing.Point(12, 39)
		Me._Check2_1.Name = "_Check2_1"
		Me._Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_1.Size = New System.Drawing.Size(142, 19)
		Me._Check2_1.TabIndex = 7
		Me._Check2_1.Text = "Чистовая штукатурка"
		Me._Check2_1.UseVisualStyleBackColor = False
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(204, 39)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(40, 19)
		Me._Text1_0.TabIndex = 6
		'
		'_Check23_0
		'
		Me._Check23_0.AutoSize = True
		Me._Check23_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check23_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check23_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check23.SetIndex(Me._Check23_0, CType(0, Short))
		Me._Check23_0.Location = New System.Drawing.Point(252, 18)
		Me._Check23_0.Name = "_Check23_0"
		Me._Check23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check23_0.Size = New System.Drawing.Size(53, 18)
		Me._Check23_0.TabIndex = 5
		Me._Check23_0.Text = "Авто"
		Me._Check23_0.UseVisualStyleBackColor = False
		'
		'Command14
		'
		Me.Command14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Command14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command14.Location = New System.Drawing.Point(303, 18)
		Me.Command14.Name = "Command14"
		Me.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command14.Size = New System.Drawing.Size(22, 19)
		Me.Command14.TabIndex = 3
		Me.Command14.Text = "?"
		Me.Command14.UseVisualStyleBackColor = False
		'
		'_Check2_0
		'
		Me._Check2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Check2_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._Check2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_0, CType(0, Short))
		Me._Check2_0.Location = New System.Drawing.Point(12, 18)
		Me._Check2_0.Name = "_Check2_0"
		Me._Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_0.Size = New System.Drawing.Size(142, 19)
		Me._Check2_0.TabIndex = 2
		Me._Check2_0.Text = "Черновая штукатурка"
		Me._Check2_0.UseVisualStyleBackColor = False
		'
		'_Text1_8
		'
		Me._Text1_8.AcceptsReturn = True
		Me._Text1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
		Me._Text1_8.Location = New System.Drawing.Point(204, 18)
		Me._Text1_8.MaxLength = 0
		Me._Text1_8.Name = "_Text1_8"
		Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_8.Size = New System.Drawing.Size(40, 19)
		Me._Text1_8.TabIndex = 1
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.Color.White
		Me.Line1.Location = New System.Drawing.Point(9, 129)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(315, 1)
		Me.Line1.TabIndex = 27
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(159, 105)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(46, 16)
		Me.Label4.TabIndex = 24
		Me.Label4.Text = "S (м2)="
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(159, 84)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(46, 16)
		Me.Label3.TabIndex = 19
		Me.Label3.Text = "S (м2)="
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(159, 63)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(46, 16)
		Me.Label2.TabIndex = 14
		Me.Label2.Text = "S (м2)="
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(159, 42)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(46, 16)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "S (м2)="
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.Location = New System.Drawing.Point(159, 21)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(46, 16)
		Me.Label9.TabIndex = 4
		Me.Label9.Text = "S (м2)="
		'
		'Form11
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(351, 197)
		Me.Controls.Add(Me.Frame9)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form11"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Внутреняя черновая отделка стен"
		Me.Frame9.ResumeLayout(False)
		Me.Frame9.PerformLayout()
		CType(Me.Check2, system.componentmodel.isupportinitialize).EndInit()
		CType(Me.Check23, system.componentmodel.isupportinitialize).EndInit()
		CType(Me.Text1, system.componentmodel.isupportinitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
