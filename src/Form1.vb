Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.m_kl_ish = New System.Windows.Forms.Label
        Me.m_kl_loc = New System.Windows.Forms.Label
        Me.m_kl_reg = New System.Windows.Forms.Label
        Me.m_papka = New System.Windows.Forms.Label
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.txtSubkey = New System.Windows.Forms.TextBox
        Me.txtKey = New System.Windows.Forms.TextBox
        Me.cboHKey = New System.Windows.Forms.ComboBox
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Command29 = New System.Windows.Forms.Button
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Command20 = New System.Windows.Forms.Button
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Line4 = New System.Windows.Forms.Label
        Me.Command21 = New System.Windows.Forms.Button
        Me.Command18 = New System.Windows.Forms.Button
        Me.Check26 = New System.Windows.Forms.CheckBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Command12 = New System.Windows.Forms.Button
        Me.Command9 = New System.Windows.Forms.Button
        Me.Check25 = New System.Windows.Forms.CheckBox
        Me.Check24 = New System.Windows.Forms.CheckBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Command8 = New System.Windows.Forms.Button
        Me.Combo5 = New System.Windows.Forms.ComboBox
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Check23 = New System.Windows.Forms.CheckBox
        Me.Command24 = New System.Windows.Forms.Button
        Me.Text27 = New System.Windows.Forms.TextBox
        Me.Check22 = New System.Windows.Forms.CheckBox
        Me.Text26 = New System.Windows.Forms.TextBox
        Me.Check21 = New System.Windows.Forms.CheckBox
        Me.Text25 = New System.Windows.Forms.TextBox
        Me.Check20 = New System.Windows.Forms.CheckBox
        Me.Text24 = New System.Windows.Forms.TextBox
        Me.Check19 = New System.Windows.Forms.CheckBox
        Me.Command19 = New System.Windows.Forms.Button
        Me.Text23 = New System.Windows.Forms.TextBox
        Me.Check18 = New System.Windows.Forms.CheckBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Check11 = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Check12 = New System.Windows.Forms.CheckBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Command11 = New System.Windows.Forms.Button
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Check13 = New System.Windows.Forms.CheckBox
        Me.Command13 = New System.Windows.Forms.Button
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Check14 = New System.Windows.Forms.CheckBox
        Me.Command14 = New System.Windows.Forms.Button
        Me.Command15 = New System.Windows.Forms.Button
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Check15 = New System.Windows.Forms.CheckBox
        Me.Command16 = New System.Windows.Forms.Button
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Check16 = New System.Windows.Forms.CheckBox
        Me.Command17 = New System.Windows.Forms.Button
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Check17 = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Command59 = New System.Windows.Forms.Button
        Me.Command58 = New System.Windows.Forms.Button
        Me.Command57 = New System.Windows.Forms.Button
        Me.Command40 = New System.Windows.Forms.Button
        Me.Command39 = New System.Windows.Forms.Button
        Me.Command33 = New System.Windows.Forms.Button
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.Command60 = New System.Windows.Forms.Button
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Command6 = New System.Windows.Forms.Button
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Check7 = New System.Windows.Forms.CheckBox
        Me.Command7 = New System.Windows.Forms.Button
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Check8 = New System.Windows.Forms.CheckBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Check9 = New System.Windows.Forms.CheckBox
        Me.Check10 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.Command56 = New System.Windows.Forms.Button
        Me.Command35 = New System.Windows.Forms.Button
        Me.Command34 = New System.Windows.Forms.Button
        Me.Combo13 = New System.Windows.Forms.ComboBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Command4 = New System.Windows.Forms.Button
        Me.Combo4 = New System.Windows.Forms.ComboBox
        Me.Frame13 = New System.Windows.Forms.GroupBox
        Me.Check32 = New System.Windows.Forms.CheckBox
        Me.Command55 = New System.Windows.Forms.Button
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me.Command54 = New System.Windows.Forms.Button
        Me.Check31 = New System.Windows.Forms.CheckBox
        Me.Command53 = New System.Windows.Forms.Button
        Me.Check30 = New System.Windows.Forms.CheckBox
        Me.Check29 = New System.Windows.Forms.CheckBox
        Me.Command52 = New System.Windows.Forms.Button
        Me.Command51 = New System.Windows.Forms.Button
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Command5 = New System.Windows.Forms.Button
        Me.Combo3 = New System.Windows.Forms.ComboBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.Command50 = New System.Windows.Forms.Button
        Me.Command49 = New System.Windows.Forms.Button
        Me.Command48 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command44 = New System.Windows.Forms.Button
        Me.Command43 = New System.Windows.Forms.Button
        Me.Command42 = New System.Windows.Forms.Button
        Me.Command41 = New System.Windows.Forms.Button
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.Combo2 = New System.Windows.Forms.ComboBox
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Image6 = New System.Windows.Forms.PictureBox
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Line7 = New System.Windows.Forms.Label
        Me.getfileOpen = New System.Windows.Forms.OpenFileDialog
        Me.getfileSave = New System.Windows.Forms.SaveFileDialog
        Me.kl = New System.Windows.Forms.Label
        Me.lblValue = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Frame5.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text32
        '
        Me.Text32.AcceptsReturn = True
        Me.Text32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text32.Location = New System.Drawing.Point(201, 99)
        Me.Text32.MaxLength = 0
        Me.Text32.Name = "Text32"
        Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text32.Size = New System.Drawing.Size(91, 20)
        Me.Text32.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Text32, "Если подушки нет задайте ноль")
        '
        'm_kl_ish
        '
        Me.m_kl_ish.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.m_kl_ish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_kl_ish.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_kl_ish.ForeColor = System.Drawing.Color.Black
        Me.m_kl_ish.Image = CType(resources.GetObject("m_kl_ish.Image"), System.Drawing.Image)
        Me.m_kl_ish.Location = New System.Drawing.Point(795, 697)
        Me.m_kl_ish.Name = "m_kl_ish"
        Me.m_kl_ish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m_kl_ish.Size = New System.Drawing.Size(16, 16)
        Me.m_kl_ish.TabIndex = 180
        Me.m_kl_ish.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.m_kl_ish, "Исходящий ключ")
        '
        'm_kl_loc
        '
        Me.m_kl_loc.BackColor = System.Drawing.Color.White
        Me.m_kl_loc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_kl_loc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_kl_loc.ForeColor = System.Drawing.Color.Black
        Me.m_kl_loc.Image = CType(resources.GetObject("m_kl_loc.Image"), System.Drawing.Image)
        Me.m_kl_loc.Location = New System.Drawing.Point(817, 696)
        Me.m_kl_loc.Name = "m_kl_loc"
        Me.m_kl_loc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m_kl_loc.Size = New System.Drawing.Size(16, 16)
        Me.m_kl_loc.TabIndex = 181
        Me.m_kl_loc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.m_kl_loc, "Регистрация локального ключа")
        '
        'm_kl_reg
        '
        Me.m_kl_reg.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.m_kl_reg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_kl_reg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_kl_reg.ForeColor = System.Drawing.Color.Black
        Me.m_kl_reg.Image = CType(resources.GetObject("m_kl_reg.Image"), System.Drawing.Image)
        Me.m_kl_reg.Location = New System.Drawing.Point(839, 698)
        Me.m_kl_reg.Name = "m_kl_reg"
        Me.m_kl_reg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m_kl_reg.Size = New System.Drawing.Size(16, 16)
        Me.m_kl_reg.TabIndex = 182
        Me.m_kl_reg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.m_kl_reg, "Регистрация интернет-ключа")
        '
        'm_papka
        '
        Me.m_papka.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.m_papka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_papka.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_papka.ForeColor = System.Drawing.Color.Black
        Me.m_papka.Image = CType(resources.GetObject("m_papka.Image"), System.Drawing.Image)
        Me.m_papka.Location = New System.Drawing.Point(861, 696)
        Me.m_papka.Name = "m_papka"
        Me.m_papka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m_papka.Size = New System.Drawing.Size(16, 16)
        Me.m_papka.TabIndex = 183
        Me.m_papka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.m_papka, "Открыть рабочую папку программы")
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'Timer8
        '
        Me.Timer8.Enabled = True
        Me.Timer8.Interval = 5000
        '
        'Timer7
        '
        Me.Timer7.Interval = 5000
        '
        'Timer6
        '
        Me.Timer6.Interval = 5000
        '
        'Timer5
        '
        Me.Timer5.Interval = 10000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1
        '
        'Timer3
        '
        Me.Timer3.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer12
        '
        Me.Timer12.Interval = 1000
        '
        'Timer11
        '
        Me.Timer11.Enabled = True
        Me.Timer11.Interval = 40000
        '
        'txtSubkey
        '
        Me.txtSubkey.AcceptsReturn = True
        Me.txtSubkey.BackColor = System.Drawing.SystemColors.Window
        Me.txtSubkey.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubkey.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSubkey.Location = New System.Drawing.Point(12, 60)
        Me.txtSubkey.MaxLength = 0
        Me.txtSubkey.Name = "txtSubkey"
        Me.txtSubkey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSubkey.Size = New System.Drawing.Size(167, 20)
        Me.txtSubkey.TabIndex = 177
        Me.txtSubkey.Text = "HTML Editor"
        Me.txtSubkey.Visible = False
        '
        'txtKey
        '
        Me.txtKey.AcceptsReturn = True
        Me.txtKey.BackColor = System.Drawing.SystemColors.Window
        Me.txtKey.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKey.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKey.Location = New System.Drawing.Point(18, 84)
        Me.txtKey.MaxLength = 0
        Me.txtKey.Name = "txtKey"
        Me.txtKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKey.Size = New System.Drawing.Size(82, 20)
        Me.txtKey.TabIndex = 176
        Me.txtKey.Text = "SOFTWARE\Microsoft\Visual Basic\6.0\External Tools"
        Me.txtKey.Visible = False
        '
        'cboHKey
        '
        Me.cboHKey.BackColor = System.Drawing.SystemColors.Window
        Me.cboHKey.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboHKey.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboHKey.Items.AddRange(New Object() {"EHBV\IL@>I\J>@EFKB"})
        Me.cboHKey.Location = New System.Drawing.Point(81, 124)
        Me.cboHKey.Name = "cboHKey"
        Me.cboHKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboHKey.Size = New System.Drawing.Size(193, 22)
        Me.cboHKey.TabIndex = 175
        Me.cboHKey.Text = "EHBV\IL@>I\J>@EFKB"
        Me.cboHKey.Visible = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame5.Controls.Add(Me.Command29)
        Me.Frame5.Controls.Add(Me.Text34)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(8, 18)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(503, 88)
        Me.Frame5.TabIndex = 172
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Ответный ключ"
        Me.Frame5.Visible = False
        '
        'Command29
        '
        Me.Command29.BackColor = System.Drawing.SystemColors.Control
        Me.Command29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command29.Location = New System.Drawing.Point(8, 43)
        Me.Command29.Name = "Command29"
        Me.Command29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command29.Size = New System.Drawing.Size(485, 27)
        Me.Command29.TabIndex = 174
        Me.Command29.Text = "Ввести ответный ключ"
        Me.Command29.UseVisualStyleBackColor = False
        '
        'Text34
        '
        Me.Text34.AcceptsReturn = True
        Me.Text34.BackColor = System.Drawing.SystemColors.Window
        Me.Text34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text34.Location = New System.Drawing.Point(8, 16)
        Me.Text34.MaxLength = 0
        Me.Text34.Name = "Text34"
        Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text34.Size = New System.Drawing.Size(485, 20)
        Me.Text34.TabIndex = 173
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame2.Controls.Add(Me.Frame5)
        Me.Frame2.Controls.Add(Me.Command20)
        Me.Frame2.Controls.Add(Me.Text29)
        Me.Frame2.Controls.Add(Me.Frame4)
        Me.Frame2.Controls.Add(Me.Frame3)
        Me.Frame2.Controls.Add(Me.Command59)
        Me.Frame2.Controls.Add(Me.Command58)
        Me.Frame2.Controls.Add(Me.Command57)
        Me.Frame2.Controls.Add(Me.Command40)
        Me.Frame2.Controls.Add(Me.Command39)
        Me.Frame2.Controls.Add(Me.Command33)
        Me.Frame2.Controls.Add(Me.Frame9)
        Me.Frame2.Controls.Add(Me.Frame8)
        Me.Frame2.Controls.Add(Me.Frame7)
        Me.Frame2.Controls.Add(Me.Frame1)
        Me.Frame2.Controls.Add(Me.Line7)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(9, 0)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(877, 694)
        Me.Frame2.TabIndex = 0
        Me.Frame2.TabStop = False
        '
        'Command20
        '
        Me.Command20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command20.Location = New System.Drawing.Point(9, 660)
        Me.Command20.Name = "Command20"
        Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command20.Size = New System.Drawing.Size(211, 25)
        Me.Command20.TabIndex = 180
        Me.Command20.Text = ">> Расчет надземной части <<"
        Me.Command20.UseVisualStyleBackColor = False
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.SystemColors.Window
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.Location = New System.Drawing.Point(6, 594)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(49, 22)
        Me.Text29.TabIndex = 158
        Me.Text29.Text = "Text29"
        Me.Text29.Visible = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Line4)
        Me.Frame4.Controls.Add(Me.Command21)
        Me.Frame4.Controls.Add(Me.Command18)
        Me.Frame4.Controls.Add(Me.Check26)
        Me.Frame4.Controls.Add(Me.Text33)
        Me.Frame4.Controls.Add(Me.Command12)
        Me.Frame4.Controls.Add(Me.Command9)
        Me.Frame4.Controls.Add(Me.Check25)
        Me.Frame4.Controls.Add(Me.Check24)
        Me.Frame4.Controls.Add(Me.Text31)
        Me.Frame4.Controls.Add(Me.Text30)
        Me.Frame4.Controls.Add(Me.Command8)
        Me.Frame4.Controls.Add(Me.Combo5)
        Me.Frame4.Controls.Add(Me.Text28)
        Me.Frame4.Controls.Add(Me.Check23)
        Me.Frame4.Controls.Add(Me.Command24)
        Me.Frame4.Controls.Add(Me.Text27)
        Me.Frame4.Controls.Add(Me.Check22)
        Me.Frame4.Controls.Add(Me.Text26)
        Me.Frame4.Controls.Add(Me.Check21)
        Me.Frame4.Controls.Add(Me.Text25)
        Me.Frame4.Controls.Add(Me.Check20)
        Me.Frame4.Controls.Add(Me.Text24)
        Me.Frame4.Controls.Add(Me.Check19)
        Me.Frame4.Controls.Add(Me.Command19)
        Me.Frame4.Controls.Add(Me.Text23)
        Me.Frame4.Controls.Add(Me.Check18)
        Me.Frame4.Controls.Add(Me.Text22)
        Me.Frame4.Controls.Add(Me.Check11)
        Me.Frame4.Controls.Add(Me.Label45)
        Me.Frame4.Controls.Add(Me.Line6)
        Me.Frame4.Controls.Add(Me.Label42)
        Me.Frame4.Controls.Add(Me.Label41)
        Me.Frame4.Controls.Add(Me.Label39)
        Me.Frame4.Controls.Add(Me.Label38)
        Me.Frame4.Controls.Add(Me.Label37)
        Me.Frame4.Controls.Add(Me.Label36)
        Me.Frame4.Controls.Add(Me.Label35)
        Me.Frame4.Controls.Add(Me.Line5)
        Me.Frame4.Controls.Add(Me.Label34)
        Me.Frame4.Controls.Add(Me.Label33)
        Me.Frame4.Controls.Add(Me.Label32)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.Yellow
        Me.Frame4.Location = New System.Drawing.Point(9, 432)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(502, 223)
        Me.Frame4.TabIndex = 131
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Работа"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.White
        Me.Line4.Location = New System.Drawing.Point(297, 9)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(1, 78)
        Me.Line4.TabIndex = 183
        '
        'Command21
        '
        Me.Command21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command21.Location = New System.Drawing.Point(276, 192)
        Me.Command21.Name = "Command21"
        Me.Command21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command21.Size = New System.Drawing.Size(22, 22)
        Me.Command21.TabIndex = 181
        Me.Command21.Text = "?"
        Me.Command21.UseVisualStyleBackColor = False
        '
        'Command18
        '
        Me.Command18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command18.Location = New System.Drawing.Point(471, 57)
        Me.Command18.Name = "Command18"
        Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command18.Size = New System.Drawing.Size(22, 22)
        Me.Command18.TabIndex = 170
        Me.Command18.Text = "?"
        Me.Command18.UseVisualStyleBackColor = False
        '
        'Check26
        '
        Me.Check26.AutoSize = True
        Me.Check26.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check26.Location = New System.Drawing.Point(420, 60)
        Me.Check26.Name = "Check26"
        Me.Check26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check26.Size = New System.Drawing.Size(53, 18)
        Me.Check26.TabIndex = 169
        Me.Check26.Text = "Авто"
        Me.Check26.UseVisualStyleBackColor = False
        '
        'Text33
        '
        Me.Text33.AcceptsReturn = True
        Me.Text33.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text33.ForeColor = System.Drawing.Color.White
        Me.Text33.Location = New System.Drawing.Point(371, 60)
        Me.Text33.MaxLength = 0
        Me.Text33.Name = "Text33"
        Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text33.Size = New System.Drawing.Size(44, 20)
        Me.Text33.TabIndex = 168
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.Location = New System.Drawing.Point(471, 36)
        Me.Command12.Name = "Command12"
        Me.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command12.Size = New System.Drawing.Size(22, 22)
        Me.Command12.TabIndex = 166
        Me.Command12.Text = "?"
        Me.Command12.UseVisualStyleBackColor = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Location = New System.Drawing.Point(471, 15)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(22, 22)
        Me.Command9.TabIndex = 165
        Me.Command9.Text = "?"
        Me.Command9.UseVisualStyleBackColor = False
        '
        'Check25
        '
        Me.Check25.AutoSize = True
        Me.Check25.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check25.Location = New System.Drawing.Point(420, 39)
        Me.Check25.Name = "Check25"
        Me.Check25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check25.Size = New System.Drawing.Size(53, 18)
        Me.Check25.TabIndex = 164
        Me.Check25.Text = "Авто"
        Me.Check25.UseVisualStyleBackColor = False
        '
        'Check24
        '
        Me.Check24.AutoSize = True
        Me.Check24.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check24.Location = New System.Drawing.Point(420, 18)
        Me.Check24.Name = "Check24"
        Me.Check24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check24.Size = New System.Drawing.Size(53, 18)
        Me.Check24.TabIndex = 162
        Me.Check24.Text = "Авто"
        Me.Check24.UseVisualStyleBackColor = False
        '
        'Text31
        '
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text31.ForeColor = System.Drawing.Color.White
        Me.Text31.Location = New System.Drawing.Point(371, 39)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(44, 20)
        Me.Text31.TabIndex = 160
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text30.ForeColor = System.Drawing.Color.White
        Me.Text30.Location = New System.Drawing.Point(371, 18)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(44, 20)
        Me.Text30.TabIndex = 159
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(300, 192)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(109, 22)
        Me.Command8.TabIndex = 157
        Me.Command8.Text = "Применить прайс"
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Combo5
        '
        Me.Combo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Combo5.ForeColor = System.Drawing.Color.Black
        Me.Combo5.Items.AddRange(New Object() {"СтройПример"})
        Me.Combo5.Location = New System.Drawing.Point(84, 192)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo5.Size = New System.Drawing.Size(190, 22)
        Me.Combo5.TabIndex = 148
        '
        'Text28
        '
        Me.Text28.AcceptsReturn = True
        Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text28.ForeColor = System.Drawing.Color.White
        Me.Text28.Location = New System.Drawing.Point(210, 18)
        Me.Text28.MaxLength = 0
        Me.Text28.Name = "Text28"
        Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text28.Size = New System.Drawing.Size(31, 20)
        Me.Text28.TabIndex = 147
        '
        'Check23
        '
        Me.Check23.AutoSize = True
        Me.Check23.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check23.Location = New System.Drawing.Point(246, 18)
        Me.Check23.Name = "Check23"
        Me.Check23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check23.Size = New System.Drawing.Size(53, 18)
        Me.Check23.TabIndex = 146
        Me.Check23.Text = "Авто"
        Me.Check23.UseVisualStyleBackColor = False
        '
        'Command24
        '
        Me.Command24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command24.Location = New System.Drawing.Point(471, 96)
        Me.Command24.Name = "Command24"
        Me.Command24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command24.Size = New System.Drawing.Size(22, 85)
        Me.Command24.TabIndex = 145
        Me.Command24.Text = "?"
        Me.Command24.UseVisualStyleBackColor = False
        '
        'Text27
        '
        Me.Text27.AcceptsReturn = True
        Me.Text27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text27.ForeColor = System.Drawing.Color.White
        Me.Text27.Location = New System.Drawing.Point(198, 39)
        Me.Text27.MaxLength = 0
        Me.Text27.Name = "Text27"
        Me.Text27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text27.Size = New System.Drawing.Size(43, 20)
        Me.Text27.TabIndex = 144
        '
        'Check22
        '
        Me.Check22.AutoSize = True
        Me.Check22.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check22.Location = New System.Drawing.Point(246, 39)
        Me.Check22.Name = "Check22"
        Me.Check22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check22.Size = New System.Drawing.Size(53, 18)
        Me.Check22.TabIndex = 143
        Me.Check22.Text = "Авто"
        Me.Check22.UseVisualStyleBackColor = False
        '
        'Text26
        '
        Me.Text26.AcceptsReturn = True
        Me.Text26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text26.ForeColor = System.Drawing.Color.White
        Me.Text26.Location = New System.Drawing.Point(198, 60)
        Me.Text26.MaxLength = 0
        Me.Text26.Name = "Text26"
        Me.Text26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text26.Size = New System.Drawing.Size(43, 20)
        Me.Text26.TabIndex = 142
        '
        'Check21
        '
        Me.Check21.AutoSize = True
        Me.Check21.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check21.Location = New System.Drawing.Point(246, 60)
        Me.Check21.Name = "Check21"
        Me.Check21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check21.Size = New System.Drawing.Size(53, 18)
        Me.Check21.TabIndex = 141
        Me.Check21.Text = "Авто"
        Me.Check21.UseVisualStyleBackColor = False
        '
        'Text25
        '
        Me.Text25.AcceptsReturn = True
        Me.Text25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text25.ForeColor = System.Drawing.Color.White
        Me.Text25.Location = New System.Drawing.Point(216, 96)
        Me.Text25.MaxLength = 0
        Me.Text25.Name = "Text25"
        Me.Text25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text25.Size = New System.Drawing.Size(82, 20)
        Me.Text25.TabIndex = 140
        '
        'Check20
        '
        Me.Check20.AutoSize = True
        Me.Check20.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check20.Location = New System.Drawing.Point(312, 96)
        Me.Check20.Name = "Check20"
        Me.Check20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check20.Size = New System.Drawing.Size(152, 18)
        Me.Check20.TabIndex = 139
        Me.Check20.Text = "Принять автоматически"
        Me.Check20.UseVisualStyleBackColor = False
        '
        'Text24
        '
        Me.Text24.AcceptsReturn = True
        Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text24.ForeColor = System.Drawing.Color.White
        Me.Text24.Location = New System.Drawing.Point(216, 117)
        Me.Text24.MaxLength = 0
        Me.Text24.Name = "Text24"
        Me.Text24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text24.Size = New System.Drawing.Size(82, 20)
        Me.Text24.TabIndex = 138
        '
        'Check19
        '
        Me.Check19.AutoSize = True
        Me.Check19.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check19.Location = New System.Drawing.Point(312, 117)
        Me.Check19.Name = "Check19"
        Me.Check19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check19.Size = New System.Drawing.Size(152, 18)
        Me.Check19.TabIndex = 137
        Me.Check19.Text = "Принять автоматически"
        Me.Check19.UseVisualStyleBackColor = False
        '
        'Command19
        '
        Me.Command19.BackColor = System.Drawing.Color.Yellow
        Me.Command19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command19.Location = New System.Drawing.Point(411, 192)
        Me.Command19.Name = "Command19"
        Me.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command19.Size = New System.Drawing.Size(82, 22)
        Me.Command19.TabIndex = 136
        Me.Command19.Text = "Прайс фирмы"
        Me.Command19.UseVisualStyleBackColor = False
        '
        'Text23
        '
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text23.ForeColor = System.Drawing.Color.White
        Me.Text23.Location = New System.Drawing.Point(216, 138)
        Me.Text23.MaxLength = 0
        Me.Text23.Name = "Text23"
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.Size = New System.Drawing.Size(82, 20)
        Me.Text23.TabIndex = 135
        '
        'Check18
        '
        Me.Check18.AutoSize = True
        Me.Check18.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check18.Location = New System.Drawing.Point(312, 138)
        Me.Check18.Name = "Check18"
        Me.Check18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check18.Size = New System.Drawing.Size(152, 18)
        Me.Check18.TabIndex = 134
        Me.Check18.Text = "Принять автоматически"
        Me.Check18.UseVisualStyleBackColor = False
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text22.ForeColor = System.Drawing.Color.White
        Me.Text22.Location = New System.Drawing.Point(216, 159)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(82, 20)
        Me.Text22.TabIndex = 133
        '
        'Check11
        '
        Me.Check11.AutoSize = True
        Me.Check11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.Location = New System.Drawing.Point(312, 159)
        Me.Check11.Name = "Check11"
        Me.Check11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check11.Size = New System.Drawing.Size(152, 18)
        Me.Check11.TabIndex = 132
        Me.Check11.Text = "Принять автоматически"
        Me.Check11.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(303, 63)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(62, 14)
        Me.Label45.TabIndex = 167
        Me.Label45.Text = "Объем, м2"
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.White
        Me.Line6.Location = New System.Drawing.Point(12, 87)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(486, 1)
        Me.Line6.TabIndex = 182
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(303, 42)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(62, 14)
        Me.Label42.TabIndex = 163
        Me.Label42.Text = "Объем, м2"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(303, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(62, 14)
        Me.Label41.TabIndex = 161
        Me.Label41.Text = "Объем, м3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(9, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(146, 14)
        Me.Label39.TabIndex = 156
        Me.Label39.Text = "Уплотнение грунта, руб/м2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(9, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(170, 14)
        Me.Label38.TabIndex = 155
        Me.Label38.Text = "Устройство подготовки, руб/м2"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(9, 99)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(182, 14)
        Me.Label37.TabIndex = 154
        Me.Label37.Text = "Устройство ж/б монолита, руб/м3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(9, 120)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(195, 14)
        Me.Label36.TabIndex = 153
        Me.Label36.Text = "Монтаж сборных элементов, руб/шт"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(9, 21)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(191, 14)
        Me.Label35.TabIndex = 152
        Me.Label35.Text = "Разработка грунта вручную, руб/м3"
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.White
        Me.Line5.Location = New System.Drawing.Point(12, 186)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(480, 1)
        Me.Line5.TabIndex = 184
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(9, 195)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(72, 14)
        Me.Label34.TabIndex = 151
        Me.Label34.Text = "Стройфирма"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(9, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(189, 14)
        Me.Label33.TabIndex = 150
        Me.Label33.Text = "Обмазочная гидроизоляция, руб/м2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(9, 162)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(202, 14)
        Me.Label32.TabIndex = 149
        Me.Label32.Text = "Наплавляемая гидроизоляция, руб/м2"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame3.Controls.Add(Me.Check12)
        Me.Frame3.Controls.Add(Me.Text21)
        Me.Frame3.Controls.Add(Me.Command11)
        Me.Frame3.Controls.Add(Me.Text20)
        Me.Frame3.Controls.Add(Me.Check13)
        Me.Frame3.Controls.Add(Me.Command13)
        Me.Frame3.Controls.Add(Me.Text19)
        Me.Frame3.Controls.Add(Me.Check14)
        Me.Frame3.Controls.Add(Me.Command14)
        Me.Frame3.Controls.Add(Me.Command15)
        Me.Frame3.Controls.Add(Me.Text18)
        Me.Frame3.Controls.Add(Me.Check15)
        Me.Frame3.Controls.Add(Me.Command16)
        Me.Frame3.Controls.Add(Me.Text16)
        Me.Frame3.Controls.Add(Me.Check16)
        Me.Frame3.Controls.Add(Me.Command17)
        Me.Frame3.Controls.Add(Me.Text17)
        Me.Frame3.Controls.Add(Me.Check17)
        Me.Frame3.Controls.Add(Me.Label31)
        Me.Frame3.Controls.Add(Me.Label30)
        Me.Frame3.Controls.Add(Me.Label29)
        Me.Frame3.Controls.Add(Me.Label28)
        Me.Frame3.Controls.Add(Me.Line3)
        Me.Frame3.Controls.Add(Me.Label27)
        Me.Frame3.Controls.Add(Me.Label26)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.Yellow
        Me.Frame3.Location = New System.Drawing.Point(9, 261)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(502, 169)
        Me.Frame3.TabIndex = 106
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Работа техники"
        '
        'Check12
        '
        Me.Check12.AutoSize = True
        Me.Check12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check12.Location = New System.Drawing.Point(315, 18)
        Me.Check12.Name = "Check12"
        Me.Check12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check12.Size = New System.Drawing.Size(152, 18)
        Me.Check12.TabIndex = 124
        Me.Check12.Text = "Принять автоматически"
        Me.Check12.UseVisualStyleBackColor = False
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text21.ForeColor = System.Drawing.Color.White
        Me.Text21.Location = New System.Drawing.Point(183, 18)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(124, 20)
        Me.Text21.TabIndex = 123
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command11.Location = New System.Drawing.Point(471, 18)
        Me.Command11.Name = "Command11"
        Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command11.Size = New System.Drawing.Size(22, 22)
        Me.Command11.TabIndex = 122
        Me.Command11.Text = "?"
        Me.Command11.UseVisualStyleBackColor = False
        '
        'Text20
        '
        Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text20.Enabled = False
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text20.ForeColor = System.Drawing.Color.White
        Me.Text20.Location = New System.Drawing.Point(183, 39)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(124, 20)
        Me.Text20.TabIndex = 121
        '
        'Check13
        '
        Me.Check13.AutoSize = True
        Me.Check13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check13.Enabled = False
        Me.Check13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.Location = New System.Drawing.Point(315, 39)
        Me.Check13.Name = "Check13"
        Me.Check13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check13.Size = New System.Drawing.Size(152, 18)
        Me.Check13.TabIndex = 120
        Me.Check13.Text = "Принять автоматически"
        Me.Check13.UseVisualStyleBackColor = False
        '
        'Command13
        '
        Me.Command13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command13.Enabled = False
        Me.Command13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command13.Location = New System.Drawing.Point(471, 39)
        Me.Command13.Name = "Command13"
        Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command13.Size = New System.Drawing.Size(22, 22)
        Me.Command13.TabIndex = 119
        Me.Command13.Text = "?"
        Me.Command13.UseVisualStyleBackColor = False
        '
        'Text19
        '
        Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text19.ForeColor = System.Drawing.Color.White
        Me.Text19.Location = New System.Drawing.Point(183, 60)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text19.Size = New System.Drawing.Size(124, 20)
        Me.Text19.TabIndex = 118
        '
        'Check14
        '
        Me.Check14.AutoSize = True
        Me.Check14.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.Location = New System.Drawing.Point(315, 60)
        Me.Check14.Name = "Check14"
        Me.Check14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check14.Size = New System.Drawing.Size(152, 18)
        Me.Check14.TabIndex = 117
        Me.Check14.Text = "Принять автоматически"
        Me.Check14.UseVisualStyleBackColor = False
        '
        'Command14
        '
        Me.Command14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.Location = New System.Drawing.Point(471, 60)
        Me.Command14.Name = "Command14"
        Me.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command14.Size = New System.Drawing.Size(22, 22)
        Me.Command14.TabIndex = 116
        Me.Command14.Text = "?"
        Me.Command14.UseVisualStyleBackColor = False
        '
        'Command15
        '
        Me.Command15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.Location = New System.Drawing.Point(471, 93)
        Me.Command15.Name = "Command15"
        Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command15.Size = New System.Drawing.Size(22, 22)
        Me.Command15.TabIndex = 115
        Me.Command15.Text = "?"
        Me.Command15.UseVisualStyleBackColor = False
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text18.ForeColor = System.Drawing.Color.Black
        Me.Text18.Location = New System.Drawing.Point(183, 93)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(121, 20)
        Me.Text18.TabIndex = 114
        '
        'Check15
        '
        Me.Check15.AutoSize = True
        Me.Check15.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check15.Location = New System.Drawing.Point(315, 93)
        Me.Check15.Name = "Check15"
        Me.Check15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check15.Size = New System.Drawing.Size(152, 18)
        Me.Check15.TabIndex = 113
        Me.Check15.Text = "Принять автоматически"
        Me.Check15.UseVisualStyleBackColor = False
        '
        'Command16
        '
        Me.Command16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command16.Enabled = False
        Me.Command16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command16.Location = New System.Drawing.Point(471, 114)
        Me.Command16.Name = "Command16"
        Me.Command16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command16.Size = New System.Drawing.Size(22, 22)
        Me.Command16.TabIndex = 112
        Me.Command16.Text = "?"
        Me.Command16.UseVisualStyleBackColor = False
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.Enabled = False
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text16.ForeColor = System.Drawing.Color.Black
        Me.Text16.Location = New System.Drawing.Point(183, 114)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(121, 20)
        Me.Text16.TabIndex = 111
        '
        'Check16
        '
        Me.Check16.AutoSize = True
        Me.Check16.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check16.Enabled = False
        Me.Check16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check16.Location = New System.Drawing.Point(315, 114)
        Me.Check16.Name = "Check16"
        Me.Check16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check16.Size = New System.Drawing.Size(152, 18)
        Me.Check16.TabIndex = 110
        Me.Check16.Text = "Принять автоматически"
        Me.Check16.UseVisualStyleBackColor = False
        '
        'Command17
        '
        Me.Command17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command17.Location = New System.Drawing.Point(471, 135)
        Me.Command17.Name = "Command17"
        Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command17.Size = New System.Drawing.Size(22, 22)
        Me.Command17.TabIndex = 109
        Me.Command17.Text = "?"
        Me.Command17.UseVisualStyleBackColor = False
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text17.ForeColor = System.Drawing.Color.Black
        Me.Text17.Location = New System.Drawing.Point(183, 135)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(121, 20)
        Me.Text17.TabIndex = 108
        '
        'Check17
        '
        Me.Check17.AutoSize = True
        Me.Check17.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check17.Location = New System.Drawing.Point(315, 135)
        Me.Check17.Name = "Check17"
        Me.Check17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check17.Size = New System.Drawing.Size(152, 18)
        Me.Check17.TabIndex = 107
        Me.Check17.Text = "Принять автоматически"
        Me.Check17.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Enabled = False
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(9, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(71, 14)
        Me.Label31.TabIndex = 130
        Me.Label31.Text = "Копер, руб/ч"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(9, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(91, 14)
        Me.Label30.TabIndex = 129
        Me.Label30.Text = "Погрузчик, руб/ч"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(9, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(65, 14)
        Me.Label29.TabIndex = 128
        Me.Label29.Text = "Кран, руб/ч"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(9, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(125, 14)
        Me.Label28.TabIndex = 127
        Me.Label28.Text = "Время работы крана, ч"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.White
        Me.Line3.Location = New System.Drawing.Point(9, 87)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(483, 1)
        Me.Line3.TabIndex = 131
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Enabled = False
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(9, 117)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(125, 14)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "Время работы копра, ч"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(9, 138)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(152, 14)
        Me.Label26.TabIndex = 125
        Me.Label26.Text = "Время работы погрузчика, ч"
        '
        'Command59
        '
        Me.Command59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command59.Location = New System.Drawing.Point(519, 633)
        Me.Command59.Name = "Command59"
        Me.Command59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command59.Size = New System.Drawing.Size(127, 25)
        Me.Command59.TabIndex = 103
        Me.Command59.Text = "Сохранить расчет"
        Me.Command59.UseVisualStyleBackColor = False
        '
        'Command58
        '
        Me.Command58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command58.Location = New System.Drawing.Point(519, 606)
        Me.Command58.Name = "Command58"
        Me.Command58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command58.Size = New System.Drawing.Size(127, 25)
        Me.Command58.TabIndex = 102
        Me.Command58.Text = "Загрузить расчет"
        Me.Command58.UseVisualStyleBackColor = False
        '
        'Command57
        '
        Me.Command57.BackColor = System.Drawing.Color.Green
        Me.Command57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command57.Location = New System.Drawing.Point(759, 663)
        Me.Command57.Name = "Command57"
        Me.Command57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command57.Size = New System.Drawing.Size(106, 22)
        Me.Command57.TabIndex = 101
        Me.Command57.Text = "Отчет"
        Me.Command57.UseVisualStyleBackColor = False
        '
        'Command40
        '
        Me.Command40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command40.Location = New System.Drawing.Point(519, 660)
        Me.Command40.Name = "Command40"
        Me.Command40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command40.Size = New System.Drawing.Size(127, 25)
        Me.Command40.TabIndex = 76
        Me.Command40.Text = "Авторы"
        Me.Command40.UseVisualStyleBackColor = False
        '
        'Command39
        '
        Me.Command39.BackColor = System.Drawing.Color.Green
        Me.Command39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command39.Location = New System.Drawing.Point(651, 663)
        Me.Command39.Name = "Command39"
        Me.Command39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command39.Size = New System.Drawing.Size(106, 22)
        Me.Command39.TabIndex = 75
        Me.Command39.Text = "Расчет"
        Me.Command39.UseVisualStyleBackColor = False
        '
        'Command33
        '
        Me.Command33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command33.Location = New System.Drawing.Point(237, 660)
        Me.Command33.Name = "Command33"
        Me.Command33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command33.Size = New System.Drawing.Size(274, 25)
        Me.Command33.TabIndex = 69
        Me.Command33.Text = "Материалы и дополнительные затраты"
        Me.Command33.UseVisualStyleBackColor = False
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame9.Controls.Add(Me.Command60)
        Me.Frame9.Controls.Add(Me.cboHKey)
        Me.Frame9.Controls.Add(Me.txtKey)
        Me.Frame9.Controls.Add(Me.txtSubkey)
        Me.Frame9.Controls.Add(Me.Text3)
        Me.Frame9.Controls.Add(Me.Text11)
        Me.Frame9.Controls.Add(Me.Check5)
        Me.Frame9.Controls.Add(Me.Check6)
        Me.Frame9.Controls.Add(Me.Command6)
        Me.Frame9.Controls.Add(Me.Text12)
        Me.Frame9.Controls.Add(Me.Check7)
        Me.Frame9.Controls.Add(Me.Command7)
        Me.Frame9.Controls.Add(Me.Text13)
        Me.Frame9.Controls.Add(Me.Check8)
        Me.Frame9.Controls.Add(Me.Text14)
        Me.Frame9.Controls.Add(Me.Text15)
        Me.Frame9.Controls.Add(Me.Check9)
        Me.Frame9.Controls.Add(Me.Check10)
        Me.Frame9.Controls.Add(Me.Label9)
        Me.Frame9.Controls.Add(Me.Label21)
        Me.Frame9.Controls.Add(Me.Label22)
        Me.Frame9.Controls.Add(Me.Label23)
        Me.Frame9.Controls.Add(Me.Label24)
        Me.Frame9.Controls.Add(Me.Label25)
        Me.Frame9.Enabled = False
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.Yellow
        Me.Frame9.Location = New System.Drawing.Point(9, 108)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(502, 151)
        Me.Frame9.TabIndex = 48
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Разработка грунта "
        '
        'Command60
        '
        Me.Command60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command60.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command60.Location = New System.Drawing.Point(471, 15)
        Me.Command60.Name = "Command60"
        Me.Command60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command60.Size = New System.Drawing.Size(22, 22)
        Me.Command60.TabIndex = 105
        Me.Command60.Text = "?"
        Me.Command60.UseVisualStyleBackColor = False
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(222, 18)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(64, 20)
        Me.Text3.TabIndex = 62
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(222, 39)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(64, 20)
        Me.Text11.TabIndex = 61
        '
        'Check5
        '
        Me.Check5.AutoSize = True
        Me.Check5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(294, 18)
        Me.Check5.Name = "Check5"
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(152, 18)
        Me.Check5.TabIndex = 60
        Me.Check5.Text = "Принять автоматически"
        Me.Check5.UseVisualStyleBackColor = False
        '
        'Check6
        '
        Me.Check6.AutoSize = True
        Me.Check6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6.Location = New System.Drawing.Point(294, 39)
        Me.Check6.Name = "Check6"
        Me.Check6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6.Size = New System.Drawing.Size(152, 18)
        Me.Check6.TabIndex = 59
        Me.Check6.Text = "Принять автоматически"
        Me.Check6.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Location = New System.Drawing.Point(471, 36)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(22, 22)
        Me.Command6.TabIndex = 58
        Me.Command6.Text = "?"
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text12.ForeColor = System.Drawing.Color.White
        Me.Text12.Location = New System.Drawing.Point(222, 60)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(64, 20)
        Me.Text12.TabIndex = 57
        '
        'Check7
        '
        Me.Check7.AutoSize = True
        Me.Check7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check7.Location = New System.Drawing.Point(294, 60)
        Me.Check7.Name = "Check7"
        Me.Check7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check7.Size = New System.Drawing.Size(152, 18)
        Me.Check7.TabIndex = 56
        Me.Check7.Text = "Принять автоматически"
        Me.Check7.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(471, 57)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(22, 64)
        Me.Command7.TabIndex = 55
        Me.Command7.Text = "?"
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Enabled = False
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text13.ForeColor = System.Drawing.Color.White
        Me.Text13.Location = New System.Drawing.Point(222, 81)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(64, 20)
        Me.Text13.TabIndex = 54
        '
        'Check8
        '
        Me.Check8.AutoSize = True
        Me.Check8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check8.Enabled = False
        Me.Check8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check8.Location = New System.Drawing.Point(294, 81)
        Me.Check8.Name = "Check8"
        Me.Check8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check8.Size = New System.Drawing.Size(152, 18)
        Me.Check8.TabIndex = 53
        Me.Check8.Text = "Принять автоматически"
        Me.Check8.UseVisualStyleBackColor = False
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text14.ForeColor = System.Drawing.Color.White
        Me.Text14.Location = New System.Drawing.Point(222, 102)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(64, 20)
        Me.Text14.TabIndex = 52
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(210, 123)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(76, 20)
        Me.Text15.TabIndex = 51
        '
        'Check9
        '
        Me.Check9.AutoSize = True
        Me.Check9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check9.Location = New System.Drawing.Point(294, 102)
        Me.Check9.Name = "Check9"
        Me.Check9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check9.Size = New System.Drawing.Size(152, 18)
        Me.Check9.TabIndex = 50
        Me.Check9.Text = "Принять автоматически"
        Me.Check9.UseVisualStyleBackColor = False
        '
        'Check10
        '
        Me.Check10.AutoSize = True
        Me.Check10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.Location = New System.Drawing.Point(294, 123)
        Me.Check10.Name = "Check10"
        Me.Check10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check10.Size = New System.Drawing.Size(174, 18)
        Me.Check10.TabIndex = 49
        Me.Check10.Text = "Принять равным разработке"
        Me.Check10.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(12, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(200, 14)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "Объем разрабатываемого грунта, м3"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(12, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(123, 14)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "Работа экскаватора, ч"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(12, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(144, 14)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Работа экскаватора, руб/ч"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Enabled = False
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(12, 84)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(162, 14)
        Me.Label23.TabIndex = 65
        Me.Label23.Text = "Работа бурмашины, руб/бурку"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(12, 105)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(118, 14)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "Вывоз грунта, руб/м3"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(12, 126)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(165, 14)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "Объем вывозимого грунта, м3"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame8.Controls.Add(Me.Command56)
        Me.Frame8.Controls.Add(Me.Command35)
        Me.Frame8.Controls.Add(Me.Command34)
        Me.Frame8.Controls.Add(Me.Combo13)
        Me.Frame8.Controls.Add(Me.Check1)
        Me.Frame8.Controls.Add(Me.Command4)
        Me.Frame8.Controls.Add(Me.Combo4)
        Me.Frame8.Controls.Add(Me.Frame13)
        Me.Frame8.Controls.Add(Me.Frame12)
        Me.Frame8.Controls.Add(Me.Frame11)
        Me.Frame8.Controls.Add(Me.Frame10)
        Me.Frame8.Controls.Add(Me.Label40)
        Me.Frame8.Controls.Add(Me.Label19)
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.Yellow
        Me.Frame8.Location = New System.Drawing.Point(519, 15)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(346, 583)
        Me.Frame8.TabIndex = 9
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Исодные данные"
        '
        'Command56
        '
        Me.Command56.BackColor = System.Drawing.Color.Yellow
        Me.Command56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command56.Location = New System.Drawing.Point(303, 540)
        Me.Command56.Name = "Command56"
        Me.Command56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command56.Size = New System.Drawing.Size(22, 22)
        Me.Command56.TabIndex = 100
        Me.Command56.Text = "?"
        Me.Command56.UseVisualStyleBackColor = False
        '
        'Command35
        '
        Me.Command35.BackColor = System.Drawing.Color.Yellow
        Me.Command35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command35.Location = New System.Drawing.Point(216, 540)
        Me.Command35.Name = "Command35"
        Me.Command35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command35.Size = New System.Drawing.Size(82, 22)
        Me.Command35.TabIndex = 73
        Me.Command35.Text = "Прайс города"
        Me.Command35.UseVisualStyleBackColor = False
        '
        'Command34
        '
        Me.Command34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command34.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command34.Location = New System.Drawing.Point(303, 513)
        Me.Command34.Name = "Command34"
        Me.Command34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command34.Size = New System.Drawing.Size(22, 22)
        Me.Command34.TabIndex = 72
        Me.Command34.Text = "?"
        Me.Command34.UseVisualStyleBackColor = False
        '
        'Combo13
        '
        Me.Combo13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Combo13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Combo13.ForeColor = System.Drawing.Color.Black
        Me.Combo13.Items.AddRange(New Object() {"Челябинская"})
        Me.Combo13.Location = New System.Drawing.Point(57, 486)
        Me.Combo13.Name = "Combo13"
        Me.Combo13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo13.Size = New System.Drawing.Size(241, 22)
        Me.Combo13.TabIndex = 71
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(9, 561)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(161, 18)
        Me.Check1.TabIndex = 47
        Me.Check1.Text = "Учесть разработку грунта"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(303, 486)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(22, 22)
        Me.Command4.TabIndex = 42
        Me.Command4.Text = "?"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Combo4
        '
        Me.Combo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Combo4.ForeColor = System.Drawing.Color.Black
        Me.Combo4.Items.AddRange(New Object() {"Магнитогорск"})
        Me.Combo4.Location = New System.Drawing.Point(57, 513)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo4.Size = New System.Drawing.Size(241, 22)
        Me.Combo4.TabIndex = 40
        '
        'Frame13
        '
        Me.Frame13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame13.Controls.Add(Me.Check32)
        Me.Frame13.Controls.Add(Me.Command55)
        Me.Frame13.Controls.Add(Me.Text8)
        Me.Frame13.Controls.Add(Me.Label20)
        Me.Frame13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame13.ForeColor = System.Drawing.Color.Yellow
        Me.Frame13.Location = New System.Drawing.Point(9, 429)
        Me.Frame13.Name = "Frame13"
        Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame13.Size = New System.Drawing.Size(328, 52)
        Me.Frame13.TabIndex = 37
        Me.Frame13.TabStop = False
        Me.Frame13.Text = "Фундаментные балки"
        '
        'Check32
        '
        Me.Check32.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check32.Location = New System.Drawing.Point(261, 21)
        Me.Check32.Name = "Check32"
        Me.Check32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check32.Size = New System.Drawing.Size(55, 19)
        Me.Check32.TabIndex = 99
        Me.Check32.Text = "Авто"
        Me.Check32.UseVisualStyleBackColor = False
        '
        'Command55
        '
        Me.Command55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command55.Location = New System.Drawing.Point(234, 18)
        Me.Command55.Name = "Command55"
        Me.Command55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command55.Size = New System.Drawing.Size(22, 22)
        Me.Command55.TabIndex = 98
        Me.Command55.Text = "?"
        Me.Command55.UseVisualStyleBackColor = False
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(168, 18)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(61, 20)
        Me.Text8.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(12, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(121, 14)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Количество балок, шт"
        '
        'Frame12
        '
        Me.Frame12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame12.Controls.Add(Me.Command54)
        Me.Frame12.Controls.Add(Me.Check31)
        Me.Frame12.Controls.Add(Me.Command53)
        Me.Frame12.Controls.Add(Me.Check30)
        Me.Frame12.Controls.Add(Me.Check29)
        Me.Frame12.Controls.Add(Me.Command52)
        Me.Frame12.Controls.Add(Me.Command51)
        Me.Frame12.Controls.Add(Me.Option2)
        Me.Frame12.Controls.Add(Me.Option1)
        Me.Frame12.Controls.Add(Me.Text10)
        Me.Frame12.Controls.Add(Me.Check4)
        Me.Frame12.Controls.Add(Me.Command5)
        Me.Frame12.Controls.Add(Me.Combo3)
        Me.Frame12.Controls.Add(Me.Text9)
        Me.Frame12.Controls.Add(Me.Text7)
        Me.Frame12.Controls.Add(Me.Label10)
        Me.Frame12.Controls.Add(Me.Label18)
        Me.Frame12.Controls.Add(Me.Label17)
        Me.Frame12.Controls.Add(Me.Label16)
        Me.Frame12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame12.ForeColor = System.Drawing.Color.Yellow
        Me.Frame12.Location = New System.Drawing.Point(9, 291)
        Me.Frame12.Name = "Frame12"
        Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame12.Size = New System.Drawing.Size(328, 136)
        Me.Frame12.TabIndex = 30
        Me.Frame12.TabStop = False
        Me.Frame12.Text = "Сваи (бурки)"
        '
        'Command54
        '
        Me.Command54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command54.Location = New System.Drawing.Point(234, 75)
        Me.Command54.Name = "Command54"
        Me.Command54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command54.Size = New System.Drawing.Size(22, 22)
        Me.Command54.TabIndex = 97
        Me.Command54.Text = "?"
        Me.Command54.UseVisualStyleBackColor = False
        '
        'Check31
        '
        Me.Check31.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check31.Location = New System.Drawing.Point(264, 54)
        Me.Check31.Name = "Check31"
        Me.Check31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check31.Size = New System.Drawing.Size(55, 19)
        Me.Check31.TabIndex = 96
        Me.Check31.Text = "Авто"
        Me.Check31.UseVisualStyleBackColor = False
        '
        'Command53
        '
        Me.Command53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command53.Location = New System.Drawing.Point(234, 54)
        Me.Command53.Name = "Command53"
        Me.Command53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command53.Size = New System.Drawing.Size(22, 22)
        Me.Command53.TabIndex = 95
        Me.Command53.Text = "?"
        Me.Command53.UseVisualStyleBackColor = False
        '
        'Check30
        '
        Me.Check30.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check30.Location = New System.Drawing.Point(264, 33)
        Me.Check30.Name = "Check30"
        Me.Check30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check30.Size = New System.Drawing.Size(55, 19)
        Me.Check30.TabIndex = 94
        Me.Check30.Text = "Авто"
        Me.Check30.UseVisualStyleBackColor = False
        '
        'Check29
        '
        Me.Check29.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check29.Location = New System.Drawing.Point(264, 12)
        Me.Check29.Name = "Check29"
        Me.Check29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check29.Size = New System.Drawing.Size(55, 19)
        Me.Check29.TabIndex = 93
        Me.Check29.Text = "Авто"
        Me.Check29.UseVisualStyleBackColor = False
        '
        'Command52
        '
        Me.Command52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command52.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command52.Location = New System.Drawing.Point(234, 33)
        Me.Command52.Name = "Command52"
        Me.Command52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command52.Size = New System.Drawing.Size(22, 22)
        Me.Command52.TabIndex = 92
        Me.Command52.Text = "?"
        Me.Command52.UseVisualStyleBackColor = False
        '
        'Command51
        '
        Me.Command51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command51.Location = New System.Drawing.Point(234, 12)
        Me.Command51.Name = "Command51"
        Me.Command51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command51.Size = New System.Drawing.Size(22, 22)
        Me.Command51.TabIndex = 91
        Me.Command51.Text = "?"
        Me.Command51.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.AutoSize = True
        Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(249, 117)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(51, 18)
        Me.Option2.TabIndex = 78
        Me.Option2.TabStop = True
        Me.Option2.Text = "Сваи"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.AutoSize = True
        Me.Option1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(249, 102)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(55, 18)
        Me.Option1.TabIndex = 77
        Me.Option1.TabStop = True
        Me.Option1.Text = "Бурки"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(177, 75)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(52, 20)
        Me.Text10.TabIndex = 45
        '
        'Check4
        '
        Me.Check4.AutoSize = True
        Me.Check4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(9, 102)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(205, 18)
        Me.Check4.TabIndex = 44
        Me.Check4.Text = "Принять арматуру автоматически"
        Me.Check4.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(216, 102)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(22, 22)
        Me.Command5.TabIndex = 43
        Me.Command5.Text = "?"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Combo3
        '
        Me.Combo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Combo3.ForeColor = System.Drawing.Color.Black
        Me.Combo3.Items.AddRange(New Object() {"300", "400", "500", "600"})
        Me.Combo3.Location = New System.Drawing.Point(168, 33)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo3.Size = New System.Drawing.Size(61, 22)
        Me.Combo3.TabIndex = 36
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(177, 12)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(52, 20)
        Me.Text9.TabIndex = 32
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(168, 54)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(61, 20)
        Me.Text7.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(159, 14)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Расход арматуры на бурку, кг"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(12, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(107, 14)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Диаметр бурки, мм"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(12, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(157, 14)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Количество свай (бурок), шт"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(12, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(93, 14)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Длина бурки, мм"
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame11.Controls.Add(Me.Command50)
        Me.Frame11.Controls.Add(Me.Command49)
        Me.Frame11.Controls.Add(Me.Command48)
        Me.Frame11.Controls.Add(Me.Command3)
        Me.Frame11.Controls.Add(Me.Check3)
        Me.Frame11.Controls.Add(Me.Text4)
        Me.Frame11.Controls.Add(Me.Text2)
        Me.Frame11.Controls.Add(Me.Text1)
        Me.Frame11.Controls.Add(Me.Label7)
        Me.Frame11.Controls.Add(Me.Label11)
        Me.Frame11.Controls.Add(Me.Label8)
        Me.Frame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame11.ForeColor = System.Drawing.Color.Yellow
        Me.Frame11.Location = New System.Drawing.Point(9, 174)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(328, 115)
        Me.Frame11.TabIndex = 17
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "Отдельный фундамент (ростверк)"
        '
        'Command50
        '
        Me.Command50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command50.Location = New System.Drawing.Point(297, 57)
        Me.Command50.Name = "Command50"
        Me.Command50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command50.Size = New System.Drawing.Size(22, 22)
        Me.Command50.TabIndex = 90
        Me.Command50.Text = "?"
        Me.Command50.UseVisualStyleBackColor = False
        '
        'Command49
        '
        Me.Command49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command49.Location = New System.Drawing.Point(297, 36)
        Me.Command49.Name = "Command49"
        Me.Command49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command49.Size = New System.Drawing.Size(22, 22)
        Me.Command49.TabIndex = 89
        Me.Command49.Text = "?"
        Me.Command49.UseVisualStyleBackColor = False
        '
        'Command48
        '
        Me.Command48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command48.Location = New System.Drawing.Point(297, 15)
        Me.Command48.Name = "Command48"
        Me.Command48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command48.Size = New System.Drawing.Size(22, 22)
        Me.Command48.TabIndex = 88
        Me.Command48.Text = "?"
        Me.Command48.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(243, 84)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(22, 22)
        Me.Command3.TabIndex = 29
        Me.Command3.Text = "?"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Check3
        '
        Me.Check3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(9, 84)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(223, 19)
        Me.Check3.TabIndex = 28
        Me.Check3.Text = "Принять арматуру автоматически"
        Me.Check3.UseVisualStyleBackColor = False
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(201, 57)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(91, 20)
        Me.Text4.TabIndex = 24
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(201, 36)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(91, 20)
        Me.Text2.TabIndex = 22
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(201, 15)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(91, 20)
        Me.Text1.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(12, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(188, 14)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Расход арматуры на фундамент, кг"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(12, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(163, 14)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Количество фундаментов, шт"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(12, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(168, 14)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Объем бетона фундамента, м3"
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame10.Controls.Add(Me.Option4)
        Me.Frame10.Controls.Add(Me.Option3)
        Me.Frame10.Controls.Add(Me.Command2)
        Me.Frame10.Controls.Add(Me.Command44)
        Me.Frame10.Controls.Add(Me.Text32)
        Me.Frame10.Controls.Add(Me.Command43)
        Me.Frame10.Controls.Add(Me.Command42)
        Me.Frame10.Controls.Add(Me.Command41)
        Me.Frame10.Controls.Add(Me.Check2)
        Me.Frame10.Controls.Add(Me.Text6)
        Me.Frame10.Controls.Add(Me.Command1)
        Me.Frame10.Controls.Add(Me.Combo2)
        Me.Frame10.Controls.Add(Me.Combo1)
        Me.Frame10.Controls.Add(Me.Text5)
        Me.Frame10.Controls.Add(Me.Line2)
        Me.Frame10.Controls.Add(Me.Line1)
        Me.Frame10.Controls.Add(Me.Label44)
        Me.Frame10.Controls.Add(Me.Label15)
        Me.Frame10.Controls.Add(Me.Label14)
        Me.Frame10.Controls.Add(Me.Label12)
        Me.Frame10.Controls.Add(Me.Label13)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame10.ForeColor = System.Drawing.Color.Yellow
        Me.Frame10.Location = New System.Drawing.Point(9, 15)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(328, 157)
        Me.Frame10.TabIndex = 10
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Лента"
        '
        'Option4
        '
        Me.Option4.AutoSize = True
        Me.Option4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Option4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(12, 138)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(134, 18)
        Me.Option4.TabIndex = 87
        Me.Option4.TabStop = True
        Me.Option4.Text = "Подушка монолитная"
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.AutoSize = True
        Me.Option3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Option3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option3.Checked = True
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Option3.ForeColor = System.Drawing.Color.Black
        Me.Option3.Location = New System.Drawing.Point(32, 123)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(114, 18)
        Me.Option3.TabIndex = 86
        Me.Option3.TabStop = True
        Me.Option3.Text = "Подушка сборная"
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(297, 126)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(22, 22)
        Me.Command2.TabIndex = 85
        Me.Command2.Text = "?"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command44
        '
        Me.Command44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command44.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command44.Location = New System.Drawing.Point(297, 99)
        Me.Command44.Name = "Command44"
        Me.Command44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command44.Size = New System.Drawing.Size(22, 22)
        Me.Command44.TabIndex = 84
        Me.Command44.Text = "?"
        Me.Command44.UseVisualStyleBackColor = False
        '
        'Command43
        '
        Me.Command43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command43.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command43.Location = New System.Drawing.Point(297, 78)
        Me.Command43.Name = "Command43"
        Me.Command43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command43.Size = New System.Drawing.Size(22, 22)
        Me.Command43.TabIndex = 81
        Me.Command43.Text = "?"
        Me.Command43.UseVisualStyleBackColor = False
        '
        'Command42
        '
        Me.Command42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command42.Location = New System.Drawing.Point(297, 57)
        Me.Command42.Name = "Command42"
        Me.Command42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command42.Size = New System.Drawing.Size(22, 22)
        Me.Command42.TabIndex = 80
        Me.Command42.Text = "?"
        Me.Command42.UseVisualStyleBackColor = False
        '
        'Command41
        '
        Me.Command41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command41.Location = New System.Drawing.Point(297, 36)
        Me.Command41.Name = "Command41"
        Me.Command41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command41.Size = New System.Drawing.Size(22, 22)
        Me.Command41.TabIndex = 79
        Me.Command41.Text = "?"
        Me.Command41.UseVisualStyleBackColor = False
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Check2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(165, 123)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(127, 32)
        Me.Check2.TabIndex = 27
        Me.Check2.Text = "Принять арматуру автоматически"
        Me.Check2.UseVisualStyleBackColor = False
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(201, 78)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(91, 20)
        Me.Text6.TabIndex = 26
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(297, 15)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(22, 22)
        Me.Command1.TabIndex = 21
        Me.Command1.Text = "?"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Combo2
        '
        Me.Combo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Combo2.ForeColor = System.Drawing.Color.Black
        Me.Combo2.Items.AddRange(New Object() {"300", "400", "500", "600", "700", "800", "900", "1200", "1500", "1800", "2100", "2400", "2700", "3000"})
        Me.Combo2.Location = New System.Drawing.Point(201, 57)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo2.Size = New System.Drawing.Size(91, 22)
        Me.Combo2.TabIndex = 16
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Combo1.ForeColor = System.Drawing.Color.Black
        Me.Combo1.Items.AddRange(New Object() {"300", "400", "500", "600", "700", "800"})
        Me.Combo1.Location = New System.Drawing.Point(201, 36)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(91, 22)
        Me.Combo1.TabIndex = 13
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(201, 15)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(91, 20)
        Me.Text5.TabIndex = 11
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.White
        Me.Line2.Location = New System.Drawing.Point(156, 120)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 30)
        Me.Line2.TabIndex = 88
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.White
        Me.Line1.Location = New System.Drawing.Point(6, 120)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(150, 1)
        Me.Line1.TabIndex = 89
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(12, 102)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(115, 14)
        Me.Label44.TabIndex = 82
        Me.Label44.Text = "Ширина подушки, мм"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(12, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(184, 14)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Расход арматуры на всю ленту, кг"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(12, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(170, 14)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Высота ленты фундамента, мм"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(12, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(171, 14)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Ширина ленты фундамента, мм"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(12, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(155, 14)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Длина ленты фундамента, м"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(9, 489)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(51, 14)
        Me.Label40.TabIndex = 70
        Me.Label40.Text = "Область"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(9, 516)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(36, 14)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Город"
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame7.Controls.Add(Me.Label46)
        Me.Frame7.Controls.Add(Me.Label43)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame7.ForeColor = System.Drawing.Color.Yellow
        Me.Frame7.Location = New System.Drawing.Point(651, 597)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(214, 61)
        Me.Frame7.TabIndex = 2
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Стоимость, тыс.руб"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Red
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(12, 45)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(464, 12)
        Me.Label46.TabIndex = 171
        Me.Label46.Text = "Если будешь добавлять элементы, то не забудь добавить в сохранение и загрузку и в  кнопке 39 Расчет"
        Me.Label46.Visible = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(30, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(151, 37)
        Me.Label43.TabIndex = 74
        Me.Label43.Text = "0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Image6)
        Me.Frame1.Controls.Add(Me.Image5)
        Me.Frame1.Controls.Add(Me.Image4)
        Me.Frame1.Controls.Add(Me.Image3)
        Me.Frame1.Controls.Add(Me.Image2)
        Me.Frame1.Controls.Add(Me.Image1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.Yellow
        Me.Frame1.Location = New System.Drawing.Point(9, 15)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(502, 91)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Констркуция "
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(414, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(61, 25)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Отдельный фундамент"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(333, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(61, 25)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Отдельный ростверк"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(241, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(96, 25)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Лента ростверк по забивным сваям"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(168, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Лента ростверк по буркам"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(93, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Лента монолитная"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 25)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Лента блоки ФБС"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Image6
        '
        Me.Image6.Image = CType(resources.GetObject("Image6.Image"), System.Drawing.Image)
        Me.Image6.Location = New System.Drawing.Point(345, 27)
        Me.Image6.Name = "Image6"
        Me.Image6.Size = New System.Drawing.Size(32, 21)
        Me.Image6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.TabIndex = 9
        Me.Image6.TabStop = False
        '
        'Image5
        '
        Me.Image5.Image = CType(resources.GetObject("Image5.Image"), System.Drawing.Image)
        Me.Image5.Location = New System.Drawing.Point(114, 27)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(28, 18)
        Me.Image5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image5.TabIndex = 10
        Me.Image5.TabStop = False
        '
        'Image4
        '
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(423, 27)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(36, 22)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.TabIndex = 11
        Me.Image4.TabStop = False
        '
        'Image3
        '
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(188, 27)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(27, 23)
        Me.Image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.TabIndex = 12
        Me.Image3.TabStop = False
        '
        'Image2
        '
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(267, 27)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(33, 23)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 13
        Me.Image2.TabStop = False
        '
        'Image1
        '
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(33, 27)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(33, 22)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 14
        Me.Image1.TabStop = False
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.White
        Me.Line7.Location = New System.Drawing.Point(228, 654)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(1, 39)
        Me.Line7.TabIndex = 181
        '
        'kl
        '
        Me.kl.BackColor = System.Drawing.Color.Red
        Me.kl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kl.ForeColor = System.Drawing.Color.Black
        Me.kl.Location = New System.Drawing.Point(711, 698)
        Me.kl.Name = "kl"
        Me.kl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.kl.Size = New System.Drawing.Size(74, 14)
        Me.kl.TabIndex = 179
        Me.kl.Text = "Ключ"
        Me.kl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValue
        '
        Me.lblValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValue.Location = New System.Drawing.Point(0, 0)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValue.Size = New System.Drawing.Size(433, 17)
        Me.lblValue.TabIndex = 178
        Me.lblValue.Visible = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(9, 698)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(690, 14)
        Me.Label47.TabIndex = 104
        Me.Label47.Text = "Файл:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(894, 715)
        Me.Controls.Add(Me.m_papka)
        Me.Controls.Add(Me.m_kl_reg)
        Me.Controls.Add(Me.m_kl_loc)
        Me.Controls.Add(Me.m_kl_ish)
        Me.Controls.Add(Me.kl)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.Label47)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENMETRO - Расчет стоимости строительства нулевого цикла - Версия"
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame13.ResumeLayout(False)
        Me.Frame13.PerformLayout()
        Me.Frame12.ResumeLayout(False)
        Me.Frame12.PerformLayout()
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
