<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Frame11 = New System.Windows.Forms.GroupBox()
        Me._Text1_8 = New System.Windows.Forms.TextBox()
        Me._Text1_0 = New System.Windows.Forms.TextBox()
        Me._Text1_1 = New System.Windows.Forms.TextBox()
        Me._Text1_2 = New System.Windows.Forms.TextBox()
        Me._Text1_3 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me._T1_0 = New System.Windows.Forms.TextBox()
        Me._T1_1 = New System.Windows.Forms.TextBox()
        Me._T1_2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me._T1_4 = New System.Windows.Forms.TextBox()
        Me._T1_5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me._T1_3 = New System.Windows.Forms.TextBox()
        Me._T1_6 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me._T1_8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me._T1_37 = New System.Windows.Forms.TextBox()
        Me._T1_36 = New System.Windows.Forms.TextBox()
        Me._T1_32 = New System.Windows.Forms.TextBox()
        Me._T1_33 = New System.Windows.Forms.TextBox()
        Me._T1_31 = New System.Windows.Forms.TextBox()
        Me._T1_30 = New System.Windows.Forms.TextBox()
        Me._T1_29 = New System.Windows.Forms.TextBox()
        Me._T1_7 = New System.Windows.Forms.TextBox()
        Me._T1_9 = New System.Windows.Forms.TextBox()
        Me._T1_10 = New System.Windows.Forms.TextBox()
        Me._T1_11 = New System.Windows.Forms.TextBox()
        Me._T1_12 = New System.Windows.Forms.TextBox()
        Me._T1_13 = New System.Windows.Forms.TextBox()
        Me._T1_14 = New System.Windows.Forms.TextBox()
        Me._T1_15 = New System.Windows.Forms.TextBox()
        Me._T1_16 = New System.Windows.Forms.TextBox()
        Me._T1_17 = New System.Windows.Forms.TextBox()
        Me._T1_18 = New System.Windows.Forms.TextBox()
        Me._T1_19 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me._T1_20 = New System.Windows.Forms.TextBox()
        Me._T1_21 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me._T1_22 = New System.Windows.Forms.TextBox()
        Me._T1_23 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me._T1_35 = New System.Windows.Forms.TextBox()
        Me._T1_34 = New System.Windows.Forms.TextBox()
        Me._T1_25 = New System.Windows.Forms.TextBox()
        Me._T1_24 = New System.Windows.Forms.TextBox()
        Me._T1_26 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me._T1_27 = New System.Windows.Forms.TextBox()
        Me._T1_28 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.T1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Frame1.Controls.Add(Me.Frame11)
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.Frame6)
        Me.Frame1.Controls.Add(Me.Frame7)
        Me.Frame1.Controls.Add(Me.Frame8)
        Me.Frame1.Controls.Add(Me.Frame9)
        Me.Frame1.Controls.Add(Me.Frame10)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(934, 505)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.Red
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(76, 429)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(136, 38)
        Me.Command3.TabIndex = 93
        Me.Command3.Text = "Закрыть окно"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame11.Controls.Add(Me._Text1_8)
        Me.Frame11.Controls.Add(Me._Text1_0)
        Me.Frame11.Controls.Add(Me._Text1_1)
        Me.Frame11.Controls.Add(Me._Text1_2)
        Me.Frame11.Controls.Add(Me._Text1_3)
        Me.Frame11.Controls.Add(Me.Label36)
        Me.Frame11.Controls.Add(Me.Label35)
        Me.Frame11.Controls.Add(Me.Label34)
        Me.Frame11.Controls.Add(Me.Label33)
        Me.Frame11.Controls.Add(Me.Label32)
        Me.Frame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame11.Location = New System.Drawing.Point(609, 12)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(315, 133)
        Me.Frame11.TabIndex = 71
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "Отделка"
        '
        '_Text1_8
        '
        Me._Text1_8.AcceptsReturn = True
        Me._Text1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
        Me._Text1_8.Location = New System.Drawing.Point(234, 18)
        Me._Text1_8.MaxLength = 0
        Me._Text1_8.Name = "_Text1_8"
        Me._Text1_8.ReadOnly = True
        Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_8.Size = New System.Drawing.Size(40, 20)
        Me._Text1_8.TabIndex = 76
        Me._Text1_8.Text = "140"
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Location = New System.Drawing.Point(234, 39)
        Me._Text1_0.MaxLength = 0
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.ReadOnly = True
        Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_0.Size = New System.Drawing.Size(40, 20)
        Me._Text1_0.TabIndex = 75
        Me._Text1_0.Text = "170"
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Location = New System.Drawing.Point(234, 60)
        Me._Text1_1.MaxLength = 0
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.ReadOnly = True
        Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_1.Size = New System.Drawing.Size(40, 20)
        Me._Text1_1.TabIndex = 74
        Me._Text1_1.Text = "80"
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Location = New System.Drawing.Point(234, 81)
        Me._Text1_2.MaxLength = 0
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.ReadOnly = True
        Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_2.Size = New System.Drawing.Size(40, 20)
        Me._Text1_2.TabIndex = 73
        Me._Text1_2.Text = "100"
        '
        '_Text1_3
        '
        Me._Text1_3.AcceptsReturn = True
        Me._Text1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
        Me._Text1_3.Location = New System.Drawing.Point(234, 102)
        Me._Text1_3.MaxLength = 0
        Me._Text1_3.Name = "_Text1_3"
        Me._Text1_3.ReadOnly = True
        Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_3.Size = New System.Drawing.Size(40, 20)
        Me._Text1_3.TabIndex = 72
        Me._Text1_3.Text = "140"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(51, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(169, 14)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Гипсокартон по каркасу, руб/м2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(66, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(153, 14)
        Me.Label35.TabIndex = 80
        Me.Label35.Text = "Гипсокартон на клей, руб/м2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(63, 63)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(145, 14)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "Шпаклевание стен, руб/м2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(63, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(160, 14)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "Чистовая штукатурка, руб/м2"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(63, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(160, 14)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "Черновая штукатурка, руб/м2"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Controls.Add(Me._T1_0)
        Me.Frame2.Controls.Add(Me._T1_1)
        Me.Frame2.Controls.Add(Me._T1_2)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(9, 12)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(292, 100)
        Me.Frame2.TabIndex = 62
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Плита пола (по грунту)"
        '
        '_T1_0
        '
        Me._T1_0.AcceptsReturn = True
        Me._T1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_0, CType(0, Short))
        Me._T1_0.Location = New System.Drawing.Point(240, 18)
        Me._T1_0.MaxLength = 0
        Me._T1_0.Name = "_T1_0"
        Me._T1_0.ReadOnly = True
        Me._T1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_0.Size = New System.Drawing.Size(40, 20)
        Me._T1_0.TabIndex = 65
        Me._T1_0.Text = "425"
        '
        '_T1_1
        '
        Me._T1_1.AcceptsReturn = True
        Me._T1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_1, CType(1, Short))
        Me._T1_1.Location = New System.Drawing.Point(240, 42)
        Me._T1_1.MaxLength = 0
        Me._T1_1.Name = "_T1_1"
        Me._T1_1.ReadOnly = True
        Me._T1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_1.Size = New System.Drawing.Size(40, 20)
        Me._T1_1.TabIndex = 64
        Me._T1_1.Text = "225"
        '
        '_T1_2
        '
        Me._T1_2.AcceptsReturn = True
        Me._T1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_2, CType(2, Short))
        Me._T1_2.Location = New System.Drawing.Point(240, 66)
        Me._T1_2.MaxLength = 0
        Me._T1_2.Name = "_T1_2"
        Me._T1_2.ReadOnly = True
        Me._T1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_2.Size = New System.Drawing.Size(40, 20)
        Me._T1_2.TabIndex = 63
        Me._T1_2.Text = "2950"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(182, 14)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Отсыпка скалой (щебнем), руб/м3"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(218, 14)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Отсыпка грунтом с уплотнением, руб/м3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(229, 14)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Устройство монолитной ж/б плиты, руб/м3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Controls.Add(Me._T1_4)
        Me.Frame3.Controls.Add(Me._T1_5)
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(9, 114)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(292, 76)
        Me.Frame3.TabIndex = 57
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Окна и двери"
        '
        '_T1_4
        '
        Me._T1_4.AcceptsReturn = True
        Me._T1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_4, CType(4, Short))
        Me._T1_4.Location = New System.Drawing.Point(240, 42)
        Me._T1_4.MaxLength = 0
        Me._T1_4.Name = "_T1_4"
        Me._T1_4.ReadOnly = True
        Me._T1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_4.Size = New System.Drawing.Size(40, 20)
        Me._T1_4.TabIndex = 59
        Me._T1_4.Text = "490"
        '
        '_T1_5
        '
        Me._T1_5.AcceptsReturn = True
        Me._T1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_5, CType(5, Short))
        Me._T1_5.Location = New System.Drawing.Point(240, 18)
        Me._T1_5.MaxLength = 0
        Me._T1_5.Name = "_T1_5"
        Me._T1_5.ReadOnly = True
        Me._T1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_5.Size = New System.Drawing.Size(40, 20)
        Me._T1_5.TabIndex = 58
        Me._T1_5.Text = "950"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(128, 14)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "Монтаж дверей, руб/м2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(9, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(114, 14)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "Монтаж окон, руб/м2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Controls.Add(Me._T1_3)
        Me.Frame4.Controls.Add(Me._T1_6)
        Me.Frame4.Controls.Add(Me.Label3)
        Me.Frame4.Controls.Add(Me.Label7)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(9, 192)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(292, 76)
        Me.Frame4.TabIndex = 52
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Перекрытие"
        '
        '_T1_3
        '
        Me._T1_3.AcceptsReturn = True
        Me._T1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_3, CType(3, Short))
        Me._T1_3.Location = New System.Drawing.Point(240, 18)
        Me._T1_3.MaxLength = 0
        Me._T1_3.Name = "_T1_3"
        Me._T1_3.ReadOnly = True
        Me._T1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_3.Size = New System.Drawing.Size(40, 20)
        Me._T1_3.TabIndex = 54
        Me._T1_3.Text = "280"
        '
        '_T1_6
        '
        Me._T1_6.AcceptsReturn = True
        Me._T1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_6, CType(6, Short))
        Me._T1_6.Location = New System.Drawing.Point(240, 42)
        Me._T1_6.MaxLength = 0
        Me._T1_6.Name = "_T1_6"
        Me._T1_6.ReadOnly = True
        Me._T1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_6.Size = New System.Drawing.Size(40, 20)
        Me._T1_6.TabIndex = 53
        Me._T1_6.Text = "3000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(187, 14)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Монтаж ж/б плит, прогонов, руб/шт"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(9, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(229, 14)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Устройство монолитной ж/б плиты, руб/м3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame5.Controls.Add(Me._T1_8)
        Me.Frame5.Controls.Add(Me.Label9)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame5.Location = New System.Drawing.Point(9, 270)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(292, 52)
        Me.Frame5.TabIndex = 49
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Монтаж металлоконструкций"
        '
        '_T1_8
        '
        Me._T1_8.AcceptsReturn = True
        Me._T1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_8, CType(8, Short))
        Me._T1_8.Location = New System.Drawing.Point(240, 18)
        Me._T1_8.MaxLength = 0
        Me._T1_8.Name = "_T1_8"
        Me._T1_8.ReadOnly = True
        Me._T1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_8.Size = New System.Drawing.Size(40, 20)
        Me._T1_8.TabIndex = 50
        Me._T1_8.Text = "8500"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(9, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(194, 14)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Монтаж металлоконструкций , руб/т"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame6.Controls.Add(Me._T1_37)
        Me.Frame6.Controls.Add(Me._T1_36)
        Me.Frame6.Controls.Add(Me._T1_32)
        Me.Frame6.Controls.Add(Me._T1_33)
        Me.Frame6.Controls.Add(Me._T1_31)
        Me.Frame6.Controls.Add(Me._T1_30)
        Me.Frame6.Controls.Add(Me._T1_29)
        Me.Frame6.Controls.Add(Me._T1_7)
        Me.Frame6.Controls.Add(Me._T1_9)
        Me.Frame6.Controls.Add(Me._T1_10)
        Me.Frame6.Controls.Add(Me._T1_11)
        Me.Frame6.Controls.Add(Me._T1_12)
        Me.Frame6.Controls.Add(Me._T1_13)
        Me.Frame6.Controls.Add(Me._T1_14)
        Me.Frame6.Controls.Add(Me._T1_15)
        Me.Frame6.Controls.Add(Me._T1_16)
        Me.Frame6.Controls.Add(Me._T1_17)
        Me.Frame6.Controls.Add(Me._T1_18)
        Me.Frame6.Controls.Add(Me._T1_19)
        Me.Frame6.Controls.Add(Me.Label45)
        Me.Frame6.Controls.Add(Me.Label44)
        Me.Frame6.Controls.Add(Me.Label42)
        Me.Frame6.Controls.Add(Me.Label41)
        Me.Frame6.Controls.Add(Me.Label40)
        Me.Frame6.Controls.Add(Me.Label38)
        Me.Frame6.Controls.Add(Me.Label37)
        Me.Frame6.Controls.Add(Me.Label31)
        Me.Frame6.Controls.Add(Me.Label8)
        Me.Frame6.Controls.Add(Me.Label10)
        Me.Frame6.Controls.Add(Me.Label11)
        Me.Frame6.Controls.Add(Me.Label12)
        Me.Frame6.Controls.Add(Me.Label13)
        Me.Frame6.Controls.Add(Me.Label14)
        Me.Frame6.Controls.Add(Me.Label15)
        Me.Frame6.Controls.Add(Me.Label16)
        Me.Frame6.Controls.Add(Me.Label17)
        Me.Frame6.Controls.Add(Me.Label18)
        Me.Frame6.Controls.Add(Me.Label19)
        Me.Frame6.Controls.Add(Me.Label20)
        Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame6.Location = New System.Drawing.Point(309, 12)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(294, 484)
        Me.Frame6.TabIndex = 24
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Стены и перегородки"
        '
        '_T1_37
        '
        Me._T1_37.AcceptsReturn = True
        Me._T1_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_37, CType(37, Short))
        Me._T1_37.Location = New System.Drawing.Point(222, 396)
        Me._T1_37.MaxLength = 0
        Me._T1_37.Name = "_T1_37"
        Me._T1_37.ReadOnly = True
        Me._T1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_37.Size = New System.Drawing.Size(40, 20)
        Me._T1_37.TabIndex = 98
        Me._T1_37.Text = "400"
        '
        '_T1_36
        '
        Me._T1_36.AcceptsReturn = True
        Me._T1_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_36, CType(36, Short))
        Me._T1_36.Location = New System.Drawing.Point(222, 375)
        Me._T1_36.MaxLength = 0
        Me._T1_36.Name = "_T1_36"
        Me._T1_36.ReadOnly = True
        Me._T1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_36.Size = New System.Drawing.Size(40, 20)
        Me._T1_36.TabIndex = 96
        Me._T1_36.Text = "190"
        '
        '_T1_32
        '
        Me._T1_32.AcceptsReturn = True
        Me._T1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_32, CType(32, Short))
        Me._T1_32.Location = New System.Drawing.Point(222, 123)
        Me._T1_32.MaxLength = 0
        Me._T1_32.Name = "_T1_32"
        Me._T1_32.ReadOnly = True
        Me._T1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_32.Size = New System.Drawing.Size(40, 20)
        Me._T1_32.TabIndex = 90
        Me._T1_32.Text = "1400"
        '
        '_T1_33
        '
        Me._T1_33.AcceptsReturn = True
        Me._T1_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_33, CType(33, Short))
        Me._T1_33.Location = New System.Drawing.Point(222, 333)
        Me._T1_33.MaxLength = 0
        Me._T1_33.Name = "_T1_33"
        Me._T1_33.ReadOnly = True
        Me._T1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_33.Size = New System.Drawing.Size(40, 20)
        Me._T1_33.TabIndex = 88
        Me._T1_33.Text = "140"
        '
        '_T1_31
        '
        Me._T1_31.AcceptsReturn = True
        Me._T1_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_31, CType(31, Short))
        Me._T1_31.Location = New System.Drawing.Point(222, 165)
        Me._T1_31.MaxLength = 0
        Me._T1_31.Name = "_T1_31"
        Me._T1_31.ReadOnly = True
        Me._T1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_31.Size = New System.Drawing.Size(40, 20)
        Me._T1_31.TabIndex = 84
        Me._T1_31.Text = "4200"
        '
        '_T1_30
        '
        Me._T1_30.AcceptsReturn = True
        Me._T1_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_30, CType(30, Short))
        Me._T1_30.Location = New System.Drawing.Point(222, 144)
        Me._T1_30.MaxLength = 0
        Me._T1_30.Name = "_T1_30"
        Me._T1_30.ReadOnly = True
        Me._T1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_30.Size = New System.Drawing.Size(40, 20)
        Me._T1_30.TabIndex = 82
        Me._T1_30.Text = "280"
        '
        '_T1_29
        '
        Me._T1_29.AcceptsReturn = True
        Me._T1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_29, CType(29, Short))
        Me._T1_29.Location = New System.Drawing.Point(222, 354)
        Me._T1_29.MaxLength = 0
        Me._T1_29.Name = "_T1_29"
        Me._T1_29.ReadOnly = True
        Me._T1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_29.Size = New System.Drawing.Size(40, 20)
        Me._T1_29.TabIndex = 69
        Me._T1_29.Text = "2900"
        '
        '_T1_7
        '
        Me._T1_7.AcceptsReturn = True
        Me._T1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_7, CType(7, Short))
        Me._T1_7.Location = New System.Drawing.Point(222, 60)
        Me._T1_7.MaxLength = 0
        Me._T1_7.Name = "_T1_7"
        Me._T1_7.ReadOnly = True
        Me._T1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_7.Size = New System.Drawing.Size(40, 20)
        Me._T1_7.TabIndex = 36
        Me._T1_7.Text = "1600"
        '
        '_T1_9
        '
        Me._T1_9.AcceptsReturn = True
        Me._T1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_9, CType(9, Short))
        Me._T1_9.Location = New System.Drawing.Point(222, 39)
        Me._T1_9.MaxLength = 0
        Me._T1_9.Name = "_T1_9"
        Me._T1_9.ReadOnly = True
        Me._T1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_9.Size = New System.Drawing.Size(40, 20)
        Me._T1_9.TabIndex = 35
        Me._T1_9.Text = "1450"
        '
        '_T1_10
        '
        Me._T1_10.AcceptsReturn = True
        Me._T1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_10, CType(10, Short))
        Me._T1_10.Location = New System.Drawing.Point(222, 18)
        Me._T1_10.MaxLength = 0
        Me._T1_10.Name = "_T1_10"
        Me._T1_10.ReadOnly = True
        Me._T1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_10.Size = New System.Drawing.Size(40, 20)
        Me._T1_10.TabIndex = 34
        Me._T1_10.Text = "190"
        '
        '_T1_11
        '
        Me._T1_11.AcceptsReturn = True
        Me._T1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_11, CType(11, Short))
        Me._T1_11.Location = New System.Drawing.Point(222, 81)
        Me._T1_11.MaxLength = 0
        Me._T1_11.Name = "_T1_11"
        Me._T1_11.ReadOnly = True
        Me._T1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_11.Size = New System.Drawing.Size(40, 20)
        Me._T1_11.TabIndex = 33
        Me._T1_11.Text = "1400"
        '
        '_T1_12
        '
        Me._T1_12.AcceptsReturn = True
        Me._T1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_12, CType(12, Short))
        Me._T1_12.Location = New System.Drawing.Point(222, 102)
        Me._T1_12.MaxLength = 0
        Me._T1_12.Name = "_T1_12"
        Me._T1_12.ReadOnly = True
        Me._T1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_12.Size = New System.Drawing.Size(40, 20)
        Me._T1_12.TabIndex = 32
        Me._T1_12.Text = "1400"
        '
        '_T1_13
        '
        Me._T1_13.AcceptsReturn = True
        Me._T1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_13, CType(13, Short))
        Me._T1_13.Location = New System.Drawing.Point(222, 186)
        Me._T1_13.MaxLength = 0
        Me._T1_13.Name = "_T1_13"
        Me._T1_13.ReadOnly = True
        Me._T1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_13.Size = New System.Drawing.Size(40, 20)
        Me._T1_13.TabIndex = 31
        Me._T1_13.Text = "280"
        '
        '_T1_14
        '
        Me._T1_14.AcceptsReturn = True
        Me._T1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_14, CType(14, Short))
        Me._T1_14.Location = New System.Drawing.Point(222, 207)
        Me._T1_14.MaxLength = 0
        Me._T1_14.Name = "_T1_14"
        Me._T1_14.ReadOnly = True
        Me._T1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_14.Size = New System.Drawing.Size(40, 20)
        Me._T1_14.TabIndex = 30
        Me._T1_14.Text = "450"
        '
        '_T1_15
        '
        Me._T1_15.AcceptsReturn = True
        Me._T1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_15, CType(15, Short))
        Me._T1_15.Location = New System.Drawing.Point(222, 228)
        Me._T1_15.MaxLength = 0
        Me._T1_15.Name = "_T1_15"
        Me._T1_15.ReadOnly = True
        Me._T1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_15.Size = New System.Drawing.Size(40, 20)
        Me._T1_15.TabIndex = 29
        Me._T1_15.Text = "280"
        '
        '_T1_16
        '
        Me._T1_16.AcceptsReturn = True
        Me._T1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_16, CType(16, Short))
        Me._T1_16.Location = New System.Drawing.Point(222, 270)
        Me._T1_16.MaxLength = 0
        Me._T1_16.Name = "_T1_16"
        Me._T1_16.ReadOnly = True
        Me._T1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_16.Size = New System.Drawing.Size(40, 20)
        Me._T1_16.TabIndex = 28
        Me._T1_16.Text = "140"
        '
        '_T1_17
        '
        Me._T1_17.AcceptsReturn = True
        Me._T1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_17, CType(17, Short))
        Me._T1_17.Location = New System.Drawing.Point(222, 249)
        Me._T1_17.MaxLength = 0
        Me._T1_17.Name = "_T1_17"
        Me._T1_17.ReadOnly = True
        Me._T1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_17.Size = New System.Drawing.Size(40, 20)
        Me._T1_17.TabIndex = 27
        Me._T1_17.Text = "90"
        '
        '_T1_18
        '
        Me._T1_18.AcceptsReturn = True
        Me._T1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_18, CType(18, Short))
        Me._T1_18.Location = New System.Drawing.Point(222, 291)
        Me._T1_18.MaxLength = 0
        Me._T1_18.Name = "_T1_18"
        Me._T1_18.ReadOnly = True
        Me._T1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_18.Size = New System.Drawing.Size(40, 20)
        Me._T1_18.TabIndex = 26
        Me._T1_18.Text = "190"
        '
        '_T1_19
        '
        Me._T1_19.AcceptsReturn = True
        Me._T1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_19, CType(19, Short))
        Me._T1_19.Location = New System.Drawing.Point(222, 312)
        Me._T1_19.MaxLength = 0
        Me._T1_19.Name = "_T1_19"
        Me._T1_19.ReadOnly = True
        Me._T1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_19.Size = New System.Drawing.Size(40, 20)
        Me._T1_19.TabIndex = 25
        Me._T1_19.Text = "190"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(3, 399)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(185, 14)
        Me.Label45.TabIndex = 99
        Me.Label45.Text = "Монтаж навесного фасада, руб/м2"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(3, 378)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(136, 14)
        Me.Label44.TabIndex = 97
        Me.Label44.Text = "Покраска фасада, руб/м2"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(3, 147)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(203, 14)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "Деревянн. каркас,перекрытия, руб/м2"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(9, 126)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(176, 14)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "Стена из камня керамич., руб/м3"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(3, 336)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(190, 14)
        Me.Label40.TabIndex = 89
        Me.Label40.Text = "Перегородка пено-газоблоки,руб/м2"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(9, 168)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(117, 14)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "Сборка сруба, руб/м3"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(9, 171)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(178, 16)
        Me.Label37.TabIndex = 83
        Me.Label37.Text = "Сборка обычого сруба, руб/м3"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(3, 357)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(159, 14)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "Монолитный ж/б пояс, руб/м3"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(30, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(137, 14)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Стена из кирпича, руб/м3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(156, 14)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Стена из шлакоблока, руб/м3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(21, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(151, 14)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Монтаж перемычек , руб/шт"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(179, 14)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Стена из пенобет. блоков, руб/м3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(9, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(176, 14)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Стена из газобет. блоков, руб/м3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(9, 189)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(162, 14)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Облицовка из кирпича, руб/м2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(9, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(170, 14)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Монтаж сендвичпанели, руб/м2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(9, 231)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(148, 14)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Штукатурка фасада,руб/м2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(3, 273)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(189, 14)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Перегородка из шлакоблока, руб/м2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 252)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(151, 14)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Монтаж утеплителя, руб/м2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(3, 294)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(170, 14)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Перегородка из кирпича, руб/м2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 315)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(198, 14)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Гипсокартонные перегородки, руб/м2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame7.Controls.Add(Me._T1_20)
        Me.Frame7.Controls.Add(Me._T1_21)
        Me.Frame7.Controls.Add(Me.Label21)
        Me.Frame7.Controls.Add(Me.Label22)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame7.Location = New System.Drawing.Point(9, 324)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(292, 76)
        Me.Frame7.TabIndex = 19
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Колонны"
        '
        '_T1_20
        '
        Me._T1_20.AcceptsReturn = True
        Me._T1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_20, CType(20, Short))
        Me._T1_20.Location = New System.Drawing.Point(240, 18)
        Me._T1_20.MaxLength = 0
        Me._T1_20.Name = "_T1_20"
        Me._T1_20.ReadOnly = True
        Me._T1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_20.Size = New System.Drawing.Size(40, 20)
        Me._T1_20.TabIndex = 21
        Me._T1_20.Text = "2400"
        '
        '_T1_21
        '
        Me._T1_21.AcceptsReturn = True
        Me._T1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_21, CType(21, Short))
        Me._T1_21.Location = New System.Drawing.Point(240, 42)
        Me._T1_21.MaxLength = 0
        Me._T1_21.Name = "_T1_21"
        Me._T1_21.ReadOnly = True
        Me._T1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_21.Size = New System.Drawing.Size(40, 20)
        Me._T1_21.TabIndex = 20
        Me._T1_21.Text = "3300"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(9, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(151, 14)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Колонны кирпичные, руб/м3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(9, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(180, 14)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Колонны монолитные ж/б, руб/м3"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame8.Controls.Add(Me._T1_22)
        Me.Frame8.Controls.Add(Me._T1_23)
        Me.Frame8.Controls.Add(Me.Label23)
        Me.Frame8.Controls.Add(Me.Label24)
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame8.Location = New System.Drawing.Point(609, 408)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(315, 76)
        Me.Frame8.TabIndex = 14
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Ригели"
        '
        '_T1_22
        '
        Me._T1_22.AcceptsReturn = True
        Me._T1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_22, CType(22, Short))
        Me._T1_22.Location = New System.Drawing.Point(258, 42)
        Me._T1_22.MaxLength = 0
        Me._T1_22.Name = "_T1_22"
        Me._T1_22.ReadOnly = True
        Me._T1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_22.Size = New System.Drawing.Size(40, 20)
        Me._T1_22.TabIndex = 16
        Me._T1_22.Text = "3300"
        '
        '_T1_23
        '
        Me._T1_23.AcceptsReturn = True
        Me._T1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_23, CType(23, Short))
        Me._T1_23.Location = New System.Drawing.Point(258, 18)
        Me._T1_23.MaxLength = 0
        Me._T1_23.Name = "_T1_23"
        Me._T1_23.ReadOnly = True
        Me._T1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_23.Size = New System.Drawing.Size(40, 20)
        Me._T1_23.TabIndex = 15
        Me._T1_23.Text = "280"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(3, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(239, 14)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Устройство ригелей монолитных  ж/б,руб/м3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(9, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(198, 14)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "Монтаж сборных ж/б ригелей, руб/шт"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame9.Controls.Add(Me._T1_35)
        Me.Frame9.Controls.Add(Me._T1_34)
        Me.Frame9.Controls.Add(Me._T1_25)
        Me.Frame9.Controls.Add(Me._T1_24)
        Me.Frame9.Controls.Add(Me._T1_26)
        Me.Frame9.Controls.Add(Me.Label43)
        Me.Frame9.Controls.Add(Me.Label39)
        Me.Frame9.Controls.Add(Me.Label26)
        Me.Frame9.Controls.Add(Me.Label25)
        Me.Frame9.Controls.Add(Me.Label27)
        Me.Frame9.Controls.Add(Me.Label28)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame9.Location = New System.Drawing.Point(609, 222)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(315, 178)
        Me.Frame9.TabIndex = 6
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Крыша"
        '
        '_T1_35
        '
        Me._T1_35.AcceptsReturn = True
        Me._T1_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_35, CType(35, Short))
        Me._T1_35.Location = New System.Drawing.Point(240, 102)
        Me._T1_35.MaxLength = 0
        Me._T1_35.Name = "_T1_35"
        Me._T1_35.ReadOnly = True
        Me._T1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_35.Size = New System.Drawing.Size(40, 20)
        Me._T1_35.TabIndex = 94
        Me._T1_35.Text = "550"
        '
        '_T1_34
        '
        Me._T1_34.AcceptsReturn = True
        Me._T1_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_34, CType(34, Short))
        Me._T1_34.Location = New System.Drawing.Point(240, 81)
        Me._T1_34.MaxLength = 0
        Me._T1_34.Name = "_T1_34"
        Me._T1_34.ReadOnly = True
        Me._T1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_34.Size = New System.Drawing.Size(40, 20)
        Me._T1_34.TabIndex = 86
        Me._T1_34.Text = "550"
        '
        '_T1_25
        '
        Me._T1_25.AcceptsReturn = True
        Me._T1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_25, CType(25, Short))
        Me._T1_25.Location = New System.Drawing.Point(240, 18)
        Me._T1_25.MaxLength = 0
        Me._T1_25.Name = "_T1_25"
        Me._T1_25.ReadOnly = True
        Me._T1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_25.Size = New System.Drawing.Size(40, 20)
        Me._T1_25.TabIndex = 9
        Me._T1_25.Text = "990"
        '
        '_T1_24
        '
        Me._T1_24.AcceptsReturn = True
        Me._T1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_24, CType(24, Short))
        Me._T1_24.Location = New System.Drawing.Point(240, 39)
        Me._T1_24.MaxLength = 0
        Me._T1_24.Name = "_T1_24"
        Me._T1_24.ReadOnly = True
        Me._T1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_24.Size = New System.Drawing.Size(40, 20)
        Me._T1_24.TabIndex = 8
        Me._T1_24.Text = "490"
        '
        '_T1_26
        '
        Me._T1_26.AcceptsReturn = True
        Me._T1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_26, CType(26, Short))
        Me._T1_26.Location = New System.Drawing.Point(240, 60)
        Me._T1_26.MaxLength = 0
        Me._T1_26.Name = "_T1_26"
        Me._T1_26.ReadOnly = True
        Me._T1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_26.Size = New System.Drawing.Size(40, 20)
        Me._T1_26.TabIndex = 7
        Me._T1_26.Text = "480"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(3, 105)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(217, 14)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "Плоская из сендвича ""под ключ"", руб/м2*"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(3, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(225, 14)
        Me.Label39.TabIndex = 87
        Me.Label39.Text = "Плоская по профлисту ""под ключ"", руб/м2*"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(42, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(159, 14)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Мансарда ""под ключ"", руб/м2*"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(42, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(187, 14)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Скатная крыша ""под ключ"", руб/м2*"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(3, 63)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(234, 14)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Плоская кровля по плите ""под ключ"", руб/м2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(15, 132)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(268, 34)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "*(С учетом монтажа стропил, обрешетки, профлиста, панелей, утеплителя, стяжки)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame10.Controls.Add(Me._T1_27)
        Me.Frame10.Controls.Add(Me._T1_28)
        Me.Frame10.Controls.Add(Me.Label29)
        Me.Frame10.Controls.Add(Me.Label30)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame10.Location = New System.Drawing.Point(609, 147)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(315, 73)
        Me.Frame10.TabIndex = 1
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Работа техники"
        '
        '_T1_27
        '
        Me._T1_27.AcceptsReturn = True
        Me._T1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_27, CType(27, Short))
        Me._T1_27.Location = New System.Drawing.Point(237, 15)
        Me._T1_27.MaxLength = 0
        Me._T1_27.Name = "_T1_27"
        Me._T1_27.ReadOnly = True
        Me._T1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_27.Size = New System.Drawing.Size(40, 20)
        Me._T1_27.TabIndex = 3
        Me._T1_27.Text = "1500"
        '
        '_T1_28
        '
        Me._T1_28.AcceptsReturn = True
        Me._T1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._T1_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._T1_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.T1.SetIndex(Me._T1_28, CType(28, Short))
        Me._T1_28.Location = New System.Drawing.Point(237, 39)
        Me._T1_28.MaxLength = 0
        Me._T1_28.Name = "_T1_28"
        Me._T1_28.ReadOnly = True
        Me._T1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._T1_28.Size = New System.Drawing.Size(40, 20)
        Me._T1_28.TabIndex = 2
        Me._T1_28.Text = "1500"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(121, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(108, 14)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Работа крана, руб/ч"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(96, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(135, 14)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Работа погрузчика, руб/ч"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(946, 514)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form9"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Прайс фирмы - ТехМонтаж"
        Me.Frame1.ResumeLayout(False)
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_0 As System.Windows.Forms.TextBox
    Public WithEvents _T1_1 As System.Windows.Forms.TextBox
    Public WithEvents _T1_2 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_4 As System.Windows.Forms.TextBox
    Public WithEvents _T1_5 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_3 As System.Windows.Forms.TextBox
    Public WithEvents _T1_6 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_8 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_37 As System.Windows.Forms.TextBox
    Public WithEvents _T1_36 As System.Windows.Forms.TextBox
    Public WithEvents _T1_32 As System.Windows.Forms.TextBox
    Public WithEvents _T1_33 As System.Windows.Forms.TextBox
    Public WithEvents _T1_31 As System.Windows.Forms.TextBox
    Public WithEvents _T1_30 As System.Windows.Forms.TextBox
    Public WithEvents _T1_29 As System.Windows.Forms.TextBox
    Public WithEvents _T1_7 As System.Windows.Forms.TextBox
    Public WithEvents _T1_9 As System.Windows.Forms.TextBox
    Public WithEvents _T1_10 As System.Windows.Forms.TextBox
    Public WithEvents _T1_11 As System.Windows.Forms.TextBox
    Public WithEvents _T1_12 As System.Windows.Forms.TextBox
    Public WithEvents _T1_13 As System.Windows.Forms.TextBox
    Public WithEvents _T1_14 As System.Windows.Forms.TextBox
    Public WithEvents _T1_15 As System.Windows.Forms.TextBox
    Public WithEvents _T1_16 As System.Windows.Forms.TextBox
    Public WithEvents _T1_17 As System.Windows.Forms.TextBox
    Public WithEvents _T1_18 As System.Windows.Forms.TextBox
    Public WithEvents _T1_19 As System.Windows.Forms.TextBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_20 As System.Windows.Forms.TextBox
    Public WithEvents _T1_21 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_22 As System.Windows.Forms.TextBox
    Public WithEvents _T1_23 As System.Windows.Forms.TextBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_35 As System.Windows.Forms.TextBox
    Public WithEvents _T1_34 As System.Windows.Forms.TextBox
    Public WithEvents _T1_25 As System.Windows.Forms.TextBox
    Public WithEvents _T1_24 As System.Windows.Forms.TextBox
    Public WithEvents _T1_26 As System.Windows.Forms.TextBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents _T1_27 As System.Windows.Forms.TextBox
    Public WithEvents _T1_28 As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents T1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
