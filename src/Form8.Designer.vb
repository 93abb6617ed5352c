<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form8
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _T1_0 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_0 As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _T1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_1 As System.Windows.Forms.CheckBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _T1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_2 As System.Windows.Forms.CheckBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _T1_5 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_5 As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _T1_4 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_4 As System.Windows.Forms.CheckBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _T1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_3 As System.Windows.Forms.CheckBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _T1_6 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_6 As System.Windows.Forms.CheckBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents _T1_8 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_8 As System.Windows.Forms.CheckBox
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _T1_20 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_20 As System.Windows.Forms.CheckBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents _T1_21 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_21 As System.Windows.Forms.CheckBox
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents _T1_23 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_23 As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _T1_22 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_22 As System.Windows.Forms.CheckBox
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents _T1_10 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_10 As System.Windows.Forms.CheckBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _T1_9 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_9 As System.Windows.Forms.CheckBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents _T1_7 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_7 As System.Windows.Forms.CheckBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents _T1_11 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_11 As System.Windows.Forms.CheckBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents _T1_12 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_12 As System.Windows.Forms.CheckBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents _T1_32 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_41 As System.Windows.Forms.CheckBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents _T1_30 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_30 As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents _T1_31 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_31 As System.Windows.Forms.CheckBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents _T1_13 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_13 As System.Windows.Forms.CheckBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents _T1_14 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_14 As System.Windows.Forms.CheckBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents _T1_15 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_15 As System.Windows.Forms.CheckBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents _T1_17 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_17 As System.Windows.Forms.CheckBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents _T1_16 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_16 As System.Windows.Forms.CheckBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents _T1_18 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_18 As System.Windows.Forms.CheckBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents _T1_19 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_19 As System.Windows.Forms.CheckBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents _T1_33 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_32 As System.Windows.Forms.CheckBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents _T1_29 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_29 As System.Windows.Forms.CheckBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents _T1_36 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_43 As System.Windows.Forms.CheckBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents _T1_37 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_44 As System.Windows.Forms.CheckBox
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents _T1_25 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_25 As System.Windows.Forms.CheckBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents _T1_24 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_24 As System.Windows.Forms.CheckBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents _T1_26 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_26 As System.Windows.Forms.CheckBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents _T1_34 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_33 As System.Windows.Forms.CheckBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents _T1_35 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_42 As System.Windows.Forms.CheckBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents _T1_27 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_27 As System.Windows.Forms.CheckBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents _T1_28 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_28 As System.Windows.Forms.CheckBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents _T11_0 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_34 As System.Windows.Forms.CheckBox
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents _T11_1 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_35 As System.Windows.Forms.CheckBox
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_40 As System.Windows.Forms.CheckBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_36 As System.Windows.Forms.CheckBox
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_37 As System.Windows.Forms.CheckBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_38 As System.Windows.Forms.CheckBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Ch1_39 As System.Windows.Forms.CheckBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents T1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Ch1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents T11 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._T1_0 = New System.Windows.Forms.TextBox()
        Me._Ch1_0 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._T1_1 = New System.Windows.Forms.TextBox()
        Me._Ch1_1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._T1_2 = New System.Windows.Forms.TextBox()
        Me._Ch1_2 = New System.Windows.Forms.CheckBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._T1_5 = New System.Windows.Forms.TextBox()
        Me._Ch1_5 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._T1_4 = New System.Windows.Forms.TextBox()
        Me._Ch1_4 = New System.Windows.Forms.CheckBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._T1_3 = New System.Windows.Forms.TextBox()
        Me._Ch1_3 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._T1_6 = New System.Windows.Forms.TextBox()
        Me._Ch1_6 = New System.Windows.Forms.CheckBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._T1_8 = New System.Windows.Forms.TextBox()
        Me._Ch1_8 = New System.Windows.Forms.CheckBox()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._T1_20 = New System.Windows.Forms.TextBox()
        Me._Ch1_20 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._T1_21 = New System.Windows.Forms.TextBox()
        Me._Ch1_21 = New System.Windows.Forms.CheckBox()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._T1_23 = New System.Windows.Forms.TextBox()
        Me._Ch1_23 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._T1_22 = New System.Windows.Forms.TextBox()
        Me._Ch1_22 = New System.Windows.Forms.CheckBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._T1_10 = New System.Windows.Forms.TextBox()
        Me._Ch1_10 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._T1_9 = New System.Windows.Forms.TextBox()
        Me._Ch1_9 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._T1_7 = New System.Windows.Forms.TextBox()
        Me._Ch1_7 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._T1_11 = New System.Windows.Forms.TextBox()
        Me._Ch1_11 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._T1_12 = New System.Windows.Forms.TextBox()
        Me._Ch1_12 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me._T1_32 = New System.Windows.Forms.TextBox()
        Me._Ch1_41 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me._T1_30 = New System.Windows.Forms.TextBox()
        Me._Ch1_30 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me._T1_31 = New System.Windows.Forms.TextBox()
        Me._Ch1_31 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me._T1_13 = New System.Windows.Forms.TextBox()
        Me._Ch1_13 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me._T1_14 = New System.Windows.Forms.TextBox()
        Me._Ch1_14 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me._T1_15 = New System.Windows.Forms.TextBox()
        Me._Ch1_15 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me._T1_17 = New System.Windows.Forms.TextBox()
        Me._Ch1_17 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me._T1_16 = New System.Windows.Forms.TextBox()
        Me._Ch1_16 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me._T1_18 = New System.Windows.Forms.TextBox()
        Me._Ch1_18 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me._T1_19 = New System.Windows.Forms.TextBox()
        Me._Ch1_19 = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me._T1_33 = New System.Windows.Forms.TextBox()
        Me._Ch1_32 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me._T1_29 = New System.Windows.Forms.TextBox()
        Me._Ch1_29 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me._T1_36 = New System.Windows.Forms.TextBox()
        Me._Ch1_43 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me._T1_37 = New System.Windows.Forms.TextBox()
        Me._Ch1_44 = New System.Windows.Forms.CheckBox()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me._T1_25 = New System.Windows.Forms.TextBox()
        Me._Ch1_25 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me._T1_24 = New System.Windows.Forms.TextBox()
        Me._Ch1_24 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me._T1_26 = New System.Windows.Forms.TextBox()
        Me._Ch1_26 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me._T1_34 = New System.Windows.Forms.TextBox()
        Me._Ch1_33 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me._T1_35 = New System.Windows.Forms.TextBox()
        Me._Ch1_42 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me._T1_27 = New System.Windows.Forms.TextBox()
        Me._Ch1_27 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me._T1_28 = New System.Windows.Forms.TextBox()
        Me._Ch1_28 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me._T11_0 = New System.Windows.Forms.TextBox()
        Me._Ch1_34 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me._T11_1 = New System.Windows.Forms.TextBox()
        Me._Ch1_35 = New System.Windows.Forms.CheckBox()
        Me.Frame11 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me._Text1_8 = New System.Windows.Forms.TextBox()
        Me._Ch1_40 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me._Text1_0 = New System.Windows.Forms.TextBox()
        Me._Ch1_36 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me._Text1_1 = New System.Windows.Forms.TextBox()
        Me._Ch1_37 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me._Text1_2 = New System.Windows.Forms.TextBox()
        Me._Ch1_38 = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me._Text1_3 = New System.Windows.Forms.TextBox()
        Me._Ch1_39 = New System.Windows.Forms.CheckBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.T1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Ch1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.T11 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame11.SuspendLayout()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(3, 3)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(1033, 484)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "РАБОТА"
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(9, 18)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(346, 86)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Плита пола (по грунту)"
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Отсыпка скалой (щебнем), руб/м3"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame2.Controls.Add(Me._T1_0)
        Me._T1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_0, CType(0, Short))
        Me._T1_0.Location = New System.Drawing.Point(236, 18)
        Me._T1_0.Name = "_T1_0"
        Me._T1_0.Size = New System.Drawing.Size(50, 20)
        Me._T1_0.TabIndex = 3
        Me.Frame2.Controls.Add(Me._Ch1_0)
        Me._Ch1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_0, CType(0, Short))
        Me._Ch1_0.Location = New System.Drawing.Point(290, 19)
        Me._Ch1_0.Name = "_Ch1_0"
        Me._Ch1_0.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_0.TabIndex = 4
        Me._Ch1_0.Text = "Авто"
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Отсыпка грунтом с уплотнением, руб/м3"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame2.Controls.Add(Me._T1_1)
        Me._T1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_1, CType(1, Short))
        Me._T1_1.Location = New System.Drawing.Point(236, 39)
        Me._T1_1.Name = "_T1_1"
        Me._T1_1.Size = New System.Drawing.Size(50, 20)
        Me._T1_1.TabIndex = 6
        Me.Frame2.Controls.Add(Me._Ch1_1)
        Me._Ch1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_1, CType(1, Short))
        Me._Ch1_1.Location = New System.Drawing.Point(290, 40)
        Me._Ch1_1.Name = "_Ch1_1"
        Me._Ch1_1.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_1.TabIndex = 7
        Me._Ch1_1.Text = "Авто"
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 14)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Устройство монолитной ж/б плиты, руб/м3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame2.Controls.Add(Me._T1_2)
        Me._T1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_2, CType(2, Short))
        Me._T1_2.Location = New System.Drawing.Point(236, 60)
        Me._T1_2.Name = "_T1_2"
        Me._T1_2.Size = New System.Drawing.Size(50, 20)
        Me._T1_2.TabIndex = 9
        Me.Frame2.Controls.Add(Me._Ch1_2)
        Me._Ch1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_2, CType(2, Short))
        Me._Ch1_2.Location = New System.Drawing.Point(290, 61)
        Me._Ch1_2.Name = "_Ch1_2"
        Me._Ch1_2.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_2.TabIndex = 10
        Me._Ch1_2.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(9, 108)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(346, 65)
        Me.Frame3.TabIndex = 11
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Окна и двери"
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 14)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Монтаж окон, руб/м2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._T1_5)
        Me._T1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_5, CType(5, Short))
        Me._T1_5.Location = New System.Drawing.Point(236, 18)
        Me._T1_5.Name = "_T1_5"
        Me._T1_5.Size = New System.Drawing.Size(50, 20)
        Me._T1_5.TabIndex = 13
        Me.Frame3.Controls.Add(Me._Ch1_5)
        Me._Ch1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_5, CType(5, Short))
        Me._Ch1_5.Location = New System.Drawing.Point(290, 19)
        Me._Ch1_5.Name = "_Ch1_5"
        Me._Ch1_5.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_5.TabIndex = 14
        Me._Ch1_5.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Монтаж дверей, руб/м2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._T1_4)
        Me._T1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_4, CType(4, Short))
        Me._T1_4.Location = New System.Drawing.Point(236, 39)
        Me._T1_4.Name = "_T1_4"
        Me._T1_4.Size = New System.Drawing.Size(50, 20)
        Me._T1_4.TabIndex = 16
        Me.Frame3.Controls.Add(Me._Ch1_4)
        Me._Ch1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_4, CType(4, Short))
        Me._Ch1_4.Location = New System.Drawing.Point(290, 40)
        Me._Ch1_4.Name = "_Ch1_4"
        Me._Ch1_4.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_4.TabIndex = 17
        Me._Ch1_4.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(9, 177)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(346, 65)
        Me.Frame4.TabIndex = 18
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Перекрытие"
        Me.Frame4.Controls.Add(Me.Label6)
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 14)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Монтаж ж/б плит, прогонов, руб/шт"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._T1_3)
        Me._T1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_3, CType(3, Short))
        Me._T1_3.Location = New System.Drawing.Point(236, 18)
        Me._T1_3.Name = "_T1_3"
        Me._T1_3.Size = New System.Drawing.Size(50, 20)
        Me._T1_3.TabIndex = 20
        Me.Frame4.Controls.Add(Me._Ch1_3)
        Me._Ch1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_3, CType(3, Short))
        Me._Ch1_3.Location = New System.Drawing.Point(290, 19)
        Me._Ch1_3.Name = "_Ch1_3"
        Me._Ch1_3.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_3.TabIndex = 21
        Me._Ch1_3.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label7)
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 14)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Устройство монолитной ж/б плиты, руб/м3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._T1_6)
        Me._T1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_6, CType(6, Short))
        Me._T1_6.Location = New System.Drawing.Point(236, 39)
        Me._T1_6.Name = "_T1_6"
        Me._T1_6.Size = New System.Drawing.Size(50, 20)
        Me._T1_6.TabIndex = 23
        Me.Frame4.Controls.Add(Me._Ch1_6)
        Me._Ch1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_6, CType(6, Short))
        Me._Ch1_6.Location = New System.Drawing.Point(290, 40)
        Me._Ch1_6.Name = "_Ch1_6"
        Me._Ch1_6.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_6.TabIndex = 24
        Me._Ch1_6.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame5.Location = New System.Drawing.Point(9, 246)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Size = New System.Drawing.Size(346, 44)
        Me.Frame5.TabIndex = 25
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Монтаж металлоконструкций"
        Me.Frame5.Controls.Add(Me.Label8)
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 14)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Монтаж металлоконструкций , руб/т"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame5.Controls.Add(Me._T1_8)
        Me._T1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_8, CType(8, Short))
        Me._T1_8.Location = New System.Drawing.Point(236, 18)
        Me._T1_8.Name = "_T1_8"
        Me._T1_8.Size = New System.Drawing.Size(50, 20)
        Me._T1_8.TabIndex = 27
        Me.Frame5.Controls.Add(Me._Ch1_8)
        Me._Ch1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_8, CType(8, Short))
        Me._Ch1_8.Location = New System.Drawing.Point(290, 19)
        Me._Ch1_8.Name = "_Ch1_8"
        Me._Ch1_8.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_8.TabIndex = 28
        Me._Ch1_8.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame7)
        Me.Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame7.Location = New System.Drawing.Point(9, 294)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.Size = New System.Drawing.Size(346, 65)
        Me.Frame7.TabIndex = 29
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Колонны"
        Me.Frame7.Controls.Add(Me.Label9)
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(230, 14)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Колонны кирпичные, руб/м3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame7.Controls.Add(Me._T1_20)
        Me._T1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_20, CType(20, Short))
        Me._T1_20.Location = New System.Drawing.Point(236, 18)
        Me._T1_20.Name = "_T1_20"
        Me._T1_20.Size = New System.Drawing.Size(50, 20)
        Me._T1_20.TabIndex = 31
        Me.Frame7.Controls.Add(Me._Ch1_20)
        Me._Ch1_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_20, CType(20, Short))
        Me._Ch1_20.Location = New System.Drawing.Point(290, 19)
        Me._Ch1_20.Name = "_Ch1_20"
        Me._Ch1_20.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_20.TabIndex = 32
        Me._Ch1_20.Text = "Авто"
        Me.Frame7.Controls.Add(Me.Label10)
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 14)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Колонны монолитные ж/б, руб/м3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame7.Controls.Add(Me._T1_21)
        Me._T1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_21, CType(21, Short))
        Me._T1_21.Location = New System.Drawing.Point(236, 39)
        Me._T1_21.Name = "_T1_21"
        Me._T1_21.Size = New System.Drawing.Size(50, 20)
        Me._T1_21.TabIndex = 34
        Me.Frame7.Controls.Add(Me._Ch1_21)
        Me._Ch1_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_21, CType(21, Short))
        Me._Ch1_21.Location = New System.Drawing.Point(290, 40)
        Me._Ch1_21.Name = "_Ch1_21"
        Me._Ch1_21.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_21.TabIndex = 35
        Me._Ch1_21.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame8)
        Me.Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame8.Location = New System.Drawing.Point(9, 363)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Size = New System.Drawing.Size(346, 65)
        Me.Frame8.TabIndex = 36
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Ригели"
        Me.Frame8.Controls.Add(Me.Label11)
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 14)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Монтаж сборных ж/б ригелей, руб/шт"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame8.Controls.Add(Me._T1_23)
        Me._T1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_23, CType(23, Short))
        Me._T1_23.Location = New System.Drawing.Point(236, 18)
        Me._T1_23.Name = "_T1_23"
        Me._T1_23.Size = New System.Drawing.Size(50, 20)
        Me._T1_23.TabIndex = 38
        Me.Frame8.Controls.Add(Me._Ch1_23)
        Me._Ch1_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_23, CType(23, Short))
        Me._Ch1_23.Location = New System.Drawing.Point(290, 19)
        Me._Ch1_23.Name = "_Ch1_23"
        Me._Ch1_23.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_23.TabIndex = 39
        Me._Ch1_23.Text = "Авто"
        Me.Frame8.Controls.Add(Me.Label12)
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 14)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Устройство ригелей монолитных  ж/б,руб/м3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame8.Controls.Add(Me._T1_22)
        Me._T1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_22, CType(22, Short))
        Me._T1_22.Location = New System.Drawing.Point(236, 39)
        Me._T1_22.Name = "_T1_22"
        Me._T1_22.Size = New System.Drawing.Size(50, 20)
        Me._T1_22.TabIndex = 41
        Me.Frame8.Controls.Add(Me._Ch1_22)
        Me._Ch1_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_22, CType(22, Short))
        Me._Ch1_22.Location = New System.Drawing.Point(290, 40)
        Me._Ch1_22.Name = "_Ch1_22"
        Me._Ch1_22.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_22.TabIndex = 42
        Me._Ch1_22.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame6)
        Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame6.Location = New System.Drawing.Point(361, 18)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Size = New System.Drawing.Size(326, 422)
        Me.Frame6.TabIndex = 43
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Стены и перегородки"
        Me.Frame6.Controls.Add(Me.Label13)
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(210, 14)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Монтаж перемычек , руб/шт"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_10)
        Me._T1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_10, CType(10, Short))
        Me._T1_10.Location = New System.Drawing.Point(216, 18)
        Me._T1_10.Name = "_T1_10"
        Me._T1_10.Size = New System.Drawing.Size(50, 20)
        Me._T1_10.TabIndex = 45
        Me.Frame6.Controls.Add(Me._Ch1_10)
        Me._Ch1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_10, CType(10, Short))
        Me._Ch1_10.Location = New System.Drawing.Point(270, 19)
        Me._Ch1_10.Name = "_Ch1_10"
        Me._Ch1_10.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_10.TabIndex = 46
        Me._Ch1_10.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label14)
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(210, 14)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "Стена из шлакоблока, руб/м3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_9)
        Me._T1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_9, CType(9, Short))
        Me._T1_9.Location = New System.Drawing.Point(216, 39)
        Me._T1_9.Name = "_T1_9"
        Me._T1_9.Size = New System.Drawing.Size(50, 20)
        Me._T1_9.TabIndex = 48
        Me.Frame6.Controls.Add(Me._Ch1_9)
        Me._Ch1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_9, CType(9, Short))
        Me._Ch1_9.Location = New System.Drawing.Point(270, 40)
        Me._Ch1_9.Name = "_Ch1_9"
        Me._Ch1_9.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_9.TabIndex = 49
        Me._Ch1_9.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label15)
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 14)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Стена из кирпича, руб/м3"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_7)
        Me._T1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_7, CType(7, Short))
        Me._T1_7.Location = New System.Drawing.Point(216, 60)
        Me._T1_7.Name = "_T1_7"
        Me._T1_7.Size = New System.Drawing.Size(50, 20)
        Me._T1_7.TabIndex = 51
        Me.Frame6.Controls.Add(Me._Ch1_7)
        Me._Ch1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_7, CType(7, Short))
        Me._Ch1_7.Location = New System.Drawing.Point(270, 61)
        Me._Ch1_7.Name = "_Ch1_7"
        Me._Ch1_7.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_7.TabIndex = 52
        Me._Ch1_7.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label16)
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 84)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(210, 14)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Стена из газобет. блоков, руб/м3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_11)
        Me._T1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_11, CType(11, Short))
        Me._T1_11.Location = New System.Drawing.Point(216, 81)
        Me._T1_11.Name = "_T1_11"
        Me._T1_11.Size = New System.Drawing.Size(50, 20)
        Me._T1_11.TabIndex = 54
        Me.Frame6.Controls.Add(Me._Ch1_11)
        Me._Ch1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_11, CType(11, Short))
        Me._Ch1_11.Location = New System.Drawing.Point(270, 82)
        Me._Ch1_11.Name = "_Ch1_11"
        Me._Ch1_11.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_11.TabIndex = 55
        Me._Ch1_11.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label17)
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(3, 105)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(210, 14)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "Стена из пенобет. блоков, руб/м3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_12)
        Me._T1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_12, CType(12, Short))
        Me._T1_12.Location = New System.Drawing.Point(216, 102)
        Me._T1_12.Name = "_T1_12"
        Me._T1_12.Size = New System.Drawing.Size(50, 20)
        Me._T1_12.TabIndex = 57
        Me.Frame6.Controls.Add(Me._Ch1_12)
        Me._Ch1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_12, CType(12, Short))
        Me._Ch1_12.Location = New System.Drawing.Point(270, 103)
        Me._Ch1_12.Name = "_Ch1_12"
        Me._Ch1_12.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_12.TabIndex = 58
        Me._Ch1_12.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label18)
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(210, 14)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Стена из камня керамич., руб/м3"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_32)
        Me._T1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_32, CType(32, Short))
        Me._T1_32.Location = New System.Drawing.Point(216, 123)
        Me._T1_32.Name = "_T1_32"
        Me._T1_32.Size = New System.Drawing.Size(50, 20)
        Me._T1_32.TabIndex = 60
        Me.Frame6.Controls.Add(Me._Ch1_41)
        Me._Ch1_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_41, CType(41, Short))
        Me._Ch1_41.Location = New System.Drawing.Point(270, 124)
        Me._Ch1_41.Name = "_Ch1_41"
        Me._Ch1_41.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_41.TabIndex = 61
        Me._Ch1_41.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label19)
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(3, 147)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(210, 14)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "Деревянн. каркас,перекрытия, руб/м2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_30)
        Me._T1_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_30, CType(30, Short))
        Me._T1_30.Location = New System.Drawing.Point(216, 144)
        Me._T1_30.Name = "_T1_30"
        Me._T1_30.Size = New System.Drawing.Size(50, 20)
        Me._T1_30.TabIndex = 63
        Me.Frame6.Controls.Add(Me._Ch1_30)
        Me._Ch1_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_30, CType(30, Short))
        Me._Ch1_30.Location = New System.Drawing.Point(270, 145)
        Me._Ch1_30.Name = "_Ch1_30"
        Me._Ch1_30.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_30.TabIndex = 64
        Me._Ch1_30.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label20)
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(210, 14)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Сборка сруба, руб/м3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_31)
        Me._T1_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_31, CType(31, Short))
        Me._T1_31.Location = New System.Drawing.Point(216, 165)
        Me._T1_31.Name = "_T1_31"
        Me._T1_31.Size = New System.Drawing.Size(50, 20)
        Me._T1_31.TabIndex = 66
        Me.Frame6.Controls.Add(Me._Ch1_31)
        Me._Ch1_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_31, CType(31, Short))
        Me._Ch1_31.Location = New System.Drawing.Point(270, 166)
        Me._Ch1_31.Name = "_Ch1_31"
        Me._Ch1_31.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_31.TabIndex = 67
        Me._Ch1_31.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label21)
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(3, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 14)
        Me.Label21.TabIndex = 68
        Me.Label21.Text = "Облицовка из кирпича, руб/м2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_13)
        Me._T1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_13, CType(13, Short))
        Me._T1_13.Location = New System.Drawing.Point(216, 186)
        Me._T1_13.Name = "_T1_13"
        Me._T1_13.Size = New System.Drawing.Size(50, 20)
        Me._T1_13.TabIndex = 69
        Me.Frame6.Controls.Add(Me._Ch1_13)
        Me._Ch1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_13, CType(13, Short))
        Me._Ch1_13.Location = New System.Drawing.Point(270, 187)
        Me._Ch1_13.Name = "_Ch1_13"
        Me._Ch1_13.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_13.TabIndex = 70
        Me._Ch1_13.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label22)
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(3, 210)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(210, 14)
        Me.Label22.TabIndex = 71
        Me.Label22.Text = "Монтаж сендвичпанели, руб/м2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_14)
        Me._T1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_14, CType(14, Short))
        Me._T1_14.Location = New System.Drawing.Point(216, 207)
        Me._T1_14.Name = "_T1_14"
        Me._T1_14.Size = New System.Drawing.Size(50, 20)
        Me._T1_14.TabIndex = 72
        Me.Frame6.Controls.Add(Me._Ch1_14)
        Me._Ch1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_14, CType(14, Short))
        Me._Ch1_14.Location = New System.Drawing.Point(270, 208)
        Me._Ch1_14.Name = "_Ch1_14"
        Me._Ch1_14.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_14.TabIndex = 73
        Me._Ch1_14.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label23)
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(3, 231)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(210, 14)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "Штукатурка фасада,руб/м2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_15)
        Me._T1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_15, CType(15, Short))
        Me._T1_15.Location = New System.Drawing.Point(216, 228)
        Me._T1_15.Name = "_T1_15"
        Me._T1_15.Size = New System.Drawing.Size(50, 20)
        Me._T1_15.TabIndex = 75
        Me.Frame6.Controls.Add(Me._Ch1_15)
        Me._Ch1_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_15, CType(15, Short))
        Me._Ch1_15.Location = New System.Drawing.Point(270, 229)
        Me._Ch1_15.Name = "_Ch1_15"
        Me._Ch1_15.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_15.TabIndex = 76
        Me._Ch1_15.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label24)
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(3, 252)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(210, 14)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Монтаж утеплителя, руб/м2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_17)
        Me._T1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_17, CType(17, Short))
        Me._T1_17.Location = New System.Drawing.Point(216, 249)
        Me._T1_17.Name = "_T1_17"
        Me._T1_17.Size = New System.Drawing.Size(50, 20)
        Me._T1_17.TabIndex = 78
        Me.Frame6.Controls.Add(Me._Ch1_17)
        Me._Ch1_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_17, CType(17, Short))
        Me._Ch1_17.Location = New System.Drawing.Point(270, 250)
        Me._Ch1_17.Name = "_Ch1_17"
        Me._Ch1_17.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_17.TabIndex = 79
        Me._Ch1_17.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label25)
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(3, 273)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(210, 14)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "Перегородка из шлакоблока, руб/м2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_16)
        Me._T1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_16, CType(16, Short))
        Me._T1_16.Location = New System.Drawing.Point(216, 270)
        Me._T1_16.Name = "_T1_16"
        Me._T1_16.Size = New System.Drawing.Size(50, 20)
        Me._T1_16.TabIndex = 81
        Me.Frame6.Controls.Add(Me._Ch1_16)
        Me._Ch1_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_16, CType(16, Short))
        Me._Ch1_16.Location = New System.Drawing.Point(270, 271)
        Me._Ch1_16.Name = "_Ch1_16"
        Me._Ch1_16.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_16.TabIndex = 82
        Me._Ch1_16.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label26)
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(3, 294)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(210, 14)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "Перегородка из кирпича, руб/м2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_18)
        Me._T1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_18, CType(18, Short))
        Me._T1_18.Location = New System.Drawing.Point(216, 291)
        Me._T1_18.Name = "_T1_18"
        Me._T1_18.Size = New System.Drawing.Size(50, 20)
        Me._T1_18.TabIndex = 84
        Me.Frame6.Controls.Add(Me._Ch1_18)
        Me._Ch1_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_18, CType(18, Short))
        Me._Ch1_18.Location = New System.Drawing.Point(270, 292)
        Me._Ch1_18.Name = "_Ch1_18"
        Me._Ch1_18.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_18.TabIndex = 85
        Me._Ch1_18.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label27)
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(3, 315)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(210, 14)
        Me.Label27.TabIndex = 86
        Me.Label27.Text = "Гипсокартонные перегородки, руб/м2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_19)
        Me._T1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_19, CType(19, Short))
        Me._T1_19.Location = New System.Drawing.Point(216, 312)
        Me._T1_19.Name = "_T1_19"
        Me._T1_19.Size = New System.Drawing.Size(50, 20)
        Me._T1_19.TabIndex = 87
        Me.Frame6.Controls.Add(Me._Ch1_19)
        Me._Ch1_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_19, CType(19, Short))
        Me._Ch1_19.Location = New System.Drawing.Point(270, 313)
        Me._Ch1_19.Name = "_Ch1_19"
        Me._Ch1_19.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_19.TabIndex = 88
        Me._Ch1_19.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label28)
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(3, 336)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(210, 14)
        Me.Label28.TabIndex = 89
        Me.Label28.Text = "Перегородка пено-газоблоки,руб/м2"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_33)
        Me._T1_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_33, CType(33, Short))
        Me._T1_33.Location = New System.Drawing.Point(216, 333)
        Me._T1_33.Name = "_T1_33"
        Me._T1_33.Size = New System.Drawing.Size(50, 20)
        Me._T1_33.TabIndex = 90
        Me.Frame6.Controls.Add(Me._Ch1_32)
        Me._Ch1_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_32, CType(32, Short))
        Me._Ch1_32.Location = New System.Drawing.Point(270, 334)
        Me._Ch1_32.Name = "_Ch1_32"
        Me._Ch1_32.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_32.TabIndex = 91
        Me._Ch1_32.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label29)
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(3, 357)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(210, 14)
        Me.Label29.TabIndex = 92
        Me.Label29.Text = "Монолитный ж/б пояс, руб/м3"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_29)
        Me._T1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_29, CType(29, Short))
        Me._T1_29.Location = New System.Drawing.Point(216, 354)
        Me._T1_29.Name = "_T1_29"
        Me._T1_29.Size = New System.Drawing.Size(50, 20)
        Me._T1_29.TabIndex = 93
        Me.Frame6.Controls.Add(Me._Ch1_29)
        Me._Ch1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_29, CType(29, Short))
        Me._Ch1_29.Location = New System.Drawing.Point(270, 355)
        Me._Ch1_29.Name = "_Ch1_29"
        Me._Ch1_29.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_29.TabIndex = 94
        Me._Ch1_29.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label30)
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(3, 378)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(210, 14)
        Me.Label30.TabIndex = 95
        Me.Label30.Text = "Покраска фасада, руб/м2"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_36)
        Me._T1_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_36, CType(36, Short))
        Me._T1_36.Location = New System.Drawing.Point(216, 375)
        Me._T1_36.Name = "_T1_36"
        Me._T1_36.Size = New System.Drawing.Size(50, 20)
        Me._T1_36.TabIndex = 96
        Me.Frame6.Controls.Add(Me._Ch1_43)
        Me._Ch1_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_43, CType(43, Short))
        Me._Ch1_43.Location = New System.Drawing.Point(270, 376)
        Me._Ch1_43.Name = "_Ch1_43"
        Me._Ch1_43.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_43.TabIndex = 97
        Me._Ch1_43.Text = "Авто"
        Me.Frame6.Controls.Add(Me.Label31)
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(3, 399)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(210, 14)
        Me.Label31.TabIndex = 98
        Me.Label31.Text = "Монтаж навесного фасада, руб/м2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame6.Controls.Add(Me._T1_37)
        Me._T1_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_37, CType(37, Short))
        Me._T1_37.Location = New System.Drawing.Point(216, 396)
        Me._T1_37.Name = "_T1_37"
        Me._T1_37.Size = New System.Drawing.Size(50, 20)
        Me._T1_37.TabIndex = 99
        Me.Frame6.Controls.Add(Me._Ch1_44)
        Me._Ch1_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_44, CType(44, Short))
        Me._Ch1_44.Location = New System.Drawing.Point(270, 397)
        Me._Ch1_44.Name = "_Ch1_44"
        Me._Ch1_44.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_44.TabIndex = 100
        Me._Ch1_44.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame9)
        Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame9.Location = New System.Drawing.Point(693, 18)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Size = New System.Drawing.Size(331, 172)
        Me.Frame9.TabIndex = 101
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Крыша"
        Me.Frame9.Controls.Add(Me.Label32)
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(3, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(215, 14)
        Me.Label32.TabIndex = 102
        Me.Label32.Text = "Мансарда ""под ключ"", руб/м2*"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame9.Controls.Add(Me._T1_25)
        Me._T1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_25, CType(25, Short))
        Me._T1_25.Location = New System.Drawing.Point(221, 18)
        Me._T1_25.Name = "_T1_25"
        Me._T1_25.Size = New System.Drawing.Size(50, 20)
        Me._T1_25.TabIndex = 103
        Me.Frame9.Controls.Add(Me._Ch1_25)
        Me._Ch1_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_25, CType(25, Short))
        Me._Ch1_25.Location = New System.Drawing.Point(275, 19)
        Me._Ch1_25.Name = "_Ch1_25"
        Me._Ch1_25.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_25.TabIndex = 104
        Me._Ch1_25.Text = "Авто"
        Me.Frame9.Controls.Add(Me.Label33)
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(3, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(215, 14)
        Me.Label33.TabIndex = 105
        Me.Label33.Text = "Скатная крыша ""под ключ"", руб/м2*"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame9.Controls.Add(Me._T1_24)
        Me._T1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_24, CType(24, Short))
        Me._T1_24.Location = New System.Drawing.Point(221, 39)
        Me._T1_24.Name = "_T1_24"
        Me._T1_24.Size = New System.Drawing.Size(50, 20)
        Me._T1_24.TabIndex = 106
        Me.Frame9.Controls.Add(Me._Ch1_24)
        Me._Ch1_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_24, CType(24, Short))
        Me._Ch1_24.Location = New System.Drawing.Point(275, 40)
        Me._Ch1_24.Name = "_Ch1_24"
        Me._Ch1_24.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_24.TabIndex = 107
        Me._Ch1_24.Text = "Авто"
        Me.Frame9.Controls.Add(Me.Label34)
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(3, 63)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(215, 14)
        Me.Label34.TabIndex = 108
        Me.Label34.Text = "Плоская кровля по плите ""под ключ"", руб/м2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame9.Controls.Add(Me._T1_26)
        Me._T1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_26, CType(26, Short))
        Me._T1_26.Location = New System.Drawing.Point(221, 60)
        Me._T1_26.Name = "_T1_26"
        Me._T1_26.Size = New System.Drawing.Size(50, 20)
        Me._T1_26.TabIndex = 109
        Me.Frame9.Controls.Add(Me._Ch1_26)
        Me._Ch1_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_26, CType(26, Short))
        Me._Ch1_26.Location = New System.Drawing.Point(275, 61)
        Me._Ch1_26.Name = "_Ch1_26"
        Me._Ch1_26.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_26.TabIndex = 110
        Me._Ch1_26.Text = "Авто"
        Me.Frame9.Controls.Add(Me.Label35)
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(3, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(215, 14)
        Me.Label35.TabIndex = 111
        Me.Label35.Text = "Плоская по профлисту ""под ключ"", руб/м2*"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame9.Controls.Add(Me._T1_34)
        Me._T1_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_34, CType(34, Short))
        Me._T1_34.Location = New System.Drawing.Point(221, 81)
        Me._T1_34.Name = "_T1_34"
        Me._T1_34.Size = New System.Drawing.Size(50, 20)
        Me._T1_34.TabIndex = 112
        Me.Frame9.Controls.Add(Me._Ch1_33)
        Me._Ch1_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_33, CType(33, Short))
        Me._Ch1_33.Location = New System.Drawing.Point(275, 82)
        Me._Ch1_33.Name = "_Ch1_33"
        Me._Ch1_33.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_33.TabIndex = 113
        Me._Ch1_33.Text = "Авто"
        Me.Frame9.Controls.Add(Me.Label36)
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(3, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(215, 14)
        Me.Label36.TabIndex = 114
        Me.Label36.Text = "Плоская из сендвича ""под ключ"", руб/м2*"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame9.Controls.Add(Me._T1_35)
        Me._T1_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_35, CType(35, Short))
        Me._T1_35.Location = New System.Drawing.Point(221, 102)
        Me._T1_35.Name = "_T1_35"
        Me._T1_35.Size = New System.Drawing.Size(50, 20)
        Me._T1_35.TabIndex = 115
        Me.Frame9.Controls.Add(Me._Ch1_42)
        Me._Ch1_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_42, CType(42, Short))
        Me._Ch1_42.Location = New System.Drawing.Point(275, 103)
        Me._Ch1_42.Name = "_Ch1_42"
        Me._Ch1_42.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_42.TabIndex = 116
        Me._Ch1_42.Text = "Авто"
        Me.Frame9.Controls.Add(Me.Label37)
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 127)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(319, 34)
        Me.Label37.TabIndex = 117
        Me.Label37.Text = "*(С учетом монтажа деревянных стропил, обрешетки, профлиста, панелей, утеплиеля, стяжки)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Frame1.Controls.Add(Me.Frame10)
        Me.Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame10.Location = New System.Drawing.Point(693, 194)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Size = New System.Drawing.Size(331, 107)
        Me.Frame10.TabIndex = 118
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Работа техники"
        Me.Frame10.Controls.Add(Me.Label38)
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(3, 21)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(215, 14)
        Me.Label38.TabIndex = 119
        Me.Label38.Text = "Работа крана, руб/ч"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame10.Controls.Add(Me._T1_27)
        Me._T1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_27, CType(27, Short))
        Me._T1_27.Location = New System.Drawing.Point(221, 18)
        Me._T1_27.Name = "_T1_27"
        Me._T1_27.Size = New System.Drawing.Size(50, 20)
        Me._T1_27.TabIndex = 120
        Me.Frame10.Controls.Add(Me._Ch1_27)
        Me._Ch1_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_27, CType(27, Short))
        Me._Ch1_27.Location = New System.Drawing.Point(275, 19)
        Me._Ch1_27.Name = "_Ch1_27"
        Me._Ch1_27.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_27.TabIndex = 121
        Me._Ch1_27.Text = "Авто"
        Me.Frame10.Controls.Add(Me.Label39)
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(3, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(215, 14)
        Me.Label39.TabIndex = 122
        Me.Label39.Text = "Работа погрузчика, руб/ч"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame10.Controls.Add(Me._T1_28)
        Me._T1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T1_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1.SetIndex(Me._T1_28, CType(28, Short))
        Me._T1_28.Location = New System.Drawing.Point(221, 39)
        Me._T1_28.Name = "_T1_28"
        Me._T1_28.Size = New System.Drawing.Size(50, 20)
        Me._T1_28.TabIndex = 123
        Me.Frame10.Controls.Add(Me._Ch1_28)
        Me._Ch1_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_28, CType(28, Short))
        Me._Ch1_28.Location = New System.Drawing.Point(275, 40)
        Me._Ch1_28.Name = "_Ch1_28"
        Me._Ch1_28.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_28.TabIndex = 124
        Me._Ch1_28.Text = "Авто"
        Me.Frame10.Controls.Add(Me.Label40)
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(3, 63)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(215, 14)
        Me.Label40.TabIndex = 125
        Me.Label40.Text = "Работа крана, ч"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame10.Controls.Add(Me._T11_0)
        Me._T11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T11_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T11.SetIndex(Me._T11_0, CType(0, Short))
        Me._T11_0.Location = New System.Drawing.Point(221, 60)
        Me._T11_0.Name = "_T11_0"
        Me._T11_0.Size = New System.Drawing.Size(50, 20)
        Me._T11_0.TabIndex = 126
        Me.Frame10.Controls.Add(Me._Ch1_34)
        Me._Ch1_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_34, CType(34, Short))
        Me._Ch1_34.Location = New System.Drawing.Point(275, 61)
        Me._Ch1_34.Name = "_Ch1_34"
        Me._Ch1_34.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_34.TabIndex = 127
        Me._Ch1_34.Text = "Авто"
        Me.Frame10.Controls.Add(Me.Label41)
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(3, 84)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(215, 14)
        Me.Label41.TabIndex = 128
        Me.Label41.Text = "Работа погрузчика, ч"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame10.Controls.Add(Me._T11_1)
        Me._T11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._T11_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T11.SetIndex(Me._T11_1, CType(1, Short))
        Me._T11_1.Location = New System.Drawing.Point(221, 81)
        Me._T11_1.Name = "_T11_1"
        Me._T11_1.Size = New System.Drawing.Size(50, 20)
        Me._T11_1.TabIndex = 129
        Me.Frame10.Controls.Add(Me._Ch1_35)
        Me._Ch1_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_35, CType(35, Short))
        Me._Ch1_35.Location = New System.Drawing.Point(275, 82)
        Me._Ch1_35.Name = "_Ch1_35"
        Me._Ch1_35.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_35.TabIndex = 130
        Me._Ch1_35.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame11)
        Me.Frame11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame11.Location = New System.Drawing.Point(693, 305)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.Size = New System.Drawing.Size(331, 128)
        Me.Frame11.TabIndex = 131
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "Отделка"
        Me.Frame11.Controls.Add(Me.Label42)
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(3, 21)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(215, 14)
        Me.Label42.TabIndex = 132
        Me.Label42.Text = "Черновая штукатурка, руб/м2"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame11.Controls.Add(Me._Text1_8)
        Me._Text1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
        Me._Text1_8.Location = New System.Drawing.Point(221, 18)
        Me._Text1_8.Name = "_Text1_8"
        Me._Text1_8.Size = New System.Drawing.Size(50, 20)
        Me._Text1_8.TabIndex = 133
        Me.Frame11.Controls.Add(Me._Ch1_40)
        Me._Ch1_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_40, CType(40, Short))
        Me._Ch1_40.Location = New System.Drawing.Point(275, 19)
        Me._Ch1_40.Name = "_Ch1_40"
        Me._Ch1_40.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_40.TabIndex = 134
        Me._Ch1_40.Text = "Авто"
        Me.Frame11.Controls.Add(Me.Label43)
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(3, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(215, 14)
        Me.Label43.TabIndex = 135
        Me.Label43.Text = "Чистовая штукатурка, руб/м2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame11.Controls.Add(Me._Text1_0)
        Me._Text1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Location = New System.Drawing.Point(221, 39)
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.Size = New System.Drawing.Size(50, 20)
        Me._Text1_0.TabIndex = 136
        Me.Frame11.Controls.Add(Me._Ch1_36)
        Me._Ch1_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_36, CType(36, Short))
        Me._Ch1_36.Location = New System.Drawing.Point(275, 40)
        Me._Ch1_36.Name = "_Ch1_36"
        Me._Ch1_36.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_36.TabIndex = 137
        Me._Ch1_36.Text = "Авто"
        Me.Frame11.Controls.Add(Me.Label44)
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(3, 63)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(215, 14)
        Me.Label44.TabIndex = 138
        Me.Label44.Text = "Шпаклевание стен, руб/м2"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame11.Controls.Add(Me._Text1_1)
        Me._Text1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Location = New System.Drawing.Point(221, 60)
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.Size = New System.Drawing.Size(50, 20)
        Me._Text1_1.TabIndex = 139
        Me.Frame11.Controls.Add(Me._Ch1_37)
        Me._Ch1_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_37, CType(37, Short))
        Me._Ch1_37.Location = New System.Drawing.Point(275, 61)
        Me._Ch1_37.Name = "_Ch1_37"
        Me._Ch1_37.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_37.TabIndex = 140
        Me._Ch1_37.Text = "Авто"
        Me.Frame11.Controls.Add(Me.Label45)
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(3, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(215, 14)
        Me.Label45.TabIndex = 141
        Me.Label45.Text = "Гипсокартон на клей, руб/м2"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame11.Controls.Add(Me._Text1_2)
        Me._Text1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Location = New System.Drawing.Point(221, 81)
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.Size = New System.Drawing.Size(50, 20)
        Me._Text1_2.TabIndex = 142
        Me.Frame11.Controls.Add(Me._Ch1_38)
        Me._Ch1_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_38, CType(38, Short))
        Me._Ch1_38.Location = New System.Drawing.Point(275, 82)
        Me._Ch1_38.Name = "_Ch1_38"
        Me._Ch1_38.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_38.TabIndex = 143
        Me._Ch1_38.Text = "Авто"
        Me.Frame11.Controls.Add(Me.Label46)
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(3, 105)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(215, 14)
        Me.Label46.TabIndex = 144
        Me.Label46.Text = "Гипсокартон по каркасу, руб/м2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame11.Controls.Add(Me._Text1_3)
        Me._Text1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
        Me._Text1_3.Location = New System.Drawing.Point(221, 102)
        Me._Text1_3.Name = "_Text1_3"
        Me._Text1_3.Size = New System.Drawing.Size(50, 20)
        Me._Text1_3.TabIndex = 145
        Me.Frame11.Controls.Add(Me._Ch1_39)
        Me._Ch1_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Ch1_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1.SetIndex(Me._Ch1_39, CType(39, Short))
        Me._Ch1_39.Location = New System.Drawing.Point(275, 103)
        Me._Ch1_39.Name = "_Ch1_39"
        Me._Ch1_39.Size = New System.Drawing.Size(53, 18)
        Me._Ch1_39.TabIndex = 146
        Me._Ch1_39.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Command2)
        Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command2.Location = New System.Drawing.Point(361, 448)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(160, 22)
        Me.Command2.TabIndex = 148
        Me.Command2.Text = "Прайс - Магнитогорск"
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command3.Location = New System.Drawing.Point(527, 448)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(160, 22)
        Me.Command3.TabIndex = 149
        Me.Command3.Text = "Прайс фирмы - ТехМонтаж"
        Me.Frame1.Controls.Add(Me.Command4)
        Me.Command4.BackColor = System.Drawing.Color.Red
        Me.Command4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command4.Location = New System.Drawing.Point(888, 444)
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(136, 30)
        Me.Command4.TabIndex = 150
        Me.Command4.Text = "Закрыть окно"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1039, 490)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Работа"
        Me.Frame1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
