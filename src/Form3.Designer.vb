<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _Text27_18 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_17 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_16 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_15 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_14 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_13 As System.Windows.Forms.TextBox
	Public WithEvents Command9 As System.Windows.Forms.Button
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents _Text27_12 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_11 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_10 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_9 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text27_0 As System.Windows.Forms.TextBox
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text13 As System.Windows.Forms.TextBox
	Public WithEvents Text14 As System.Windows.Forms.TextBox
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Text27 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Frame5 = New System.Windows.Forms.GroupBox()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me._Text27_18 = New System.Windows.Forms.TextBox()
		Me._Text27_17 = New System.Windows.Forms.TextBox()
		Me._Text27_16 = New System.Windows.Forms.TextBox()
		Me._Text27_15 = New System.Windows.Forms.TextBox()
		Me._Text27_14 = New System.Windows.Forms.TextBox()
		Me._Text27_13 = New System.Windows.Forms.TextBox()
		Me.Command9 = New System.Windows.Forms.Button()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me.Text8 = New System.Windows.Forms.TextBox()
		Me.Text7 = New System.Windows.Forms.TextBox()
		Me.Text6 = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Text5 = New System.Windows.Forms.TextBox()
		Me.Text1 = New System.Windows.Forms.TextBox()
		Me.Text2 = New System.Windows.Forms.TextBox()
		Me.Text3 = New System.Windows.Forms.TextBox()
		Me.Text4 = New System.Windows.Forms.TextBox()
		Me.Text10 = New System.Windows.Forms.TextBox()
		Me.Text11 = New System.Windows.Forms.TextBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me._Text27_12 = New System.Windows.Forms.TextBox()
		Me._Text27_11 = New System.Windows.Forms.TextBox()
		Me._Text27_10 = New System.Windows.Forms.TextBox()
		Me._Text27_9 = New System.Windows.Forms.TextBox()
		Me._Text27_8 = New System.Windows.Forms.TextBox()
		Me._Text27_7 = New System.Windows.Forms.TextBox()
		Me._Text27_6 = New System.Windows.Forms.TextBox()
		Me._Text27_5 = New System.Windows.Forms.TextBox()
		Me._Text27_4 = New System.Windows.Forms.TextBox()
		Me._Text27_3 = New System.Windows.Forms.TextBox()
		Me._Text27_2 = New System.Windows.Forms.TextBox()
		Me._Text27_1 = New System.Windows.Forms.TextBox()
		Me._Text27_0 = New System.Windows.Forms.TextBox()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label34 = New System.Windows.Forms.Label()
		Me.Label35 = New System.Windows.Forms.Label()
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Label37 = New System.Windows.Forms.Label()
		Me.Label38 = New System.Windows.Forms.Label()
		Me.Label39 = New System.Windows.Forms.Label()
		Me.Label42 = New System.Windows.Forms.Label()
		Me.Label46 = New System.Windows.Forms.Label()
		Me.Frame9 = New System.Windows.Forms.GroupBox()
		Me.Text12 = New System.Windows.Forms.TextBox()
		Me.Text13 = New System.Windows.Forms.TextBox()
		Me.Text14 = New System.Windows.Forms.TextBox()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Text27 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame1.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame9.SuspendLayout()
		CType(Me.Text27, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Frame5)
		Me.Frame1.Controls.Add(Me.Frame4)
		Me.Frame1.Controls.Add(Me.Frame2)
		Me.Frame1.Controls.Add(Me.Frame3)
		Me.Frame1.Controls.Add(Me.Frame9)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.Yellow
		Me.Frame1.Location = New System.Drawing.Point(9, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(565, 472)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame5.Controls.Add(Me.Command4)
		Me.Frame5.Controls.Add(Me.Command3)
		Me.Frame5.Controls.Add(Me.Command2)
		Me.Frame5.Controls.Add(Me.Command1)
		Me.Frame5.Controls.Add(Me._Text27_18)
		Me.Frame5.Controls.Add(Me._Text27_17)
		Me.Frame5.Controls.Add(Me._Text27_16)
		Me.Frame5.Controls.Add(Me._Text27_15)
		Me.Frame5.Controls.Add(Me._Text27_14)
		Me.Frame5.Controls.Add(Me._Text27_13)
		Me.Frame5.Controls.Add(Me.Command9)
		Me.Frame5.Controls.Add(Me.Label18)
		Me.Frame5.Controls.Add(Me.Label7)
		Me.Frame5.Controls.Add(Me.Label8)
		Me.Frame5.Controls.Add(Me.Label9)
		Me.Frame5.Controls.Add(Me.Label10)
		Me.Frame5.Controls.Add(Me.Label11)
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame5.ForeColor = System.Drawing.Color.Yellow
		Me.Frame5.Location = New System.Drawing.Point(12, 12)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(256, 154)
		Me.Frame5.TabIndex = 42
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Дополнительные мероприятия"
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(222, 18)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(22, 22)
		Me.Command4.TabIndex = 74
		Me.Command4.Text = "?"
		Me.Command4.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(222, 39)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(22, 22)
		Me.Command3.TabIndex = 73
		Me.Command3.Text = "?"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(222, 81)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(22, 22)
		Me.Command2.TabIndex = 72
		Me.Command2.Text = "?"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(222, 60)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(22, 22)
		Me.Command1.TabIndex = 71
		Me.Command1.Text = "?"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_Text27_18
		'
		Me._Text27_18.AcceptsReturn = True
		Me._Text27_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_18.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_18, CType(18, Short))
		Me._Text27_18.Location = New System.Drawing.Point(162, 123)
		Me._Text27_18.MaxLength = 0
		Me._Text27_18.Name = "_Text27_18"
		Me._Text27_18.ReadOnly = True
		Me._Text27_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_18.Size = New System.Drawing.Size(55, 21)
		Me._Text27_18.TabIndex = 70
		Me._Text27_18.Text = "5000"
		'
		'_Text27_17
		'
		Me._Text27_17.AcceptsReturn = True
		Me._Text27_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_17.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_17, CType(17, Short))
		Me._Text27_17.Location = New System.Drawing.Point(162, 102)
		Me._Text27_17.MaxLength = 0
		Me._Text27_17.Name = "_Text27_17"
		Me._Text27_17.ReadOnly = True
		Me._Text27_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_17.Size = New System.Drawing.Size(55, 21)
		Me._Text27_17.TabIndex = 69
		Me._Text27_17.Text = "1000"
		'
		'_Text27_16
		'
		Me._Text27_16.AcceptsReturn = True
		Me._Text27_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_16.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_16, CType(16, Short))
		Me._Text27_16.Location = New System.Drawing.Point(162, 81)
		Me._Text27_16.MaxLength = 0
		Me._Text27_16.Name = "_Text27_16"
		Me._Text27_16.ReadOnly = True
		Me._Text27_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_16.Size = New System.Drawing.Size(55, 21)
		Me._Text27_16.TabIndex = 68
		Me._Text27_16.Text = "5"
		'
		'_Text27_15
		'
		Me._Text27_15.AcceptsReturn = True
		Me._Text27_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_15.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_15, CType(15, Short))
		Me._Text27_15.Location = New System.Drawing.Point(162, 60)
		Me._Text27_15.MaxLength = 0
		Me._Text27_15.Name = "_Text27_15"
		Me._Text27_15.ReadOnly = True
		Me._Text27_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_15.Size = New System.Drawing.Size(55, 21)
		Me._Text27_15.TabIndex = 67
		Me._Text27_15.Text = "20000"
		'
		'_Text27_14
		'
		Me._Text27_14.AcceptsReturn = True
		Me._Text27_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_14.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_14, CType(14, Short))
		Me._Text27_14.Location = New System.Drawing.Point(162, 39)
		Me._Text27_14.MaxLength = 0
		Me._Text27_14.Name = "_Text27_14"
		Me._Text27_14.ReadOnly = True
		Me._Text27_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_14.Size = New System.Drawing.Size(55, 21)
		Me._Text27_14.TabIndex = 66
		Me._Text27_14.Text = "5"
		'
		'_Text27_13
		'
		Me._Text27_13.AcceptsReturn = True
		Me._Text27_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_13.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_13, CType(13, Short))
		Me._Text27_13.Location = New System.Drawing.Point(162, 18)
		Me._Text27_13.MaxLength = 0
		Me._Text27_13.Name = "_Text27_13"
		Me._Text27_13.ReadOnly = True
		Me._Text27_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_13.Size = New System.Drawing.Size(55, 21)
		Me._Text27_13.TabIndex = 65
		Me._Text27_13.Text = "10000"
		'
		'Command9
		'
		Me.Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command9.Location = New System.Drawing.Point(222, 102)
		Me.Command9.Name = "Command9"
		Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command9.Size = New System.Drawing.Size(22, 43)
		Me.Command9.TabIndex = 51
		Me.Command9.Text = "?"
		Me.Command9.UseVisualStyleBackColor = False
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label18.ForeColor = System.Drawing.Color.White
		Me.Label18.Location = New System.Drawing.Point(9, 126)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(68, 14)
		Me.Label18.TabIndex = 50
		Me.Label18.Text = "Прочее, руб"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.White
		Me.Label7.Location = New System.Drawing.Point(9, 21)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(112, 14)
		Me.Label7.TabIndex = 47
		Me.Label7.Text = "Водопонижение, руб"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.White
		Me.Label8.Location = New System.Drawing.Point(9, 105)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(114, 14)
		Me.Label8.TabIndex = 46
		Me.Label8.Text = "Электроэнергия, руб"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.White
		Me.Label9.Location = New System.Drawing.Point(9, 84)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(143, 14)
		Me.Label9.TabIndex = 45
		Me.Label9.Text = "Транспортные расходы, %"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.White
		Me.Label10.Location = New System.Drawing.Point(9, 63)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(125, 14)
		Me.Label10.TabIndex = 44
		Me.Label10.Text = "Зарплата прораба, руб"
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.White
		Me.Label11.Location = New System.Drawing.Point(9, 42)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(97, 14)
		Me.Label11.TabIndex = 43
		Me.Label11.Text = "Вывоз мусора, %"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame4.Controls.Add(Me.Text8)
		Me.Frame4.Controls.Add(Me.Text7)
		Me.Frame4.Controls.Add(Me.Text6)
		Me.Frame4.Controls.Add(Me.Label5)
		Me.Frame4.Controls.Add(Me.Label14)
		Me.Frame4.Controls.Add(Me.Label17)
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame4.ForeColor = System.Drawing.Color.Yellow
		Me.Frame4.Location = New System.Drawing.Point(276, 192)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(283, 94)
		Me.Frame4.TabIndex = 35
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Работа техники"
		'
		'Text8
		'
		Me.Text8.AcceptsReturn = True
		Me.Text8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text8.ForeColor = System.Drawing.Color.White
		Me.Text8.Location = New System.Drawing.Point(183, 18)
		Me.Text8.MaxLength = 0
		Me.Text8.Name = "Text8"
		Me.Text8.ReadOnly = True
		Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text8.Size = New System.Drawing.Size(85, 21)
		Me.Text8.TabIndex = 38
		Me.Text8.Text = "1500"
		'
		'Text7
		'
		Me.Text7.AcceptsReturn = True
		Me.Text7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text7.ForeColor = System.Drawing.Color.White
		Me.Text7.Location = New System.Drawing.Point(183, 39)
		Me.Text7.MaxLength = 0
		Me.Text7.Name = "Text7"
		Me.Text7.ReadOnly = True
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text7.Size = New System.Drawing.Size(85, 21)
		Me.Text7.TabIndex = 37
		Me.Text7.Text = "1500"
		'
		'Text6
		'
		Me.Text6.AcceptsReturn = True
		Me.Text6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text6.ForeColor = System.Drawing.Color.White
		Me.Text6.Location = New System.Drawing.Point(183, 60)
		Me.Text6.MaxLength = 0
		Me.Text6.Name = "Text6"
		Me.Text6.ReadOnly = True
		Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text6.Size = New System.Drawing.Size(85, 21)
		Me.Text6.TabIndex = 36
		Me.Text6.Text = "1500"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.White
		Me.Label5.Location = New System.Drawing.Point(9, 42)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(71, 14)
		Me.Label5.TabIndex = 41
		Me.Label5.Text = "Копер, руб/ч"
		'
		'Label14
		'
		Me.Label14.AutoSize = True
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.White
		Me.Label14.Location = New System.Drawing.Point(9, 63)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(91, 14)
		Me.Label14.TabIndex = 40
		Me.Label14.Text = "Погрузчик, руб/ч"
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label17.ForeColor = System.Drawing.Color.White
		Me.Label17.Location = New System.Drawing.Point(9, 21)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(65, 14)
		Me.Label17.TabIndex = 39
		Me.Label17.Text = "Кран, руб/ч"
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame2.Controls.Add(Me.Text5)
		Me.Frame2.Controls.Add(Me.Text1)
		Me.Frame2.Controls.Add(Me.Text2)
		Me.Frame2.Controls.Add(Me.Text3)
		Me.Frame2.Controls.Add(Me.Text4)
		Me.Frame2.Controls.Add(Me.Text10)
		Me.Frame2.Controls.Add(Me.Text11)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Controls.Add(Me.Label1)
		Me.Frame2.Controls.Add(Me.Label2)
		Me.Frame2.Controls.Add(Me.Label3)
		Me.Frame2.Controls.Add(Me.Label4)
		Me.Frame2.Controls.Add(Me.Label12)
		Me.Frame2.Controls.Add(Me.Label13)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame2.ForeColor = System.Drawing.Color.Yellow
		Me.Frame2.Location = New System.Drawing.Point(276, 12)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(283, 178)
		Me.Frame2.TabIndex = 20
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Работа"
		'
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		Me.Text5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text5.ForeColor = System.Drawing.Color.White
		Me.Text5.Location = New System.Drawing.Point(216, 18)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.ReadOnly = True
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(52, 21)
		Me.Text5.TabIndex = 27
		Me.Text5.Text = "350"
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text1.ForeColor = System.Drawing.Color.White
		Me.Text1.Location = New System.Drawing.Point(216, 39)
		Me.Text1.MaxLength = 0
		Me.Text1.Name = "Text1"
		Me.Text1.ReadOnly = True
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(52, 21)
		Me.Text1.TabIndex = 26
		Me.Text1.Text = "150"
		'
		'Text2
		'
		Me.Text2.AcceptsReturn = True
		Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text2.ForeColor = System.Drawing.Color.White
		Me.Text2.Location = New System.Drawing.Point(216, 60)
		Me.Text2.MaxLength = 0
		Me.Text2.Name = "Text2"
		Me.Text2.ReadOnly = True
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text2.Size = New System.Drawing.Size(52, 21)
		Me.Text2.TabIndex = 25
		Me.Text2.Text = "100"
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text3.ForeColor = System.Drawing.Color.White
		Me.Text3.Location = New System.Drawing.Point(216, 81)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.ReadOnly = True
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(52, 21)
		Me.Text3.TabIndex = 24
		Me.Text3.Text = "2100"
		'
		'Text4
		'
		Me.Text4.AcceptsReturn = True
		Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text4.ForeColor = System.Drawing.Color.White
		Me.Text4.Location = New System.Drawing.Point(216, 102)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.ReadOnly = True
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(52, 21)
		Me.Text4.TabIndex = 23
		Me.Text4.Text = "300"
		'
		'Text10
		'
		Me.Text10.AcceptsReturn = True
		Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text10.ForeColor = System.Drawing.Color.White
		Me.Text10.Location = New System.Drawing.Point(216, 123)
		Me.Text10.MaxLength = 0
		Me.Text10.Name = "Text10"
		Me.Text10.ReadOnly = True
		Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text10.Size = New System.Drawing.Size(52, 21)
		Me.Text10.TabIndex = 22
		Me.Text10.Text = "100"
		'
		'Text11
		'
		Me.Text11.AcceptsReturn = True
		Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text11.ForeColor = System.Drawing.Color.White
		Me.Text11.Location = New System.Drawing.Point(216, 144)
		Me.Text11.MaxLength = 0
		Me.Text11.Name = "Text11"
		Me.Text11.ReadOnly = True
		Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text11.Size = New System.Drawing.Size(52, 21)
		Me.Text11.TabIndex = 21
		Me.Text11.Text = "200"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.White
		Me.Label6.Location = New System.Drawing.Point(9, 42)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(146, 14)
		Me.Label6.TabIndex = 34
		Me.Label6.Text = "Уплотнение грунта, руб/м2"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(9, 63)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(170, 14)
		Me.Label1.TabIndex = 33
		Me.Label1.Text = "Устройство подготовки, руб/м2"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(9, 84)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(182, 14)
		Me.Label2.TabIndex = 32
		Me.Label2.Text = "Устройство ж/б монолита, руб/м3"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.White
		Me.Label3.Location = New System.Drawing.Point(9, 105)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(195, 14)
		Me.Label3.TabIndex = 31
		Me.Label3.Text = "Монтаж сборных элементов, руб/шт"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.White
		Me.Label4.Location = New System.Drawing.Point(9, 21)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(191, 14)
		Me.Label4.TabIndex = 30
		Me.Label4.Text = "Разработка грунта вручную, руб/м3"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.White
		Me.Label12.Location = New System.Drawing.Point(9, 126)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(189, 14)
		Me.Label12.TabIndex = 29
		Me.Label12.Text = "Обмазочная гидроизоляция, руб/м2"
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.White
		Me.Label13.Location = New System.Drawing.Point(9, 147)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(202, 14)
		Me.Label13.TabIndex = 28
		Me.Label13.Text = "Наплавляемая гидроизоляция, руб/м2"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame3.Controls.Add(Me._Text27_12)
		Me.Frame3.Controls.Add(Me._Text27_11)
		Me.Frame3.Controls.Add(Me._Text27_10)
		Me.Frame3.Controls.Add(Me._Text27_9)
		Me.Frame3.Controls.Add(Me._Text27_8)
		Me.Frame3.Controls.Add(Me._Text27_7)
		Me.Frame3.Controls.Add(Me._Text27_6)
		Me.Frame3.Controls.Add(Me._Text27_5)
		Me.Frame3.Controls.Add(Me._Text27_4)
		Me.Frame3.Controls.Add(Me._Text27_3)
		Me.Frame3.Controls.Add(Me._Text27_2)
		Me.Frame3.Controls.Add(Me._Text27_1)
		Me.Frame3.Controls.Add(Me._Text27_0)
		Me.Frame3.Controls.Add(Me.Label19)
		Me.Frame3.Controls.Add(Me.Label16)
		Me.Frame3.Controls.Add(Me.Label15)
		Me.Frame3.Controls.Add(Me.Label32)
		Me.Frame3.Controls.Add(Me.Label33)
		Me.Frame3.Controls.Add(Me.Label34)
		Me.Frame3.Controls.Add(Me.Label35)
		Me.Frame3.Controls.Add(Me.Label36)
		Me.Frame3.Controls.Add(Me.Label37)
		Me.Frame3.Controls.Add(Me.Label38)
		Me.Frame3.Controls.Add(Me.Label39)
		Me.Frame3.Controls.Add(Me.Label42)
		Me.Frame3.Controls.Add(Me.Label46)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.Yellow
		Me.Frame3.Location = New System.Drawing.Point(12, 168)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(256, 295)
		Me.Frame3.TabIndex = 8
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Материалы (цены)"
		'
		'_Text27_12
		'
		Me._Text27_12.AcceptsReturn = True
		Me._Text27_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_12.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_12, CType(12, Short))
		Me._Text27_12.Location = New System.Drawing.Point(165, 267)
		Me._Text27_12.MaxLength = 0
		Me._Text27_12.Name = "_Text27_12"
		Me._Text27_12.ReadOnly = True
		Me._Text27_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_12.Size = New System.Drawing.Size(79, 21)
		Me._Text27_12.TabIndex = 64
		Me._Text27_12.Text = "7000"
		'
		'_Text27_11
		'
		Me._Text27_11.AcceptsReturn = True
		Me._Text27_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_11.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_11, CType(11, Short))
		Me._Text27_11.Location = New System.Drawing.Point(165, 246)
		Me._Text27_11.MaxLength = 0
		Me._Text27_11.Name = "_Text27_11"
		Me._Text27_11.ReadOnly = True
		Me._Text27_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_11.Size = New System.Drawing.Size(79, 21)
		Me._Text27_11.TabIndex = 63
		Me._Text27_11.Text = "15"
		'
		'_Text27_10
		'
		Me._Text27_10.AcceptsReturn = True
		Me._Text27_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_10.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_10, CType(10, Short))
		Me._Text27_10.Location = New System.Drawing.Point(165, 225)
		Me._Text27_10.MaxLength = 0
		Me._Text27_10.Name = "_Text27_10"
		Me._Text27_10.ReadOnly = True
		Me._Text27_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_10.Size = New System.Drawing.Size(79, 21)
		Me._Text27_10.TabIndex = 62
		Me._Text27_10.Text = "86"
		'
		'_Text27_9
		'
		Me._Text27_9.AcceptsReturn = True
		Me._Text27_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_9.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_9, CType(9, Short))
		Me._Text27_9.Location = New System.Drawing.Point(165, 204)
		Me._Text27_9.MaxLength = 0
		Me._Text27_9.Name = "_Text27_9"
		Me._Text27_9.ReadOnly = True
		Me._Text27_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_9.Size = New System.Drawing.Size(79, 21)
		Me._Text27_9.TabIndex = 61
		Me._Text27_9.Text = "3300"
		'
		'_Text27_8
		'
		Me._Text27_8.AcceptsReturn = True
		Me._Text27_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_8.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_8, CType(8, Short))
		Me._Text27_8.Location = New System.Drawing.Point(165, 183)
		Me._Text27_8.MaxLength = 0
		Me._Text27_8.Name = "_Text27_8"
		Me._Text27_8.ReadOnly = True
		Me._Text27_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_8.Size = New System.Drawing.Size(79, 21)
		Me._Text27_8.TabIndex = 60
		Me._Text27_8.Text = "6200"
		'
		'_Text27_7
		'
		Me._Text27_7.AcceptsReturn = True
		Me._Text27_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_7.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_7, CType(7, Short))
		Me._Text27_7.Location = New System.Drawing.Point(165, 162)
		Me._Text27_7.MaxLength = 0
		Me._Text27_7.Name = "_Text27_7"
		Me._Text27_7.ReadOnly = True
		Me._Text27_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_7.Size = New System.Drawing.Size(79, 21)
		Me._Text27_7.TabIndex = 59
		Me._Text27_7.Text = "6000"
		'
		'_Text27_6
		'
		Me._Text27_6.AcceptsReturn = True
		Me._Text27_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_6.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_6, CType(6, Short))
		Me._Text27_6.Location = New System.Drawing.Point(165, 141)
		Me._Text27_6.MaxLength = 0
		Me._Text27_6.Name = "_Text27_6"
		Me._Text27_6.ReadOnly = True
		Me._Text27_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_6.Size = New System.Drawing.Size(79, 21)
		Me._Text27_6.TabIndex = 58
		Me._Text27_6.Text = "6000"
		'
		'_Text27_5
		'
		Me._Text27_5.AcceptsReturn = True
		Me._Text27_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_5.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_5, CType(5, Short))
		Me._Text27_5.Location = New System.Drawing.Point(165, 120)
		Me._Text27_5.MaxLength = 0
		Me._Text27_5.Name = "_Text27_5"
		Me._Text27_5.ReadOnly = True
		Me._Text27_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_5.Size = New System.Drawing.Size(79, 21)
		Me._Text27_5.TabIndex = 57
		Me._Text27_5.Text = "30000"
		'
		'_Text27_4
		'
		Me._Text27_4.AcceptsReturn = True
		Me._Text27_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_4.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_4, CType(4, Short))
		Me._Text27_4.Location = New System.Drawing.Point(164, 99)
		Me._Text27_4.MaxLength = 0
		Me._Text27_4.Name = "_Text27_4"
		Me._Text27_4.ReadOnly = True
		Me._Text27_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_4.Size = New System.Drawing.Size(79, 21)
		Me._Text27_4.TabIndex = 56
		Me._Text27_4.Text = "16"
		'
		'_Text27_3
		'
		Me._Text27_3.AcceptsReturn = True
		Me._Text27_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_3.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_3, CType(3, Short))
		Me._Text27_3.Location = New System.Drawing.Point(164, 78)
		Me._Text27_3.MaxLength = 0
		Me._Text27_3.Name = "_Text27_3"
		Me._Text27_3.ReadOnly = True
		Me._Text27_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_3.Size = New System.Drawing.Size(79, 21)
		Me._Text27_3.TabIndex = 55
		Me._Text27_3.Text = "2500"
		'
		'_Text27_2
		'
		Me._Text27_2.AcceptsReturn = True
		Me._Text27_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_2.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_2, CType(2, Short))
		Me._Text27_2.Location = New System.Drawing.Point(164, 57)
		Me._Text27_2.MaxLength = 0
		Me._Text27_2.Name = "_Text27_2"
		Me._Text27_2.ReadOnly = True
		Me._Text27_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_2.Size = New System.Drawing.Size(79, 21)
		Me._Text27_2.TabIndex = 54
		Me._Text27_2.Text = "1190"
		'
		'_Text27_1
		'
		Me._Text27_1.AcceptsReturn = True
		Me._Text27_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_1.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_1, CType(1, Short))
		Me._Text27_1.Location = New System.Drawing.Point(164, 36)
		Me._Text27_1.MaxLength = 0
		Me._Text27_1.Name = "_Text27_1"
		Me._Text27_1.ReadOnly = True
		Me._Text27_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_1.Size = New System.Drawing.Size(79, 21)
		Me._Text27_1.TabIndex = 53
		Me._Text27_1.Text = "2300"
		'
		'_Text27_0
		'
		Me._Text27_0.AcceptsReturn = True
		Me._Text27_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Text27_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text27_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text27_0.ForeColor = System.Drawing.Color.White
		Me.Text27.SetIndex(Me._Text27_0, CType(0, Short))
		Me._Text27_0.Location = New System.Drawing.Point(164, 15)
		Me._Text27_0.MaxLength = 0
		Me._Text27_0.Name = "_Text27_0"
		Me._Text27_0.ReadOnly = True
		Me._Text27_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text27_0.Size = New System.Drawing.Size(79, 21)
		Me._Text27_0.TabIndex = 9
		Me._Text27_0.Text = "450"
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label19.ForeColor = System.Drawing.Color.White
		Me.Label19.Location = New System.Drawing.Point(10, 270)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(107, 14)
		Me.Label19.TabIndex = 52
		Me.Label19.Text = "Сб. подушка руб/шт"
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.White
		Me.Label16.Location = New System.Drawing.Point(10, 228)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(108, 14)
		Me.Label16.TabIndex = 49
		Me.Label16.Text = "Рул.гидроиз.,руб/м2"
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.White
		Me.Label15.Location = New System.Drawing.Point(10, 249)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(107, 14)
		Me.Label15.TabIndex = 48
		Me.Label15.Text = "Обм.гидроиз.,руб/кг"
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
		Me.Label32.TabIndex = 19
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
		Me.Label33.TabIndex = 18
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
		Me.Label34.TabIndex = 17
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
		Me.Label35.TabIndex = 16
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
		Me.Label36.TabIndex = 15
		Me.Label36.Text = "Бетон, руб/м3"
		'
		'Label37
		'
		Me.Label37.AutoSize = True
		Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label37.ForeColor = System.Drawing.Color.White
		Me.Label37.Location = New System.Drawing.Point(12, 21)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(88, 14)
		Me.Label37.TabIndex = 14
		Me.Label37.Text = "Щебень, руб/м3"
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
		Me.Label38.Size = New System.Drawing.Size(71, 14)
		Me.Label38.TabIndex = 13
		Me.Label38.Text = "Сваи руб/шт"
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label39.ForeColor = System.Drawing.Color.White
		Me.Label39.Location = New System.Drawing.Point(12, 165)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(94, 14)
		Me.Label39.TabIndex = 12
		Me.Label39.Text = "Ф. балки , руб/шт"
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label42.ForeColor = System.Drawing.Color.White
		Me.Label42.Location = New System.Drawing.Point(10, 186)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(82, 14)
		Me.Label42.TabIndex = 11
		Me.Label42.Text = "Доска , руб/м3"
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label46.ForeColor = System.Drawing.Color.White
		Me.Label46.Location = New System.Drawing.Point(10, 207)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(106, 14)
		Me.Label46.TabIndex = 10
		Me.Label46.Text = "Блоки ФБС , руб/м3"
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Frame9.Controls.Add(Me.Text12)
		Me.Frame9.Controls.Add(Me.Text13)
		Me.Frame9.Controls.Add(Me.Text14)
		Me.Frame9.Controls.Add(Me.Label22)
		Me.Frame9.Controls.Add(Me.Label23)
		Me.Frame9.Controls.Add(Me.Label24)
		Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame9.ForeColor = System.Drawing.Color.Yellow
		Me.Frame9.Location = New System.Drawing.Point(276, 288)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(283, 88)
		Me.Frame9.TabIndex = 1
		Me.Frame9.TabStop = False
		Me.Frame9.Text = "Разработка грунта "
		'
		'Text12
		'
		Me.Text12.AcceptsReturn = True
		Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text12.ForeColor = System.Drawing.Color.White
		Me.Text12.Location = New System.Drawing.Point(186, 18)
		Me.Text12.MaxLength = 0
		Me.Text12.Name = "Text12"
		Me.Text12.ReadOnly = True
		Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text12.Size = New System.Drawing.Size(82, 19)
		Me.Text12.TabIndex = 4
		Me.Text12.Text = "1500"
		'
		'Text13
		'
		Me.Text13.AcceptsReturn = True
		Me.Text13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text13.ForeColor = System.Drawing.Color.White
		Me.Text13.Location = New System.Drawing.Point(186, 39)
		Me.Text13.MaxLength = 0
		Me.Text13.Name = "Text13"
		Me.Text13.ReadOnly = True
		Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text13.Size = New System.Drawing.Size(82, 19)
		Me.Text13.TabIndex = 3
		Me.Text13.Text = "600"
		'
		'Text14
		'
		Me.Text14.AcceptsReturn = True
		Me.Text14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Text14.ForeColor = System.Drawing.Color.White
		Me.Text14.Location = New System.Drawing.Point(186, 60)
		Me.Text14.MaxLength = 0
		Me.Text14.Name = "Text14"
		Me.Text14.ReadOnly = True
		Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text14.Size = New System.Drawing.Size(82, 19)
		Me.Text14.TabIndex = 2
		Me.Text14.Text = "300"
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label22.ForeColor = System.Drawing.Color.White
		Me.Label22.Location = New System.Drawing.Point(12, 21)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(144, 14)
		Me.Label22.TabIndex = 7
		Me.Label22.Text = "Работа экскаватора, руб/ч"
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label23.ForeColor = System.Drawing.Color.White
		Me.Label23.Location = New System.Drawing.Point(12, 42)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(162, 14)
		Me.Label23.TabIndex = 6
		Me.Label23.Text = "Работа бурмашины, руб/бурку"
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.White
		Me.Label24.Location = New System.Drawing.Point(12, 63)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(118, 14)
		Me.Label24.TabIndex = 5
		Me.Label24.Text = "Вывоз грунта, руб/м3"
		'
		'Form3
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(584, 481)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form3"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Прайс - Магнитогорск"
		Me.Frame1.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame5.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame9.ResumeLayout(False)
		Me.Frame9.PerformLayout()
		CType(Me.Text27, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

End Sub
#End Region 
End Class
