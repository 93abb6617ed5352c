<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form12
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
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _Text36_0 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_0 As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Text36_1 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_1 As System.Windows.Forms.CheckBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Text36_2 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_2 As System.Windows.Forms.CheckBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _Text36_3 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_3 As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Text36_4 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_4 As System.Windows.Forms.CheckBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _Text36_5 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_5 As System.Windows.Forms.CheckBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _Text36_6 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_6 As System.Windows.Forms.CheckBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents _Text36_7 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_7 As System.Windows.Forms.CheckBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _Text36_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_8 As System.Windows.Forms.CheckBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents _Text36_9 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_9 As System.Windows.Forms.CheckBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents _Text36_10 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_10 As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _Text36_11 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_11 As System.Windows.Forms.CheckBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents _Text36_12 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_12 As System.Windows.Forms.CheckBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _Text36_13 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_13 As System.Windows.Forms.CheckBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents _Text36_14 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_14 As System.Windows.Forms.CheckBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents _Text36_15 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_15 As System.Windows.Forms.CheckBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents _Text36_16 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_16 As System.Windows.Forms.CheckBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents _Text36_17 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_17 As System.Windows.Forms.CheckBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents _Text36_18 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_18 As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents _Text36_19 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_19 As System.Windows.Forms.CheckBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents _Text36_20 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_20 As System.Windows.Forms.CheckBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents _Text36_21 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_21 As System.Windows.Forms.CheckBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents _Text36_22 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_22 As System.Windows.Forms.CheckBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents _Text36_23 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_23 As System.Windows.Forms.CheckBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents _Text36_24 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_24 As System.Windows.Forms.CheckBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents _Text36_25 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_25 As System.Windows.Forms.CheckBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents _Text36_29 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_29 As System.Windows.Forms.CheckBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents _Text36_30 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_30 As System.Windows.Forms.CheckBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents _Text36_31 As System.Windows.Forms.TextBox
    Public WithEvents _Check37_31 As System.Windows.Forms.CheckBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents _Text37_0 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_0 As System.Windows.Forms.CheckBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents _Text37_1 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_1 As System.Windows.Forms.CheckBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents _Text37_2 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_2 As System.Windows.Forms.CheckBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents _Text37_3 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_3 As System.Windows.Forms.CheckBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents _Text37_4 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_4 As System.Windows.Forms.CheckBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents _Text37_5 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_5 As System.Windows.Forms.CheckBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents _Text37_6 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_6 As System.Windows.Forms.CheckBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents _Text37_7 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_7 As System.Windows.Forms.CheckBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents _Text37_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_8 As System.Windows.Forms.CheckBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents _Text37_9 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_9 As System.Windows.Forms.CheckBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents _Text37_10 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_10 As System.Windows.Forms.CheckBox
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents _Text37_11 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_11 As System.Windows.Forms.CheckBox
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents _Text37_12 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_12 As System.Windows.Forms.CheckBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents _Text37_13 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_13 As System.Windows.Forms.CheckBox
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents _Text37_14 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_14 As System.Windows.Forms.CheckBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents _Text37_15 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_15 As System.Windows.Forms.CheckBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents _Text37_16 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_16 As System.Windows.Forms.CheckBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents _Text37_17 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_17 As System.Windows.Forms.CheckBox
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents _Text37_18 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_18 As System.Windows.Forms.CheckBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents _Text37_19 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_19 As System.Windows.Forms.CheckBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents _Text37_20 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_20 As System.Windows.Forms.CheckBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents _Text37_21 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_21 As System.Windows.Forms.CheckBox
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents _Text37_22 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_22 As System.Windows.Forms.CheckBox
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents _Text37_23 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_23 As System.Windows.Forms.CheckBox
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents _Text37_24 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_24 As System.Windows.Forms.CheckBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents _Text37_26 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_26 As System.Windows.Forms.CheckBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents _Text37_27 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_27 As System.Windows.Forms.CheckBox
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents _Text37_28 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_28 As System.Windows.Forms.CheckBox
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents _Text37_29 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_29 As System.Windows.Forms.CheckBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents _Text37_30 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_30 As System.Windows.Forms.CheckBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents _Text37_31 As System.Windows.Forms.TextBox
    Public WithEvents _Check38_31 As System.Windows.Forms.CheckBox
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Text36 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Check37 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Text37 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Check38 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._Text36_0 = New System.Windows.Forms.TextBox()
        Me._Check37_0 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._Text36_1 = New System.Windows.Forms.TextBox()
        Me._Check37_1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._Text36_2 = New System.Windows.Forms.TextBox()
        Me._Check37_2 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._Text36_3 = New System.Windows.Forms.TextBox()
        Me._Check37_3 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._Text36_4 = New System.Windows.Forms.TextBox()
        Me._Check37_4 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._Text36_5 = New System.Windows.Forms.TextBox()
        Me._Check37_5 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._Text36_6 = New System.Windows.Forms.TextBox()
        Me._Check37_6 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._Text36_7 = New System.Windows.Forms.TextBox()
        Me._Check37_7 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._Text36_8 = New System.Windows.Forms.TextBox()
        Me._Check37_8 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._Text36_9 = New System.Windows.Forms.TextBox()
        Me._Check37_9 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._Text36_10 = New System.Windows.Forms.TextBox()
        Me._Check37_10 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._Text36_11 = New System.Windows.Forms.TextBox()
        Me._Check37_11 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._Text36_12 = New System.Windows.Forms.TextBox()
        Me._Check37_12 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._Text36_13 = New System.Windows.Forms.TextBox()
        Me._Check37_13 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._Text36_14 = New System.Windows.Forms.TextBox()
        Me._Check37_14 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._Text36_15 = New System.Windows.Forms.TextBox()
        Me._Check37_15 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._Text36_16 = New System.Windows.Forms.TextBox()
        Me._Check37_16 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me._Text36_17 = New System.Windows.Forms.TextBox()
        Me._Check37_17 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me._Text36_18 = New System.Windows.Forms.TextBox()
        Me._Check37_18 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me._Text36_19 = New System.Windows.Forms.TextBox()
        Me._Check37_19 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me._Text36_20 = New System.Windows.Forms.TextBox()
        Me._Check37_20 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me._Text36_21 = New System.Windows.Forms.TextBox()
        Me._Check37_21 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me._Text36_22 = New System.Windows.Forms.TextBox()
        Me._Check37_22 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me._Text36_23 = New System.Windows.Forms.TextBox()
        Me._Check37_23 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me._Text36_24 = New System.Windows.Forms.TextBox()
        Me._Check37_24 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me._Text36_25 = New System.Windows.Forms.TextBox()
        Me._Check37_25 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me._Text36_29 = New System.Windows.Forms.TextBox()
        Me._Check37_29 = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me._Text36_30 = New System.Windows.Forms.TextBox()
        Me._Check37_30 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me._Text36_31 = New System.Windows.Forms.TextBox()
        Me._Check37_31 = New System.Windows.Forms.CheckBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me._Text37_0 = New System.Windows.Forms.TextBox()
        Me._Check38_0 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me._Text37_1 = New System.Windows.Forms.TextBox()
        Me._Check38_1 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me._Text37_2 = New System.Windows.Forms.TextBox()
        Me._Check38_2 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me._Text37_3 = New System.Windows.Forms.TextBox()
        Me._Check38_3 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me._Text37_4 = New System.Windows.Forms.TextBox()
        Me._Check38_4 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me._Text37_5 = New System.Windows.Forms.TextBox()
        Me._Check38_5 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me._Text37_6 = New System.Windows.Forms.TextBox()
        Me._Check38_6 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me._Text37_7 = New System.Windows.Forms.TextBox()
        Me._Check38_7 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me._Text37_8 = New System.Windows.Forms.TextBox()
        Me._Check38_8 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me._Text37_9 = New System.Windows.Forms.TextBox()
        Me._Check38_9 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me._Text37_10 = New System.Windows.Forms.TextBox()
        Me._Check38_10 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me._Text37_11 = New System.Windows.Forms.TextBox()
        Me._Check38_11 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me._Text37_12 = New System.Windows.Forms.TextBox()
        Me._Check38_12 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me._Text37_13 = New System.Windows.Forms.TextBox()
        Me._Check38_13 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me._Text37_14 = New System.Windows.Forms.TextBox()
        Me._Check38_14 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me._Text37_15 = New System.Windows.Forms.TextBox()
        Me._Check38_15 = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me._Text37_16 = New System.Windows.Forms.TextBox()
        Me._Check38_16 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me._Text37_17 = New System.Windows.Forms.TextBox()
        Me._Check38_17 = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me._Text37_18 = New System.Windows.Forms.TextBox()
        Me._Check38_18 = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me._Text37_19 = New System.Windows.Forms.TextBox()
        Me._Check38_19 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me._Text37_20 = New System.Windows.Forms.TextBox()
        Me._Check38_20 = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me._Text37_21 = New System.Windows.Forms.TextBox()
        Me._Check38_21 = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me._Text37_22 = New System.Windows.Forms.TextBox()
        Me._Check38_22 = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me._Text37_23 = New System.Windows.Forms.TextBox()
        Me._Check38_23 = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me._Text37_24 = New System.Windows.Forms.TextBox()
        Me._Check38_24 = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me._Text37_26 = New System.Windows.Forms.TextBox()
        Me._Check38_26 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me._Text37_27 = New System.Windows.Forms.TextBox()
        Me._Check38_27 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me._Text37_28 = New System.Windows.Forms.TextBox()
        Me._Check38_28 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me._Text37_29 = New System.Windows.Forms.TextBox()
        Me._Check38_29 = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me._Text37_30 = New System.Windows.Forms.TextBox()
        Me._Check38_30 = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me._Text37_31 = New System.Windows.Forms.TextBox()
        Me._Check38_31 = New System.Windows.Forms.CheckBox()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.Text36 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Check37 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Text37 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Check38 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        CType(Me.Text36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(3, 3)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(771, 755)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(9, 9)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(416, 702)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Материалы (расход)"
        Me.Frame3.Controls.Add(Me.Label1)
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Щебень, м3"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_0)
        Me._Text36_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_0, CType(0, Short))
        Me._Text36_0.Location = New System.Drawing.Point(306, 18)
        Me._Text36_0.Name = "_Text36_0"
        Me._Text36_0.Size = New System.Drawing.Size(50, 20)
        Me._Text36_0.TabIndex = 3
        Me.Frame3.Controls.Add(Me._Check37_0)
        Me._Check37_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_0, CType(0, Short))
        Me._Check37_0.Location = New System.Drawing.Point(360, 19)
        Me._Check37_0.Name = "_Check37_0"
        Me._Check37_0.Size = New System.Drawing.Size(53, 18)
        Me._Check37_0.TabIndex = 4
        Me._Check37_0.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label2)
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Скальный грунт, м3"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_1)
        Me._Text36_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_1, CType(1, Short))
        Me._Text36_1.Location = New System.Drawing.Point(306, 39)
        Me._Text36_1.Name = "_Text36_1"
        Me._Text36_1.Size = New System.Drawing.Size(50, 20)
        Me._Text36_1.TabIndex = 6
        Me.Frame3.Controls.Add(Me._Check37_1)
        Me._Check37_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_1, CType(1, Short))
        Me._Check37_1.Location = New System.Drawing.Point(360, 40)
        Me._Check37_1.Name = "_Check37_1"
        Me._Check37_1.Size = New System.Drawing.Size(53, 18)
        Me._Check37_1.TabIndex = 7
        Me._Check37_1.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 14)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Бетон, м3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_2)
        Me._Text36_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_2, CType(2, Short))
        Me._Text36_2.Location = New System.Drawing.Point(306, 60)
        Me._Text36_2.Name = "_Text36_2"
        Me._Text36_2.Size = New System.Drawing.Size(50, 20)
        Me._Text36_2.TabIndex = 9
        Me.Frame3.Controls.Add(Me._Check37_2)
        Me._Check37_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_2, CType(2, Short))
        Me._Check37_2.Location = New System.Drawing.Point(360, 61)
        Me._Check37_2.Name = "_Check37_2"
        Me._Check37_2.Size = New System.Drawing.Size(53, 18)
        Me._Check37_2.TabIndex = 10
        Me._Check37_2.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 14)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Арматура, кг"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_3)
        Me._Text36_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_3, CType(3, Short))
        Me._Text36_3.Location = New System.Drawing.Point(306, 81)
        Me._Text36_3.Name = "_Text36_3"
        Me._Text36_3.Size = New System.Drawing.Size(50, 20)
        Me._Text36_3.TabIndex = 12
        Me.Frame3.Controls.Add(Me._Check37_3)
        Me._Check37_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_3, CType(3, Short))
        Me._Check37_3.Location = New System.Drawing.Point(360, 82)
        Me._Check37_3.Name = "_Check37_3"
        Me._Check37_3.Size = New System.Drawing.Size(53, 18)
        Me._Check37_3.TabIndex = 13
        Me._Check37_3.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Пена монтажная, л"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_4)
        Me._Text36_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_4, CType(4, Short))
        Me._Text36_4.Location = New System.Drawing.Point(306, 102)
        Me._Text36_4.Name = "_Text36_4"
        Me._Text36_4.Size = New System.Drawing.Size(50, 20)
        Me._Text36_4.TabIndex = 15
        Me.Frame3.Controls.Add(Me._Check37_4)
        Me._Check37_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_4, CType(4, Short))
        Me._Check37_4.Location = New System.Drawing.Point(360, 103)
        Me._Check37_4.Name = "_Check37_4"
        Me._Check37_4.Size = New System.Drawing.Size(53, 18)
        Me._Check37_4.TabIndex = 16
        Me._Check37_4.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 14)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Металлопрокат, кг"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_5)
        Me._Text36_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_5, CType(5, Short))
        Me._Text36_5.Location = New System.Drawing.Point(306, 123)
        Me._Text36_5.Name = "_Text36_5"
        Me._Text36_5.Size = New System.Drawing.Size(50, 20)
        Me._Text36_5.TabIndex = 18
        Me.Frame3.Controls.Add(Me._Check37_5)
        Me._Check37_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_5, CType(5, Short))
        Me._Check37_5.Location = New System.Drawing.Point(360, 124)
        Me._Check37_5.Name = "_Check37_5"
        Me._Check37_5.Size = New System.Drawing.Size(53, 18)
        Me._Check37_5.TabIndex = 19
        Me._Check37_5.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(300, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Песок для кладочного раствора и черновой штукатурки, м3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_6)
        Me._Text36_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_6, CType(6, Short))
        Me._Text36_6.Location = New System.Drawing.Point(306, 144)
        Me._Text36_6.Name = "_Text36_6"
        Me._Text36_6.Size = New System.Drawing.Size(50, 20)
        Me._Text36_6.TabIndex = 21
        Me.Frame3.Controls.Add(Me._Check37_6)
        Me._Check37_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_6, CType(6, Short))
        Me._Check37_6.Location = New System.Drawing.Point(360, 145)
        Me._Check37_6.Name = "_Check37_6"
        Me._Check37_6.Size = New System.Drawing.Size(53, 18)
        Me._Check37_6.TabIndex = 22
        Me._Check37_6.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(300, 14)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Цемент, кг"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_7)
        Me._Text36_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_7, CType(7, Short))
        Me._Text36_7.Location = New System.Drawing.Point(306, 165)
        Me._Text36_7.Name = "_Text36_7"
        Me._Text36_7.Size = New System.Drawing.Size(50, 20)
        Me._Text36_7.TabIndex = 24
        Me.Frame3.Controls.Add(Me._Check37_7)
        Me._Check37_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_7, CType(7, Short))
        Me._Check37_7.Location = New System.Drawing.Point(360, 166)
        Me._Check37_7.Name = "_Check37_7"
        Me._Check37_7.Size = New System.Drawing.Size(53, 18)
        Me._Check37_7.TabIndex = 25
        Me._Check37_7.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(300, 14)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Вода, м3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_8)
        Me._Text36_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_8, CType(8, Short))
        Me._Text36_8.Location = New System.Drawing.Point(306, 186)
        Me._Text36_8.Name = "_Text36_8"
        Me._Text36_8.Size = New System.Drawing.Size(50, 20)
        Me._Text36_8.TabIndex = 27
        Me.Frame3.Controls.Add(Me._Check37_8)
        Me._Check37_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_8, CType(8, Short))
        Me._Check37_8.Location = New System.Drawing.Point(360, 187)
        Me._Check37_8.Name = "_Check37_8"
        Me._Check37_8.Size = New System.Drawing.Size(53, 18)
        Me._Check37_8.TabIndex = 28
        Me._Check37_8.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 14)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Клей (сухой) для газобетонных блоков, кг"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_9)
        Me._Text36_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_9, CType(9, Short))
        Me._Text36_9.Location = New System.Drawing.Point(306, 207)
        Me._Text36_9.Name = "_Text36_9"
        Me._Text36_9.Size = New System.Drawing.Size(50, 20)
        Me._Text36_9.TabIndex = 30
        Me.Frame3.Controls.Add(Me._Check37_9)
        Me._Check37_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_9, CType(9, Short))
        Me._Check37_9.Location = New System.Drawing.Point(360, 208)
        Me._Check37_9.Name = "_Check37_9"
        Me._Check37_9.Size = New System.Drawing.Size(53, 18)
        Me._Check37_9.TabIndex = 31
        Me._Check37_9.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(300, 14)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Клей (сухой) для пенобетонных блоков, кг"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_10)
        Me._Text36_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_10, CType(10, Short))
        Me._Text36_10.Location = New System.Drawing.Point(306, 228)
        Me._Text36_10.Name = "_Text36_10"
        Me._Text36_10.Size = New System.Drawing.Size(50, 20)
        Me._Text36_10.TabIndex = 33
        Me.Frame3.Controls.Add(Me._Check37_10)
        Me._Check37_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_10, CType(10, Short))
        Me._Check37_10.Location = New System.Drawing.Point(360, 229)
        Me._Check37_10.Name = "_Check37_10"
        Me._Check37_10.Size = New System.Drawing.Size(53, 18)
        Me._Check37_10.TabIndex = 34
        Me._Check37_10.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label12)
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 252)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 14)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Сруб обычный, м3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_11)
        Me._Text36_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_11, CType(11, Short))
        Me._Text36_11.Location = New System.Drawing.Point(306, 249)
        Me._Text36_11.Name = "_Text36_11"
        Me._Text36_11.Size = New System.Drawing.Size(50, 20)
        Me._Text36_11.TabIndex = 36
        Me.Frame3.Controls.Add(Me._Check37_11)
        Me._Check37_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_11, CType(11, Short))
        Me._Check37_11.Location = New System.Drawing.Point(360, 250)
        Me._Check37_11.Name = "_Check37_11"
        Me._Check37_11.Size = New System.Drawing.Size(53, 18)
        Me._Check37_11.TabIndex = 37
        Me._Check37_11.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label13)
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 273)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(300, 14)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Сруб из оцилиндрованного бревна, м3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_12)
        Me._Text36_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_12, CType(12, Short))
        Me._Text36_12.Location = New System.Drawing.Point(306, 270)
        Me._Text36_12.Name = "_Text36_12"
        Me._Text36_12.Size = New System.Drawing.Size(50, 20)
        Me._Text36_12.TabIndex = 39
        Me.Frame3.Controls.Add(Me._Check37_12)
        Me._Check37_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_12, CType(12, Short))
        Me._Check37_12.Location = New System.Drawing.Point(360, 271)
        Me._Check37_12.Name = "_Check37_12"
        Me._Check37_12.Size = New System.Drawing.Size(53, 18)
        Me._Check37_12.TabIndex = 40
        Me._Check37_12.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label14)
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 294)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(300, 14)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Пиломатериалы, м3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_13)
        Me._Text36_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_13, CType(13, Short))
        Me._Text36_13.Location = New System.Drawing.Point(306, 291)
        Me._Text36_13.Name = "_Text36_13"
        Me._Text36_13.Size = New System.Drawing.Size(50, 20)
        Me._Text36_13.TabIndex = 42
        Me.Frame3.Controls.Add(Me._Check37_13)
        Me._Check37_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_13, CType(13, Short))
        Me._Check37_13.Location = New System.Drawing.Point(360, 292)
        Me._Check37_13.Name = "_Check37_13"
        Me._Check37_13.Size = New System.Drawing.Size(53, 18)
        Me._Check37_13.TabIndex = 43
        Me._Check37_13.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label15)
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 315)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(300, 14)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Шлакоблок (стены), м3"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_14)
        Me._Text36_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_14, CType(14, Short))
        Me._Text36_14.Location = New System.Drawing.Point(306, 312)
        Me._Text36_14.Name = "_Text36_14"
        Me._Text36_14.Size = New System.Drawing.Size(50, 20)
        Me._Text36_14.TabIndex = 45
        Me.Frame3.Controls.Add(Me._Check37_14)
        Me._Check37_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_14, CType(14, Short))
        Me._Check37_14.Location = New System.Drawing.Point(360, 313)
        Me._Check37_14.Name = "_Check37_14"
        Me._Check37_14.Size = New System.Drawing.Size(53, 18)
        Me._Check37_14.TabIndex = 46
        Me._Check37_14.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label16)
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 336)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(300, 14)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Кирпич полнотелый (стены), м3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_15)
        Me._Text36_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_15, CType(15, Short))
        Me._Text36_15.Location = New System.Drawing.Point(306, 333)
        Me._Text36_15.Name = "_Text36_15"
        Me._Text36_15.Size = New System.Drawing.Size(50, 20)
        Me._Text36_15.TabIndex = 48
        Me.Frame3.Controls.Add(Me._Check37_15)
        Me._Check37_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_15, CType(15, Short))
        Me._Check37_15.Location = New System.Drawing.Point(360, 334)
        Me._Check37_15.Name = "_Check37_15"
        Me._Check37_15.Size = New System.Drawing.Size(53, 18)
        Me._Check37_15.TabIndex = 49
        Me._Check37_15.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label17)
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(3, 357)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(300, 14)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Кирпич лицевой, м3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_16)
        Me._Text36_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_16, CType(16, Short))
        Me._Text36_16.Location = New System.Drawing.Point(306, 354)
        Me._Text36_16.Name = "_Text36_16"
        Me._Text36_16.Size = New System.Drawing.Size(50, 20)
        Me._Text36_16.TabIndex = 51
        Me.Frame3.Controls.Add(Me._Check37_16)
        Me._Check37_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_16, CType(16, Short))
        Me._Check37_16.Location = New System.Drawing.Point(360, 355)
        Me._Check37_16.Name = "_Check37_16"
        Me._Check37_16.Size = New System.Drawing.Size(53, 18)
        Me._Check37_16.TabIndex = 52
        Me._Check37_16.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label18)
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 378)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(300, 14)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Сендвичпанель стеновая, м2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_17)
        Me._Text36_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_17, CType(17, Short))
        Me._Text36_17.Location = New System.Drawing.Point(306, 375)
        Me._Text36_17.Name = "_Text36_17"
        Me._Text36_17.Size = New System.Drawing.Size(50, 20)
        Me._Text36_17.TabIndex = 54
        Me.Frame3.Controls.Add(Me._Check37_17)
        Me._Check37_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_17, CType(17, Short))
        Me._Check37_17.Location = New System.Drawing.Point(360, 376)
        Me._Check37_17.Name = "_Check37_17"
        Me._Check37_17.Size = New System.Drawing.Size(53, 18)
        Me._Check37_17.TabIndex = 55
        Me._Check37_17.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label19)
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(3, 399)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(300, 14)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "Утеплитель в наружных стенах, м3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_18)
        Me._Text36_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_18, CType(18, Short))
        Me._Text36_18.Location = New System.Drawing.Point(306, 396)
        Me._Text36_18.Name = "_Text36_18"
        Me._Text36_18.Size = New System.Drawing.Size(50, 20)
        Me._Text36_18.TabIndex = 57
        Me.Frame3.Controls.Add(Me._Check37_18)
        Me._Check37_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_18, CType(18, Short))
        Me._Check37_18.Location = New System.Drawing.Point(360, 397)
        Me._Check37_18.Name = "_Check37_18"
        Me._Check37_18.Size = New System.Drawing.Size(53, 18)
        Me._Check37_18.TabIndex = 58
        Me._Check37_18.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label20)
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 420)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(300, 14)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "Утеплитель в перегородках, м3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_19)
        Me._Text36_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_19, CType(19, Short))
        Me._Text36_19.Location = New System.Drawing.Point(306, 417)
        Me._Text36_19.Name = "_Text36_19"
        Me._Text36_19.Size = New System.Drawing.Size(50, 20)
        Me._Text36_19.TabIndex = 60
        Me.Frame3.Controls.Add(Me._Check37_19)
        Me._Check37_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_19, CType(19, Short))
        Me._Check37_19.Location = New System.Drawing.Point(360, 418)
        Me._Check37_19.Name = "_Check37_19"
        Me._Check37_19.Size = New System.Drawing.Size(53, 18)
        Me._Check37_19.TabIndex = 61
        Me._Check37_19.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label21)
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(3, 441)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(300, 14)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Камень керамический, м3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_20)
        Me._Text36_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_20, CType(20, Short))
        Me._Text36_20.Location = New System.Drawing.Point(306, 438)
        Me._Text36_20.Name = "_Text36_20"
        Me._Text36_20.Size = New System.Drawing.Size(50, 20)
        Me._Text36_20.TabIndex = 63
        Me.Frame3.Controls.Add(Me._Check37_20)
        Me._Check37_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_20, CType(20, Short))
        Me._Check37_20.Location = New System.Drawing.Point(360, 439)
        Me._Check37_20.Name = "_Check37_20"
        Me._Check37_20.Size = New System.Drawing.Size(53, 18)
        Me._Check37_20.TabIndex = 64
        Me._Check37_20.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label22)
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(3, 462)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(300, 14)
        Me.Label22.TabIndex = 65
        Me.Label22.Text = "Навесной фасад, м2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_21)
        Me._Text36_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_21, CType(21, Short))
        Me._Text36_21.Location = New System.Drawing.Point(306, 459)
        Me._Text36_21.Name = "_Text36_21"
        Me._Text36_21.Size = New System.Drawing.Size(50, 20)
        Me._Text36_21.TabIndex = 66
        Me.Frame3.Controls.Add(Me._Check37_21)
        Me._Check37_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_21, CType(21, Short))
        Me._Check37_21.Location = New System.Drawing.Point(360, 460)
        Me._Check37_21.Name = "_Check37_21"
        Me._Check37_21.Size = New System.Drawing.Size(53, 18)
        Me._Check37_21.TabIndex = 67
        Me._Check37_21.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(3, 483)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(300, 14)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Шлакоблок (перегородки), м3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_22)
        Me._Text36_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_22, CType(22, Short))
        Me._Text36_22.Location = New System.Drawing.Point(306, 480)
        Me._Text36_22.Name = "_Text36_22"
        Me._Text36_22.Size = New System.Drawing.Size(50, 20)
        Me._Text36_22.TabIndex = 69
        Me.Frame3.Controls.Add(Me._Check37_22)
        Me._Check37_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_22, CType(22, Short))
        Me._Check37_22.Location = New System.Drawing.Point(360, 481)
        Me._Check37_22.Name = "_Check37_22"
        Me._Check37_22.Size = New System.Drawing.Size(53, 18)
        Me._Check37_22.TabIndex = 70
        Me._Check37_22.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(3, 504)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(300, 14)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "Гипсокартон, м2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_23)
        Me._Text36_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_23, CType(23, Short))
        Me._Text36_23.Location = New System.Drawing.Point(306, 501)
        Me._Text36_23.Name = "_Text36_23"
        Me._Text36_23.Size = New System.Drawing.Size(50, 20)
        Me._Text36_23.TabIndex = 72
        Me.Frame3.Controls.Add(Me._Check37_23)
        Me._Check37_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_23, CType(23, Short))
        Me._Check37_23.Location = New System.Drawing.Point(360, 502)
        Me._Check37_23.Name = "_Check37_23"
        Me._Check37_23.Size = New System.Drawing.Size(53, 18)
        Me._Check37_23.TabIndex = 73
        Me._Check37_23.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(3, 525)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(300, 14)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "Профлист в перекрытии, м2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_24)
        Me._Text36_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_24, CType(24, Short))
        Me._Text36_24.Location = New System.Drawing.Point(306, 522)
        Me._Text36_24.Name = "_Text36_24"
        Me._Text36_24.Size = New System.Drawing.Size(50, 20)
        Me._Text36_24.TabIndex = 75
        Me.Frame3.Controls.Add(Me._Check37_24)
        Me._Check37_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_24, CType(24, Short))
        Me._Check37_24.Location = New System.Drawing.Point(360, 523)
        Me._Check37_24.Name = "_Check37_24"
        Me._Check37_24.Size = New System.Drawing.Size(53, 18)
        Me._Check37_24.TabIndex = 76
        Me._Check37_24.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label26)
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(3, 546)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(300, 14)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "Кирпич полнотелый (перегородки), м3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_25)
        Me._Text36_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_25, CType(25, Short))
        Me._Text36_25.Location = New System.Drawing.Point(306, 543)
        Me._Text36_25.Name = "_Text36_25"
        Me._Text36_25.Size = New System.Drawing.Size(50, 20)
        Me._Text36_25.TabIndex = 78
        Me.Frame3.Controls.Add(Me._Check37_25)
        Me._Check37_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_25, CType(25, Short))
        Me._Check37_25.Location = New System.Drawing.Point(360, 544)
        Me._Check37_25.Name = "_Check37_25"
        Me._Check37_25.Size = New System.Drawing.Size(53, 18)
        Me._Check37_25.TabIndex = 79
        Me._Check37_25.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label27)
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(3, 567)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(300, 14)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "Песок для чистовой штукатурки, м3"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_29)
        Me._Text36_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_29, CType(29, Short))
        Me._Text36_29.Location = New System.Drawing.Point(306, 564)
        Me._Text36_29.Name = "_Text36_29"
        Me._Text36_29.Size = New System.Drawing.Size(50, 20)
        Me._Text36_29.TabIndex = 81
        Me.Frame3.Controls.Add(Me._Check37_29)
        Me._Check37_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_29, CType(29, Short))
        Me._Check37_29.Location = New System.Drawing.Point(360, 565)
        Me._Check37_29.Name = "_Check37_29"
        Me._Check37_29.Size = New System.Drawing.Size(53, 18)
        Me._Check37_29.TabIndex = 82
        Me._Check37_29.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label28)
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(3, 588)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(300, 14)
        Me.Label28.TabIndex = 83
        Me.Label28.Text = "Сухая штукатурная смесь, кг"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_30)
        Me._Text36_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_30, CType(30, Short))
        Me._Text36_30.Location = New System.Drawing.Point(306, 585)
        Me._Text36_30.Name = "_Text36_30"
        Me._Text36_30.Size = New System.Drawing.Size(50, 20)
        Me._Text36_30.TabIndex = 84
        Me.Frame3.Controls.Add(Me._Check37_30)
        Me._Check37_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_30, CType(30, Short))
        Me._Check37_30.Location = New System.Drawing.Point(360, 586)
        Me._Check37_30.Name = "_Check37_30"
        Me._Check37_30.Size = New System.Drawing.Size(53, 18)
        Me._Check37_30.TabIndex = 85
        Me._Check37_30.Text = "Авто"
        Me.Frame3.Controls.Add(Me.Label29)
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(3, 609)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(300, 14)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "Сухая смесь для шпаклевания, кг"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame3.Controls.Add(Me._Text36_31)
        Me._Text36_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text36_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.SetIndex(Me._Text36_31, CType(31, Short))
        Me._Text36_31.Location = New System.Drawing.Point(306, 606)
        Me._Text36_31.Name = "_Text36_31"
        Me._Text36_31.Size = New System.Drawing.Size(50, 20)
        Me._Text36_31.TabIndex = 87
        Me.Frame3.Controls.Add(Me._Check37_31)
        Me._Check37_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check37_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check37.SetIndex(Me._Check37_31, CType(31, Short))
        Me._Check37_31.Location = New System.Drawing.Point(360, 607)
        Me._Check37_31.Name = "_Check37_31"
        Me._Check37_31.Size = New System.Drawing.Size(53, 18)
        Me._Check37_31.TabIndex = 88
        Me._Check37_31.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(431, 9)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(331, 702)
        Me.Frame4.TabIndex = 90
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Материалы (цена)"
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(3, 21)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(215, 14)
        Me.Label30.TabIndex = 91
        Me.Label30.Text = "Щебень, руб/м3"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_0)
        Me._Text37_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_0, CType(0, Short))
        Me._Text37_0.Location = New System.Drawing.Point(221, 18)
        Me._Text37_0.Name = "_Text37_0"
        Me._Text37_0.Size = New System.Drawing.Size(50, 20)
        Me._Text37_0.TabIndex = 92
        Me.Frame4.Controls.Add(Me._Check38_0)
        Me._Check38_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_0, CType(0, Short))
        Me._Check38_0.Location = New System.Drawing.Point(275, 19)
        Me._Check38_0.Name = "_Check38_0"
        Me._Check38_0.Size = New System.Drawing.Size(53, 18)
        Me._Check38_0.TabIndex = 93
        Me._Check38_0.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label31)
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(3, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(215, 14)
        Me.Label31.TabIndex = 94
        Me.Label31.Text = "Скала, руб/м3"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_1)
        Me._Text37_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_1, CType(1, Short))
        Me._Text37_1.Location = New System.Drawing.Point(221, 39)
        Me._Text37_1.Name = "_Text37_1"
        Me._Text37_1.Size = New System.Drawing.Size(50, 20)
        Me._Text37_1.TabIndex = 95
        Me.Frame4.Controls.Add(Me._Check38_1)
        Me._Check38_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_1, CType(1, Short))
        Me._Check38_1.Location = New System.Drawing.Point(275, 40)
        Me._Check38_1.Name = "_Check38_1"
        Me._Check38_1.Size = New System.Drawing.Size(53, 18)
        Me._Check38_1.TabIndex = 96
        Me._Check38_1.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label32)
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(3, 63)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(215, 14)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "Бетон, руб/м3"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_2)
        Me._Text37_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_2, CType(2, Short))
        Me._Text37_2.Location = New System.Drawing.Point(221, 60)
        Me._Text37_2.Name = "_Text37_2"
        Me._Text37_2.Size = New System.Drawing.Size(50, 20)
        Me._Text37_2.TabIndex = 98
        Me.Frame4.Controls.Add(Me._Check38_2)
        Me._Check38_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_2, CType(2, Short))
        Me._Check38_2.Location = New System.Drawing.Point(275, 61)
        Me._Check38_2.Name = "_Check38_2"
        Me._Check38_2.Size = New System.Drawing.Size(53, 18)
        Me._Check38_2.TabIndex = 99
        Me._Check38_2.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label33)
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(3, 84)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(215, 14)
        Me.Label33.TabIndex = 100
        Me.Label33.Text = "Арматура, руб/т"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_3)
        Me._Text37_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_3, CType(3, Short))
        Me._Text37_3.Location = New System.Drawing.Point(221, 81)
        Me._Text37_3.Name = "_Text37_3"
        Me._Text37_3.Size = New System.Drawing.Size(50, 20)
        Me._Text37_3.TabIndex = 101
        Me.Frame4.Controls.Add(Me._Check38_3)
        Me._Check38_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_3, CType(3, Short))
        Me._Check38_3.Location = New System.Drawing.Point(275, 82)
        Me._Check38_3.Name = "_Check38_3"
        Me._Check38_3.Size = New System.Drawing.Size(53, 18)
        Me._Check38_3.TabIndex = 102
        Me._Check38_3.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label34)
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(3, 105)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(215, 14)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "Монтажная пена, руб/л"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_4)
        Me._Text37_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_4, CType(4, Short))
        Me._Text37_4.Location = New System.Drawing.Point(221, 102)
        Me._Text37_4.Name = "_Text37_4"
        Me._Text37_4.Size = New System.Drawing.Size(50, 20)
        Me._Text37_4.TabIndex = 104
        Me.Frame4.Controls.Add(Me._Check38_4)
        Me._Check38_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_4, CType(4, Short))
        Me._Check38_4.Location = New System.Drawing.Point(275, 103)
        Me._Check38_4.Name = "_Check38_4"
        Me._Check38_4.Size = New System.Drawing.Size(53, 18)
        Me._Check38_4.TabIndex = 105
        Me._Check38_4.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label35)
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(3, 126)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(215, 14)
        Me.Label35.TabIndex = 106
        Me.Label35.Text = "Металлопрокат, руб/т"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_5)
        Me._Text37_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_5, CType(5, Short))
        Me._Text37_5.Location = New System.Drawing.Point(221, 123)
        Me._Text37_5.Name = "_Text37_5"
        Me._Text37_5.Size = New System.Drawing.Size(50, 20)
        Me._Text37_5.TabIndex = 107
        Me.Frame4.Controls.Add(Me._Check38_5)
        Me._Check38_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_5, CType(5, Short))
        Me._Check38_5.Location = New System.Drawing.Point(275, 124)
        Me._Check38_5.Name = "_Check38_5"
        Me._Check38_5.Size = New System.Drawing.Size(53, 18)
        Me._Check38_5.TabIndex = 108
        Me._Check38_5.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label36)
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(3, 147)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(215, 14)
        Me.Label36.TabIndex = 109
        Me.Label36.Text = "Песок для  раствора, руб/м3"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_6)
        Me._Text37_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_6, CType(6, Short))
        Me._Text37_6.Location = New System.Drawing.Point(221, 144)
        Me._Text37_6.Name = "_Text37_6"
        Me._Text37_6.Size = New System.Drawing.Size(50, 20)
        Me._Text37_6.TabIndex = 110
        Me.Frame4.Controls.Add(Me._Check38_6)
        Me._Check38_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_6, CType(6, Short))
        Me._Check38_6.Location = New System.Drawing.Point(275, 145)
        Me._Check38_6.Name = "_Check38_6"
        Me._Check38_6.Size = New System.Drawing.Size(53, 18)
        Me._Check38_6.TabIndex = 111
        Me._Check38_6.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label37)
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(3, 168)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(215, 14)
        Me.Label37.TabIndex = 112
        Me.Label37.Text = "Цемент, руб/т"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_7)
        Me._Text37_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_7, CType(7, Short))
        Me._Text37_7.Location = New System.Drawing.Point(221, 165)
        Me._Text37_7.Name = "_Text37_7"
        Me._Text37_7.Size = New System.Drawing.Size(50, 20)
        Me._Text37_7.TabIndex = 113
        Me.Frame4.Controls.Add(Me._Check38_7)
        Me._Check38_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_7, CType(7, Short))
        Me._Check38_7.Location = New System.Drawing.Point(275, 166)
        Me._Check38_7.Name = "_Check38_7"
        Me._Check38_7.Size = New System.Drawing.Size(53, 18)
        Me._Check38_7.TabIndex = 114
        Me._Check38_7.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label38)
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(3, 189)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(215, 14)
        Me.Label38.TabIndex = 115
        Me.Label38.Text = "Вода, руб/м3"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_8)
        Me._Text37_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_8, CType(8, Short))
        Me._Text37_8.Location = New System.Drawing.Point(221, 186)
        Me._Text37_8.Name = "_Text37_8"
        Me._Text37_8.Size = New System.Drawing.Size(50, 20)
        Me._Text37_8.TabIndex = 116
        Me.Frame4.Controls.Add(Me._Check38_8)
        Me._Check38_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_8, CType(8, Short))
        Me._Check38_8.Location = New System.Drawing.Point(275, 187)
        Me._Check38_8.Name = "_Check38_8"
        Me._Check38_8.Size = New System.Drawing.Size(53, 18)
        Me._Check38_8.TabIndex = 117
        Me._Check38_8.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label39)
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(3, 210)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(215, 14)
        Me.Label39.TabIndex = 118
        Me.Label39.Text = "Клей для газобет. блоков, руб/кг"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_9)
        Me._Text37_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_9, CType(9, Short))
        Me._Text37_9.Location = New System.Drawing.Point(221, 207)
        Me._Text37_9.Name = "_Text37_9"
        Me._Text37_9.Size = New System.Drawing.Size(50, 20)
        Me._Text37_9.TabIndex = 119
        Me.Frame4.Controls.Add(Me._Check38_9)
        Me._Check38_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_9, CType(9, Short))
        Me._Check38_9.Location = New System.Drawing.Point(275, 208)
        Me._Check38_9.Name = "_Check38_9"
        Me._Check38_9.Size = New System.Drawing.Size(53, 18)
        Me._Check38_9.TabIndex = 120
        Me._Check38_9.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label40)
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(3, 231)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(215, 14)
        Me.Label40.TabIndex = 121
        Me.Label40.Text = "Клей для пенобет. блоков, руб/кг"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_10)
        Me._Text37_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_10, CType(10, Short))
        Me._Text37_10.Location = New System.Drawing.Point(221, 228)
        Me._Text37_10.Name = "_Text37_10"
        Me._Text37_10.Size = New System.Drawing.Size(50, 20)
        Me._Text37_10.TabIndex = 122
        Me.Frame4.Controls.Add(Me._Check38_10)
        Me._Check38_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_10, CType(10, Short))
        Me._Check38_10.Location = New System.Drawing.Point(275, 229)
        Me._Check38_10.Name = "_Check38_10"
        Me._Check38_10.Size = New System.Drawing.Size(53, 18)
        Me._Check38_10.TabIndex = 123
        Me._Check38_10.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label41)
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(3, 252)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(215, 14)
        Me.Label41.TabIndex = 124
        Me.Label41.Text = "Сруб обычный, руб/м3"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_11)
        Me._Text37_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_11, CType(11, Short))
        Me._Text37_11.Location = New System.Drawing.Point(221, 249)
        Me._Text37_11.Name = "_Text37_11"
        Me._Text37_11.Size = New System.Drawing.Size(50, 20)
        Me._Text37_11.TabIndex = 125
        Me.Frame4.Controls.Add(Me._Check38_11)
        Me._Check38_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_11, CType(11, Short))
        Me._Check38_11.Location = New System.Drawing.Point(275, 250)
        Me._Check38_11.Name = "_Check38_11"
        Me._Check38_11.Size = New System.Drawing.Size(53, 18)
        Me._Check38_11.TabIndex = 126
        Me._Check38_11.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label42)
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(3, 273)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(215, 14)
        Me.Label42.TabIndex = 127
        Me.Label42.Text = "Сруб из оцилиндр. бревна, руб/м3"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_12)
        Me._Text37_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_12, CType(12, Short))
        Me._Text37_12.Location = New System.Drawing.Point(221, 270)
        Me._Text37_12.Name = "_Text37_12"
        Me._Text37_12.Size = New System.Drawing.Size(50, 20)
        Me._Text37_12.TabIndex = 128
        Me.Frame4.Controls.Add(Me._Check38_12)
        Me._Check38_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_12, CType(12, Short))
        Me._Check38_12.Location = New System.Drawing.Point(275, 271)
        Me._Check38_12.Name = "_Check38_12"
        Me._Check38_12.Size = New System.Drawing.Size(53, 18)
        Me._Check38_12.TabIndex = 129
        Me._Check38_12.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label43)
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(3, 294)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(215, 14)
        Me.Label43.TabIndex = 130
        Me.Label43.Text = "Пиломатериалы (древесина), руб/м3"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_13)
        Me._Text37_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_13, CType(13, Short))
        Me._Text37_13.Location = New System.Drawing.Point(221, 291)
        Me._Text37_13.Name = "_Text37_13"
        Me._Text37_13.Size = New System.Drawing.Size(50, 20)
        Me._Text37_13.TabIndex = 131
        Me.Frame4.Controls.Add(Me._Check38_13)
        Me._Check38_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_13, CType(13, Short))
        Me._Check38_13.Location = New System.Drawing.Point(275, 292)
        Me._Check38_13.Name = "_Check38_13"
        Me._Check38_13.Size = New System.Drawing.Size(53, 18)
        Me._Check38_13.TabIndex = 132
        Me._Check38_13.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label44)
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(3, 315)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(215, 14)
        Me.Label44.TabIndex = 133
        Me.Label44.Text = "Шлакоблок, руб/м3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_14)
        Me._Text37_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_14, CType(14, Short))
        Me._Text37_14.Location = New System.Drawing.Point(221, 312)
        Me._Text37_14.Name = "_Text37_14"
        Me._Text37_14.Size = New System.Drawing.Size(50, 20)
        Me._Text37_14.TabIndex = 134
        Me.Frame4.Controls.Add(Me._Check38_14)
        Me._Check38_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_14, CType(14, Short))
        Me._Check38_14.Location = New System.Drawing.Point(275, 313)
        Me._Check38_14.Name = "_Check38_14"
        Me._Check38_14.Size = New System.Drawing.Size(53, 18)
        Me._Check38_14.TabIndex = 135
        Me._Check38_14.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label45)
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(3, 336)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(215, 14)
        Me.Label45.TabIndex = 136
        Me.Label45.Text = "Кирпич полнотелый, руб/м3"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_15)
        Me._Text37_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_15, CType(15, Short))
        Me._Text37_15.Location = New System.Drawing.Point(221, 333)
        Me._Text37_15.Name = "_Text37_15"
        Me._Text37_15.Size = New System.Drawing.Size(50, 20)
        Me._Text37_15.TabIndex = 137
        Me.Frame4.Controls.Add(Me._Check38_15)
        Me._Check38_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_15, CType(15, Short))
        Me._Check38_15.Location = New System.Drawing.Point(275, 334)
        Me._Check38_15.Name = "_Check38_15"
        Me._Check38_15.Size = New System.Drawing.Size(53, 18)
        Me._Check38_15.TabIndex = 138
        Me._Check38_15.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label46)
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(3, 357)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(215, 14)
        Me.Label46.TabIndex = 139
        Me.Label46.Text = "Кирпич лицевой, руб/м3"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_16)
        Me._Text37_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_16, CType(16, Short))
        Me._Text37_16.Location = New System.Drawing.Point(221, 354)
        Me._Text37_16.Name = "_Text37_16"
        Me._Text37_16.Size = New System.Drawing.Size(50, 20)
        Me._Text37_16.TabIndex = 140
        Me.Frame4.Controls.Add(Me._Check38_16)
        Me._Check38_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_16, CType(16, Short))
        Me._Check38_16.Location = New System.Drawing.Point(275, 355)
        Me._Check38_16.Name = "_Check38_16"
        Me._Check38_16.Size = New System.Drawing.Size(53, 18)
        Me._Check38_16.TabIndex = 141
        Me._Check38_16.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label47)
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(3, 378)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(215, 14)
        Me.Label47.TabIndex = 142
        Me.Label47.Text = "Сендвич панель, руб/м2"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_17)
        Me._Text37_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_17, CType(17, Short))
        Me._Text37_17.Location = New System.Drawing.Point(221, 375)
        Me._Text37_17.Name = "_Text37_17"
        Me._Text37_17.Size = New System.Drawing.Size(50, 20)
        Me._Text37_17.TabIndex = 143
        Me.Frame4.Controls.Add(Me._Check38_17)
        Me._Check38_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_17, CType(17, Short))
        Me._Check38_17.Location = New System.Drawing.Point(275, 376)
        Me._Check38_17.Name = "_Check38_17"
        Me._Check38_17.Size = New System.Drawing.Size(53, 18)
        Me._Check38_17.TabIndex = 144
        Me._Check38_17.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label48)
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(3, 399)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(215, 14)
        Me.Label48.TabIndex = 145
        Me.Label48.Text = "Утеплитель в наружных стенах, руб/м3"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_18)
        Me._Text37_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_18, CType(18, Short))
        Me._Text37_18.Location = New System.Drawing.Point(221, 396)
        Me._Text37_18.Name = "_Text37_18"
        Me._Text37_18.Size = New System.Drawing.Size(50, 20)
        Me._Text37_18.TabIndex = 146
        Me.Frame4.Controls.Add(Me._Check38_18)
        Me._Check38_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_18, CType(18, Short))
        Me._Check38_18.Location = New System.Drawing.Point(275, 397)
        Me._Check38_18.Name = "_Check38_18"
        Me._Check38_18.Size = New System.Drawing.Size(53, 18)
        Me._Check38_18.TabIndex = 147
        Me._Check38_18.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label49)
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(3, 420)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(215, 14)
        Me.Label49.TabIndex = 148
        Me.Label49.Text = "Утеплитель в перегородках, руб/м3"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_19)
        Me._Text37_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_19, CType(19, Short))
        Me._Text37_19.Location = New System.Drawing.Point(221, 417)
        Me._Text37_19.Name = "_Text37_19"
        Me._Text37_19.Size = New System.Drawing.Size(50, 20)
        Me._Text37_19.TabIndex = 149
        Me.Frame4.Controls.Add(Me._Check38_19)
        Me._Check38_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_19, CType(19, Short))
        Me._Check38_19.Location = New System.Drawing.Point(275, 418)
        Me._Check38_19.Name = "_Check38_19"
        Me._Check38_19.Size = New System.Drawing.Size(53, 18)
        Me._Check38_19.TabIndex = 150
        Me._Check38_19.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label50)
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(3, 441)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(215, 14)
        Me.Label50.TabIndex = 151
        Me.Label50.Text = "Камень керамический, руб/м3"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_20)
        Me._Text37_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_20, CType(20, Short))
        Me._Text37_20.Location = New System.Drawing.Point(221, 438)
        Me._Text37_20.Name = "_Text37_20"
        Me._Text37_20.Size = New System.Drawing.Size(50, 20)
        Me._Text37_20.TabIndex = 152
        Me.Frame4.Controls.Add(Me._Check38_20)
        Me._Check38_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_20, CType(20, Short))
        Me._Check38_20.Location = New System.Drawing.Point(275, 439)
        Me._Check38_20.Name = "_Check38_20"
        Me._Check38_20.Size = New System.Drawing.Size(53, 18)
        Me._Check38_20.TabIndex = 153
        Me._Check38_20.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label51)
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(3, 462)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(215, 14)
        Me.Label51.TabIndex = 154
        Me.Label51.Text = "Навесной фасад, руб/м2"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_21)
        Me._Text37_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_21, CType(21, Short))
        Me._Text37_21.Location = New System.Drawing.Point(221, 459)
        Me._Text37_21.Name = "_Text37_21"
        Me._Text37_21.Size = New System.Drawing.Size(50, 20)
        Me._Text37_21.TabIndex = 155
        Me.Frame4.Controls.Add(Me._Check38_21)
        Me._Check38_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_21, CType(21, Short))
        Me._Check38_21.Location = New System.Drawing.Point(275, 460)
        Me._Check38_21.Name = "_Check38_21"
        Me._Check38_21.Size = New System.Drawing.Size(53, 18)
        Me._Check38_21.TabIndex = 156
        Me._Check38_21.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label52)
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(3, 483)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(215, 14)
        Me.Label52.TabIndex = 157
        Me.Label52.Text = "Шлакоблок перегородочный, руб/м3"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_22)
        Me._Text37_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_22, CType(22, Short))
        Me._Text37_22.Location = New System.Drawing.Point(221, 480)
        Me._Text37_22.Name = "_Text37_22"
        Me._Text37_22.Size = New System.Drawing.Size(50, 20)
        Me._Text37_22.TabIndex = 158
        Me.Frame4.Controls.Add(Me._Check38_22)
        Me._Check38_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_22, CType(22, Short))
        Me._Check38_22.Location = New System.Drawing.Point(275, 481)
        Me._Check38_22.Name = "_Check38_22"
        Me._Check38_22.Size = New System.Drawing.Size(53, 18)
        Me._Check38_22.TabIndex = 159
        Me._Check38_22.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label53)
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(3, 504)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(215, 14)
        Me.Label53.TabIndex = 160
        Me.Label53.Text = "Гипсокартон, руб/м2"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_23)
        Me._Text37_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_23, CType(23, Short))
        Me._Text37_23.Location = New System.Drawing.Point(221, 501)
        Me._Text37_23.Name = "_Text37_23"
        Me._Text37_23.Size = New System.Drawing.Size(50, 20)
        Me._Text37_23.TabIndex = 161
        Me.Frame4.Controls.Add(Me._Check38_23)
        Me._Check38_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_23, CType(23, Short))
        Me._Check38_23.Location = New System.Drawing.Point(275, 502)
        Me._Check38_23.Name = "_Check38_23"
        Me._Check38_23.Size = New System.Drawing.Size(53, 18)
        Me._Check38_23.TabIndex = 162
        Me._Check38_23.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label54)
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(3, 525)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(215, 14)
        Me.Label54.TabIndex = 163
        Me.Label54.Text = "Профлист перекрытия, руб/м2"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_24)
        Me._Text37_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_24, CType(24, Short))
        Me._Text37_24.Location = New System.Drawing.Point(221, 522)
        Me._Text37_24.Name = "_Text37_24"
        Me._Text37_24.Size = New System.Drawing.Size(50, 20)
        Me._Text37_24.TabIndex = 164
        Me.Frame4.Controls.Add(Me._Check38_24)
        Me._Check38_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_24, CType(24, Short))
        Me._Check38_24.Location = New System.Drawing.Point(275, 523)
        Me._Check38_24.Name = "_Check38_24"
        Me._Check38_24.Size = New System.Drawing.Size(53, 18)
        Me._Check38_24.TabIndex = 165
        Me._Check38_24.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label55)
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(3, 546)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(215, 14)
        Me.Label55.TabIndex = 166
        Me.Label55.Text = "Сборная ж/б плита перекрытия, руб/м2"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_26)
        Me._Text37_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_26, CType(26, Short))
        Me._Text37_26.Location = New System.Drawing.Point(221, 543)
        Me._Text37_26.Name = "_Text37_26"
        Me._Text37_26.Size = New System.Drawing.Size(50, 20)
        Me._Text37_26.TabIndex = 167
        Me.Frame4.Controls.Add(Me._Check38_26)
        Me._Check38_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_26, CType(26, Short))
        Me._Check38_26.Location = New System.Drawing.Point(275, 544)
        Me._Check38_26.Name = "_Check38_26"
        Me._Check38_26.Size = New System.Drawing.Size(53, 18)
        Me._Check38_26.TabIndex = 168
        Me._Check38_26.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label56)
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(3, 567)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(215, 14)
        Me.Label56.TabIndex = 169
        Me.Label56.Text = "Сборные ж/б прогоны (ригели), руб/м3"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_27)
        Me._Text37_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_27, CType(27, Short))
        Me._Text37_27.Location = New System.Drawing.Point(221, 564)
        Me._Text37_27.Name = "_Text37_27"
        Me._Text37_27.Size = New System.Drawing.Size(50, 20)
        Me._Text37_27.TabIndex = 170
        Me.Frame4.Controls.Add(Me._Check38_27)
        Me._Check38_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_27, CType(27, Short))
        Me._Check38_27.Location = New System.Drawing.Point(275, 565)
        Me._Check38_27.Name = "_Check38_27"
        Me._Check38_27.Size = New System.Drawing.Size(53, 18)
        Me._Check38_27.TabIndex = 171
        Me._Check38_27.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label57)
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(3, 588)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(215, 14)
        Me.Label57.TabIndex = 172
        Me.Label57.Text = "Сборные ж/б перемычки, руб/м3"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_28)
        Me._Text37_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_28, CType(28, Short))
        Me._Text37_28.Location = New System.Drawing.Point(221, 585)
        Me._Text37_28.Name = "_Text37_28"
        Me._Text37_28.Size = New System.Drawing.Size(50, 20)
        Me._Text37_28.TabIndex = 173
        Me.Frame4.Controls.Add(Me._Check38_28)
        Me._Check38_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_28, CType(28, Short))
        Me._Check38_28.Location = New System.Drawing.Point(275, 586)
        Me._Check38_28.Name = "_Check38_28"
        Me._Check38_28.Size = New System.Drawing.Size(53, 18)
        Me._Check38_28.TabIndex = 174
        Me._Check38_28.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label58)
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(3, 609)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(215, 14)
        Me.Label58.TabIndex = 175
        Me.Label58.Text = "Песок для чистовой штукатурки, руб/м3"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_29)
        Me._Text37_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_29, CType(29, Short))
        Me._Text37_29.Location = New System.Drawing.Point(221, 606)
        Me._Text37_29.Name = "_Text37_29"
        Me._Text37_29.Size = New System.Drawing.Size(50, 20)
        Me._Text37_29.TabIndex = 176
        Me.Frame4.Controls.Add(Me._Check38_29)
        Me._Check38_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_29, CType(29, Short))
        Me._Check38_29.Location = New System.Drawing.Point(275, 607)
        Me._Check38_29.Name = "_Check38_29"
        Me._Check38_29.Size = New System.Drawing.Size(53, 18)
        Me._Check38_29.TabIndex = 177
        Me._Check38_29.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label59)
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(3, 630)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(215, 14)
        Me.Label59.TabIndex = 178
        Me.Label59.Text = "Сухая штукатурная смесь, руб/кг"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_30)
        Me._Text37_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_30, CType(30, Short))
        Me._Text37_30.Location = New System.Drawing.Point(221, 627)
        Me._Text37_30.Name = "_Text37_30"
        Me._Text37_30.Size = New System.Drawing.Size(50, 20)
        Me._Text37_30.TabIndex = 179
        Me.Frame4.Controls.Add(Me._Check38_30)
        Me._Check38_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_30, CType(30, Short))
        Me._Check38_30.Location = New System.Drawing.Point(275, 628)
        Me._Check38_30.Name = "_Check38_30"
        Me._Check38_30.Size = New System.Drawing.Size(53, 18)
        Me._Check38_30.TabIndex = 180
        Me._Check38_30.Text = "Авто"
        Me.Frame4.Controls.Add(Me.Label60)
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(3, 651)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(215, 14)
        Me.Label60.TabIndex = 181
        Me.Label60.Text = "Сухая смесь для шпаклевания, руб/кг"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame4.Controls.Add(Me._Text37_31)
        Me._Text37_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Text37_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.SetIndex(Me._Text37_31, CType(31, Short))
        Me._Text37_31.Location = New System.Drawing.Point(221, 648)
        Me._Text37_31.Name = "_Text37_31"
        Me._Text37_31.Size = New System.Drawing.Size(50, 20)
        Me._Text37_31.TabIndex = 182
        Me.Frame4.Controls.Add(Me._Check38_31)
        Me._Check38_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me._Check38_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check38.SetIndex(Me._Check38_31, CType(31, Short))
        Me._Check38_31.Location = New System.Drawing.Point(275, 649)
        Me._Check38_31.Name = "_Check38_31"
        Me._Check38_31.Size = New System.Drawing.Size(53, 18)
        Me._Check38_31.TabIndex = 183
        Me._Check38_31.Text = "Авто"
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command3.Location = New System.Drawing.Point(9, 717)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(330, 30)
        Me.Command3.TabIndex = 185
        Me.Command3.Text = "Кровля, лестницы, двери, окна, блоки и прочие расходы"
        Me.Frame1.Controls.Add(Me.Command4)
        Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Command4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command4.Location = New System.Drawing.Point(345, 717)
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(160, 30)
        Me.Command4.TabIndex = 186
        Me.Command4.Text = "Прайс - Магнитогорск"
        Me.Frame1.Controls.Add(Me.Command5)
        Me.Command5.BackColor = System.Drawing.Color.Red
        Me.Command5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command5.Location = New System.Drawing.Point(626, 717)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(136, 30)
        Me.Command5.TabIndex = 187
        Me.Command5.Text = "Закрыть окно"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(777, 761)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Материалы и прочее"
        Me.Frame1.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        CType(Me.Text36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
