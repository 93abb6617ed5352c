Partial Class Form16
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame12 = New System.Windows.Forms.GroupBox
		Me.Frame13 = New System.Windows.Forms.GroupBox
		Me._Text7_25 = New System.Windows.Forms.TextBox
		Me._Text7_24 = New System.Windows.Forms.TextBox
		Me._Text7_23 = New System.Windows.Forms.TextBox
		Me.Command72 = New System.Windows.Forms.Button
		Me._Text7_22 = New System.Windows.Forms.TextBox
		Me._Text7_21 = New System.Windows.Forms.TextBox
		Me._Text7_20 = New System.Windows.Forms.TextBox
		Me._Text7_19 = New System.Windows.Forms.TextBox
		Me._Text7_18 = New System.Windows.Forms.TextBox
		Me._Text37_20 = New System.Windows.Forms.TextBox
		Me._Text7_5 = New System.Windows.Forms.TextBox
		Me._Text7_4 = New System.Windows.Forms.TextBox
		Me._Text7_3 = New System.Windows.Forms.TextBox
		Me._Text7_2 = New System.Windows.Forms.TextBox
		Me._Text7_1 = New System.Windows.Forms.TextBox
		Me._Text7_0 = New System.Windows.Forms.TextBox
		Me._Text7_6 = New System.Windows.Forms.TextBox
		Me._Text7_7 = New System.Windows.Forms.TextBox
		Me._Text7_8 = New System.Windows.Forms.TextBox
		Me._Text7_9 = New System.Windows.Forms.TextBox
		Me._Text7_10 = New System.Windows.Forms.TextBox
		Me._Text7_11 = New System.Windows.Forms.TextBox
		Me._Text7_12 = New System.Windows.Forms.TextBox
		Me._Text7_13 = New System.Windows.Forms.TextBox
		Me._Text7_14 = New System.Windows.Forms.TextBox
		Me._Text7_15 = New System.Windows.Forms.TextBox
		Me._Text7_16 = New System.Windows.Forms.TextBox
		Me._Text7_17 = New System.Windows.Forms.TextBox
		Me._Text37_23 = New System.Windows.Forms.TextBox
		Me._Text37_22 = New System.Windows.Forms.TextBox
		Me._Text37_21 = New System.Windows.Forms.TextBox
		Me._Text37_19 = New System.Windows.Forms.TextBox
		Me._Text37_18 = New System.Windows.Forms.TextBox
		Me._Text37_17 = New System.Windows.Forms.TextBox
		Me._Text37_16 = New System.Windows.Forms.TextBox
		Me._Text37_15 = New System.Windows.Forms.TextBox
		Me._Text37_14 = New System.Windows.Forms.TextBox
		Me._Text37_13 = New System.Windows.Forms.TextBox
		Me._Text37_12 = New System.Windows.Forms.TextBox
		Me._Text37_11 = New System.Windows.Forms.TextBox
		Me._Text37_10 = New System.Windows.Forms.TextBox
		Me._Text37_9 = New System.Windows.Forms.TextBox
		Me._Text37_8 = New System.Windows.Forms.TextBox
		Me._Text37_7 = New System.Windows.Forms.TextBox
		Me._Text37_6 = New System.Windows.Forms.TextBox
		Me._Text37_5 = New System.Windows.Forms.TextBox
		Me._Text37_4 = New System.Windows.Forms.TextBox
		Me._Text37_3 = New System.Windows.Forms.TextBox
		Me._Text37_2 = New System.Windows.Forms.TextBox
		Me._Text37_1 = New System.Windows.Forms.TextBox
		Me._Text37_0 = New System.Windows.Forms.TextBox
		Me._Text37_26 = New System.Windows.Forms.TextBox
		Me._Text37_27 = New System.Windows.Forms.TextBox
		Me._Text37_28 = New System.Windows.Forms.TextBox
		Me._Text37_29 = New System.Windows.Forms.TextBox
		Me._Text37_30 = New System.Windows.Forms.TextBox
		Me._Text37_31 = New System.Windows.Forms.TextBox
		Me._Text37_24 = New System.Windows.Forms.TextBox
		Me._Label34_10 = New System.Windows.Forms.Label
		Me._Label34_9 = New System.Windows.Forms.Label
		Me._Label34_8 = New System.Windows.Forms.Label
		Me._Label34_7 = New System.Windows.Forms.Label
		Me._Label34_6 = New System.Windows.Forms.Label
		Me._Label34_5 = New System.Windows.Forms.Label
		Me._Label34_4 = New System.Windows.Forms.Label
		Me._Label39_3 = New System.Windows.Forms.Label
		Me._Label34_3 = New System.Windows.Forms.Label
		Me._Label36_2 = New System.Windows.Forms.Label
		Me._Label16_1 = New System.Windows.Forms.Label
		Me._Label15_1 = New System.Windows.Forms.Label
		Me._Label14_1 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me._Label17_1 = New System.Windows.Forms.Label
		Me._Label18_1 = New System.Windows.Forms.Label
		Me._Label19_1 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me._Label21_1 = New System.Windows.Forms.Label
		Me._Label22_1 = New System.Windows.Forms.Label
		Me._Label23_1 = New System.Windows.Forms.Label
		Me._Label30_2 = New System.Windows.Forms.Label
		Me._Label31_2 = New System.Windows.Forms.Label
		Me._Label32_2 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me._Label34_2 = New System.Windows.Forms.Label
		Me._Label30_1 = New System.Windows.Forms.Label
		Me._Label31_1 = New System.Windows.Forms.Label
		Me._Label32_1 = New System.Windows.Forms.Label
		Me._Label34_1 = New System.Windows.Forms.Label
		Me._Label35_1 = New System.Windows.Forms.Label
		Me._Label36_1 = New System.Windows.Forms.Label
		Me._Label37_1 = New System.Windows.Forms.Label
		Me._Label38_1 = New System.Windows.Forms.Label
		Me._Label39_1 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me._Label24_1 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Command13 = New System.Windows.Forms.Button
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me._T1_28 = New System.Windows.Forms.TextBox
		Me._T1_27 = New System.Windows.Forms.TextBox
		Me._Label30_0 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me._T1_35 = New System.Windows.Forms.TextBox
		Me._T1_26 = New System.Windows.Forms.TextBox
		Me._T1_24 = New System.Windows.Forms.TextBox
		Me._T1_25 = New System.Windows.Forms.TextBox
		Me._T1_34 = New System.Windows.Forms.TextBox
		Me._Label39_2 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me._Label26_0 = New System.Windows.Forms.Label
		Me._Label39_0 = New System.Windows.Forms.Label
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me._T1_23 = New System.Windows.Forms.TextBox
		Me._T1_22 = New System.Windows.Forms.TextBox
		Me._Label24_0 = New System.Windows.Forms.Label
		Me._Label23_0 = New System.Windows.Forms.Label
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me._T1_21 = New System.Windows.Forms.TextBox
		Me._T1_20 = New System.Windows.Forms.TextBox
		Me._Label22_0 = New System.Windows.Forms.Label
		Me._Label21_0 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me._T1_37 = New System.Windows.Forms.TextBox
		Me._T1_36 = New System.Windows.Forms.TextBox
		Me._T1_32 = New System.Windows.Forms.TextBox
		Me._T1_29 = New System.Windows.Forms.TextBox
		Me._T1_19 = New System.Windows.Forms.TextBox
		Me._T1_18 = New System.Windows.Forms.TextBox
		Me._T1_17 = New System.Windows.Forms.TextBox
		Me._T1_16 = New System.Windows.Forms.TextBox
		Me._T1_15 = New System.Windows.Forms.TextBox
		Me._T1_14 = New System.Windows.Forms.TextBox
		Me._T1_13 = New System.Windows.Forms.TextBox
		Me._T1_12 = New System.Windows.Forms.TextBox
		Me._T1_11 = New System.Windows.Forms.TextBox
		Me._T1_10 = New System.Windows.Forms.TextBox
		Me._T1_9 = New System.Windows.Forms.TextBox
		Me._T1_7 = New System.Windows.Forms.TextBox
		Me._T1_33 = New System.Windows.Forms.TextBox
		Me._T1_30 = New System.Windows.Forms.TextBox
		Me._T1_31 = New System.Windows.Forms.TextBox
		Me._Label31_5 = New System.Windows.Forms.Label
		Me._Label31_4 = New System.Windows.Forms.Label
		Me._Label13_1 = New System.Windows.Forms.Label
		Me._Label31_3 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me._Label19_0 = New System.Windows.Forms.Label
		Me._Label18_0 = New System.Windows.Forms.Label
		Me._Label17_0 = New System.Windows.Forms.Label
		Me._Label16_0 = New System.Windows.Forms.Label
		Me._Label15_0 = New System.Windows.Forms.Label
		Me._Label14_0 = New System.Windows.Forms.Label
		Me._Label13_0 = New System.Windows.Forms.Label
		Me._Label12_0 = New System.Windows.Forms.Label
		Me._Label11_0 = New System.Windows.Forms.Label
		Me._Label10_0 = New System.Windows.Forms.Label
		Me._Label8_0 = New System.Windows.Forms.Label
		Me._Label31_0 = New System.Windows.Forms.Label
		Me._Label37_0 = New System.Windows.Forms.Label
		Me._Label38_0 = New System.Windows.Forms.Label
		Me._Frame5_0 = New System.Windows.Forms.GroupBox
		Me._T1_8 = New System.Windows.Forms.TextBox
		Me._Label9_0 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me._T1_6 = New System.Windows.Forms.TextBox
		Me._T1_3 = New System.Windows.Forms.TextBox
		Me._Label7_0 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me._T1_5 = New System.Windows.Forms.TextBox
		Me._T1_4 = New System.Windows.Forms.TextBox
		Me._Label6_0 = New System.Windows.Forms.Label
		Me._Label5_0 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._T1_2 = New System.Windows.Forms.TextBox
		Me._T1_1 = New System.Windows.Forms.TextBox
		Me._T1_0 = New System.Windows.Forms.TextBox
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.Frame11 = New System.Windows.Forms.GroupBox
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me._Text1_8 = New System.Windows.Forms.TextBox
		Me._Label32_0 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me._Label34_0 = New System.Windows.Forms.Label
		Me._Label35_0 = New System.Windows.Forms.Label
		Me._Label36_0 = New System.Windows.Forms.Label
		Me.Frame5 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label22 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label24 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label26 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label30 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label31 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label32 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label34 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label35 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label36 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label37 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label38 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label39 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.T1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text37 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame12.SuspendLayout()
		Me.Frame13.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me._Frame5_0.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame11.SuspendLayout()
		CType(Me.Frame5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Frame12
		'
		Me.Frame12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame12.Controls.Add(Me.Frame13)
		Me.Frame12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame12.Location = New System.Drawing.Point(597, 3)
		Me.Frame12.Name = "Frame12"
		Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame12.Size = New System.Drawing.Size(586, 712)
		Me.Frame12.TabIndex = 88
		Me.Frame12.TabStop = False
		Me.Frame12.Text = "МАТЕРИАЛЫ и ПРОЧЕЕ"
		'
		'Frame13
		'
		Me.Frame13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame13.Controls.Add(Me._Text7_25)
		Me.Frame13.Controls.Add(Me._Text7_24)
		Me.Frame13.Controls.Add(Me._Text7_23)
		Me.Frame13.Controls.Add(Me.Command72)
		Me.Frame13.Controls.Add(Me._Text7_22)
		Me.Frame13.Controls.Add(Me._Text7_21)
		Me.Frame13.Controls.Add(Me._Text7_20)
		Me.Frame13.Controls.Add(Me._Text7_19)
		Me.Frame13.Controls.Add(Me._Text7_18)
		Me.Frame13.Controls.Add(Me._Text37_20)
		Me.Frame13.Controls.Add(Me._Text7_5)
		Me.Frame13.Controls.Add(Me._Text7_4)
		Me.Frame13.Controls.Add(Me._Text7_3)
		Me.Frame13.Controls.Add(Me._Text7_2)
		Me.Frame13.Controls.Add(Me._Text7_1)
		Me.Frame13.Controls.Add(Me._Text7_0)
		Me.Frame13.Controls.Add(Me._Text7_6)
		Me.Frame13.Controls.Add(Me._Text7_7)
		Me.Frame13.Controls.Add(Me._Text7_8)
		Me.Frame13.Controls.Add(Me._Text7_9)
		Me.Frame13.Controls.Add(Me._Text7_10)
		Me.Frame13.Controls.Add(Me._Text7_11)
		Me.Frame13.Controls.Add(Me._Text7_12)
		Me.Frame13.Controls.Add(Me._Text7_13)
		Me.Frame13.Controls.Add(Me._Text7_14)
		Me.Frame13.Controls.Add(Me._Text7_15)
		Me.Frame13.Controls.Add(Me._Text7_16)
		Me.Frame13.Controls.Add(Me._Text7_17)
		Me.Frame13.Controls.Add(Me._Text37_23)
		Me.Frame13.Controls.Add(Me._Text37_22)
		Me.Frame13.Controls.Add(Me._Text37_21)
		Me.Frame13.Controls.Add(Me._Text37_19)
		Me.Frame13.Controls.Add(Me._Text37_18)
		Me.Frame13.Controls.Add(Me._Text37_17)
		Me.Frame13.Controls.Add(Me._Text37_16)
		Me.Frame13.Controls.Add(Me._Text37_15)
		Me.Frame13.Controls.Add(Me._Text37_14)
		Me.Frame13.Controls.Add(Me._Text37_13)
		Me.Frame13.Controls.Add(Me._Text37_12)
		Me.Frame13.Controls.Add(Me._Text37_11)
		Me.Frame13.Controls.Add(Me._Text37_10)
		Me.Frame13.Controls.Add(Me._Text37_9)
		Me.Frame13.Controls.Add(Me._Text37_8)
		Me.Frame13.Controls.Add(Me._Text37_7)
		Me.Frame13.Controls.Add(Me._Text37_6)
		Me.Frame13.Controls.Add(Me._Text37_5)
		Me.Frame13.Controls.Add(Me._Text37_4)
		Me.Frame13.Controls.Add(Me._Text37_3)
		Me.Frame13.Controls.Add(Me._Text37_2)
		Me.Frame13.Controls.Add(Me._Text37_1)
		Me.Frame13.Controls.Add(Me._Text37_0)
		Me.Frame13.Controls.Add(Me._Text37_26)
		Me.Frame13.Controls.Add(Me._Text37_27)
		Me.Frame13.Controls.Add(Me._Text37_28)
		Me.Frame13.Controls.Add(Me._Text37_29)
		Me.Frame13.Controls.Add(Me._Text37_30)
		Me.Frame13.Controls.Add(Me._Text37_31)
		Me.Frame13.Controls.Add(Me._Text37_24)
		Me.Frame13.Controls.Add(Me._Label34_10)
		Me.Frame13.Controls.Add(Me._Label34_9)
		Me.Frame13.Controls.Add(Me._Label34_8)
		Me.Frame13.Controls.Add(Me._Label34_7)
		Me.Frame13.Controls.Add(Me._Label34_6)
		Me.Frame13.Controls.Add(Me._Label34_5)
		Me.Frame13.Controls.Add(Me._Label34_4)
		Me.Frame13.Controls.Add(Me._Label39_3)
		Me.Frame13.Controls.Add(Me._Label34_3)
		Me.Frame13.Controls.Add(Me._Label36_2)
		Me.Frame13.Controls.Add(Me._Label16_1)
		Me.Frame13.Controls.Add(Me._Label15_1)
		Me.Frame13.Controls.Add(Me._Label14_1)
		Me.Frame13.Controls.Add(Me._Label3_1)
		Me.Frame13.Controls.Add(Me._Label1_1)
		Me.Frame13.Controls.Add(Me.Label59)
		Me.Frame13.Controls.Add(Me._Label17_1)
		Me.Frame13.Controls.Add(Me._Label18_1)
		Me.Frame13.Controls.Add(Me._Label19_1)
		Me.Frame13.Controls.Add(Me.Label55)
		Me.Frame13.Controls.Add(Me._Label21_1)
		Me.Frame13.Controls.Add(Me._Label22_1)
		Me.Frame13.Controls.Add(Me._Label23_1)
		Me.Frame13.Controls.Add(Me._Label30_2)
		Me.Frame13.Controls.Add(Me._Label31_2)
		Me.Frame13.Controls.Add(Me._Label32_2)
		Me.Frame13.Controls.Add(Me.Label54)
		Me.Frame13.Controls.Add(Me._Label34_2)
		Me.Frame13.Controls.Add(Me._Label30_1)
		Me.Frame13.Controls.Add(Me._Label31_1)
		Me.Frame13.Controls.Add(Me._Label32_1)
		Me.Frame13.Controls.Add(Me._Label34_1)
		Me.Frame13.Controls.Add(Me._Label35_1)
		Me.Frame13.Controls.Add(Me._Label36_1)
		Me.Frame13.Controls.Add(Me._Label37_1)
		Me.Frame13.Controls.Add(Me._Label38_1)
		Me.Frame13.Controls.Add(Me._Label39_1)
		Me.Frame13.Controls.Add(Me.Label40)
		Me.Frame13.Controls.Add(Me.Label41)
		Me.Frame13.Controls.Add(Me.Label42)
		Me.Frame13.Controls.Add(Me.Label43)
		Me.Frame13.Controls.Add(Me.Label44)
		Me.Frame13.Controls.Add(Me.Label45)
		Me.Frame13.Controls.Add(Me.Label46)
		Me.Frame13.Controls.Add(Me.Label47)
		Me.Frame13.Controls.Add(Me.Label48)
		Me.Frame13.Controls.Add(Me.Label49)
		Me.Frame13.Controls.Add(Me.Label50)
		Me.Frame13.Controls.Add(Me.Label51)
		Me.Frame13.Controls.Add(Me.Label52)
		Me.Frame13.Controls.Add(Me.Label53)
		Me.Frame13.Controls.Add(Me.Label56)
		Me.Frame13.Controls.Add(Me.Label57)
		Me.Frame13.Controls.Add(Me.Label58)
		Me.Frame13.Controls.Add(Me.Label62)
		Me.Frame13.Controls.Add(Me.Label63)
		Me.Frame13.Controls.Add(Me.Label64)
		Me.Frame13.Controls.Add(Me._Label24_1)
		Me.Frame13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Frame13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame13.Location = New System.Drawing.Point(9, 18)
		Me.Frame13.Name = "Frame13"
		Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame13.Size = New System.Drawing.Size(568, 685)
		Me.Frame13.TabIndex = 89
		Me.Frame13.TabStop = False
		Me.Frame13.Text = "Материалы (цена)"
		'
		'_Text7_25
		'
		Me._Text7_25.AcceptsReturn = True
		Me._Text7_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_25, CType(25, Short))
		Me._Text7_25.Location = New System.Drawing.Point(509, 561)
		Me._Text7_25.MaxLength = 0
		Me._Text7_25.Name = "_Text7_25"
		Me._Text7_25.ReadOnly = True
		Me._Text7_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_25.Size = New System.Drawing.Size(50, 20)
		Me._Text7_25.TabIndex = 215
		Me._Text7_25.Text = "14.9"
		'
		'_Text7_24
		'
		Me._Text7_24.AcceptsReturn = True
		Me._Text7_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_24, CType(24, Short))
		Me._Text7_24.Location = New System.Drawing.Point(509, 540)
		Me._Text7_24.MaxLength = 0
		Me._Text7_24.Name = "_Text7_24"
		Me._Text7_24.ReadOnly = True
		Me._Text7_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_24.Size = New System.Drawing.Size(50, 20)
		Me._Text7_24.TabIndex = 209
		Me._Text7_24.Text = "5000"
		'
		'_Text7_23
		'
		Me._Text7_23.AcceptsReturn = True
		Me._Text7_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_23, CType(23, Short))
		Me._Text7_23.Location = New System.Drawing.Point(509, 519)
		Me._Text7_23.MaxLength = 0
		Me._Text7_23.Name = "_Text7_23"
		Me._Text7_23.ReadOnly = True
		Me._Text7_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_23.Size = New System.Drawing.Size(50, 20)
		Me._Text7_23.TabIndex = 207
		Me._Text7_23.Text = "70"
		'
		'Command72
		'
		Me.Command72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Command72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Command72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command72.Location = New System.Drawing.Point(423, 657)
		Me.Command72.Name = "Command72"
		Me.Command72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command72.Size = New System.Drawing.Size(136, 22)
		Me.Command72.TabIndex = 206
		Me.Command72.Text = "Прочие расходы"
		Me.Command72.UseVisualStyleBackColor = False
		'
		'_Text7_22
		'
		Me._Text7_22.AcceptsReturn = True
		Me._Text7_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_22, CType(22, Short))
		Me._Text7_22.Location = New System.Drawing.Point(509, 498)
		Me._Text7_22.MaxLength = 0
		Me._Text7_22.Name = "_Text7_22"
		Me._Text7_22.ReadOnly = True
		Me._Text7_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_22.Size = New System.Drawing.Size(50, 20)
		Me._Text7_22.TabIndex = 204
		Me._Text7_22.Text = "2000"
		'
		'_Text7_21
		'
		Me._Text7_21.AcceptsReturn = True
		Me._Text7_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_21, CType(21, Short))
		Me._Text7_21.Location = New System.Drawing.Point(509, 477)
		Me._Text7_21.MaxLength = 0
		Me._Text7_21.Name = "_Text7_21"
		Me._Text7_21.ReadOnly = True
		Me._Text7_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_21.Size = New System.Drawing.Size(50, 20)
		Me._Text7_21.TabIndex = 202
		Me._Text7_21.Text = "200"
		'
		'_Text7_20
		'
		Me._Text7_20.AcceptsReturn = True
		Me._Text7_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_20, CType(20, Short))
		Me._Text7_20.Location = New System.Drawing.Point(509, 456)
		Me._Text7_20.MaxLength = 0
		Me._Text7_20.Name = "_Text7_20"
		Me._Text7_20.ReadOnly = True
		Me._Text7_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_20.Size = New System.Drawing.Size(50, 20)
		Me._Text7_20.TabIndex = 200
		Me._Text7_20.Text = "2850"
		'
		'_Text7_19
		'
		Me._Text7_19.AcceptsReturn = True
		Me._Text7_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_19, CType(19, Short))
		Me._Text7_19.Location = New System.Drawing.Point(509, 435)
		Me._Text7_19.MaxLength = 0
		Me._Text7_19.Name = "_Text7_19"
		Me._Text7_19.ReadOnly = True
		Me._Text7_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_19.Size = New System.Drawing.Size(50, 20)
		Me._Text7_19.TabIndex = 198
		Me._Text7_19.Text = "3565"
		'
		'_Text7_18
		'
		Me._Text7_18.AcceptsReturn = True
		Me._Text7_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_18, CType(18, Short))
		Me._Text7_18.Location = New System.Drawing.Point(509, 414)
		Me._Text7_18.MaxLength = 0
		Me._Text7_18.Name = "_Text7_18"
		Me._Text7_18.ReadOnly = True
		Me._Text7_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_18.Size = New System.Drawing.Size(50, 20)
		Me._Text7_18.TabIndex = 195
		Me._Text7_18.Text = "1500"
		'
		'_Text37_20
		'
		Me._Text37_20.AcceptsReturn = True
		Me._Text37_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text37_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text37_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text37_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text37.SetIndex(Me._Text37_20, CType(20, Short))
		Me._Text37_20.Location = New System.Drawing.Point(509, 393)
		Me._Text37_20.MaxLength = 0
		Me._Text37_20.Name = "_Text37_20"
		Me._Text37_20.ReadOnly = True
		Me._Text37_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text37_20.Size = New System.Drawing.Size(50, 20)
		Me._Text37_20.TabIndex = 188
		Me._Text37_20.Text = "3900"
		'
		'_Text7_5
		'
		Me._Text7_5.AcceptsReturn = True
		Me._Text7_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_5, CType(5, Short))
		Me._Text7_5.Location = New System.Drawing.Point(509, 120)
		Me._Text7_5.MaxLength = 0
		Me._Text7_5.Name = "_Text7_5"
		Me._Text7_5.ReadOnly = True
		Me._Text7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_5.Size = New System.Drawing.Size(50, 20)
		Me._Text7_5.TabIndex = 167
		Me._Text7_5.Text = "16"
		'
		'_Text7_4
		'
		Me._Text7_4.AcceptsReturn = True
		Me._Text7_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_4, CType(4, Short))
		Me._Text7_4.Location = New System.Drawing.Point(509, 99)
		Me._Text7_4.MaxLength = 0
		Me._Text7_4.Name = "_Text7_4"
		Me._Text7_4.ReadOnly = True
		Me._Text7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_4.Size = New System.Drawing.Size(50, 20)
		Me._Text7_4.TabIndex = 166
		Me._Text7_4.Text = "12"
		'
		'_Text7_3
		'
		Me._Text7_3.AcceptsReturn = True
		Me._Text7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_3, CType(3, Short))
		Me._Text7_3.Location = New System.Drawing.Point(509, 78)
		Me._Text7_3.MaxLength = 0
		Me._Text7_3.Name = "_Text7_3"
		Me._Text7_3.ReadOnly = True
		Me._Text7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_3.Size = New System.Drawing.Size(50, 20)
		Me._Text7_3.TabIndex = 165
		Me._Text7_3.Text = "210"
		'
		'_Text7_2
		'
		Me._Text7_2.AcceptsReturn = True
		Me._Text7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_2, CType(2, Short))
		Me._Text7_2.Location = New System.Drawing.Point(509, 57)
		Me._Text7_2.MaxLength = 0
		Me._Text7_2.Name = "_Text7_2"
		Me._Text7_2.ReadOnly = True
		Me._Text7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_2.Size = New System.Drawing.Size(50, 20)
		Me._Text7_2.TabIndex = 164
		Me._Text7_2.Text = "2500"
		'
		'_Text7_1
		'
		Me._Text7_1.AcceptsReturn = True
		Me._Text7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_1, CType(1, Short))
		Me._Text7_1.Location = New System.Drawing.Point(509, 36)
		Me._Text7_1.MaxLength = 0
		Me._Text7_1.Name = "_Text7_1"
		Me._Text7_1.ReadOnly = True
		Me._Text7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_1.Size = New System.Drawing.Size(50, 20)
		Me._Text7_1.TabIndex = 163
		Me._Text7_1.Text = "1500"
		'
		'_Text7_0
		'
		Me._Text7_0.AcceptsReturn = True
		Me._Text7_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_0, CType(0, Short))
		Me._Text7_0.Location = New System.Drawing.Point(509, 15)
		Me._Text7_0.MaxLength = 0
		Me._Text7_0.Name = "_Text7_0"
		Me._Text7_0.ReadOnly = True
		Me._Text7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_0.Size = New System.Drawing.Size(50, 20)
		Me._Text7_0.TabIndex = 162
		Me._Text7_0.Text = "4000"
		'
		'_Text7_6
		'
		Me._Text7_6.AcceptsReturn = True
		Me._Text7_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_6, CType(6, Short))
		Me._Text7_6.Location = New System.Drawing.Point(509, 141)
		Me._Text7_6.MaxLength = 0
		Me._Text7_6.Name = "_Text7_6"
		Me._Text7_6.ReadOnly = True
		Me._Text7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_6.Size = New System.Drawing.Size(50, 20)
		Me._Text7_6.TabIndex = 161
		Me._Text7_6.Text = "340"
		'
		'_Text7_7
		'
		Me._Text7_7.AcceptsReturn = True
		Me._Text7_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_7, CType(7, Short))
		Me._Text7_7.Location = New System.Drawing.Point(509, 162)
		Me._Text7_7.MaxLength = 0
		Me._Text7_7.Name = "_Text7_7"
		Me._Text7_7.ReadOnly = True
		Me._Text7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_7.Size = New System.Drawing.Size(50, 20)
		Me._Text7_7.TabIndex = 160
		Me._Text7_7.Text = "548"
		'
		'_Text7_8
		'
		Me._Text7_8.AcceptsReturn = True
		Me._Text7_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_8, CType(8, Short))
		Me._Text7_8.Location = New System.Drawing.Point(509, 183)
		Me._Text7_8.MaxLength = 0
		Me._Text7_8.Name = "_Text7_8"
		Me._Text7_8.ReadOnly = True
		Me._Text7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_8.Size = New System.Drawing.Size(50, 20)
		Me._Text7_8.TabIndex = 159
		Me._Text7_8.Text = "420"
		'
		'_Text7_9
		'
		Me._Text7_9.AcceptsReturn = True
		Me._Text7_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_9, CType(9, Short))
		Me._Text7_9.Location = New System.Drawing.Point(509, 204)
		Me._Text7_9.MaxLength = 0
		Me._Text7_9.Name = "_Text7_9"
		Me._Text7_9.ReadOnly = True
		Me._Text7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_9.Size = New System.Drawing.Size(50, 20)
		Me._Text7_9.TabIndex = 158
		Me._Text7_9.Text = "280"
		'
		'_Text7_10
		'
		Me._Text7_10.AcceptsReturn = True
		Me._Text7_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_10, CType(10, Short))
		Me._Text7_10.Location = New System.Drawing.Point(509, 225)
		Me._Text7_10.MaxLength = 0
		Me._Text7_10.Name = "_Text7_10"
		Me._Text7_10.ReadOnly = True
		Me._Text7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_10.Size = New System.Drawing.Size(50, 20)
		Me._Text7_10.TabIndex = 157
		Me._Text7_10.Text = "230"
		'
		'_Text7_11
		'
		Me._Text7_11.AcceptsReturn = True
		Me._Text7_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_11, CType(11, Short))
		Me._Text7_11.Location = New System.Drawing.Point(509, 246)
		Me._Text7_11.MaxLength = 0
		Me._Text7_11.Name = "_Text7_11"
		Me._Text7_11.ReadOnly = True
		Me._Text7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_11.Size = New System.Drawing.Size(50, 20)
		Me._Text7_11.TabIndex = 156
		Me._Text7_11.Text = "330"
		'
		'_Text7_12
		'
		Me._Text7_12.AcceptsReturn = True
		Me._Text7_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_12, CType(12, Short))
		Me._Text7_12.Location = New System.Drawing.Point(509, 267)
		Me._Text7_12.MaxLength = 0
		Me._Text7_12.Name = "_Text7_12"
		Me._Text7_12.ReadOnly = True
		Me._Text7_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_12.Size = New System.Drawing.Size(50, 20)
		Me._Text7_12.TabIndex = 155
		Me._Text7_12.Text = "1000"
		'
		'_Text7_13
		'
		Me._Text7_13.AcceptsReturn = True
		Me._Text7_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_13, CType(13, Short))
		Me._Text7_13.Location = New System.Drawing.Point(509, 288)
		Me._Text7_13.MaxLength = 0
		Me._Text7_13.Name = "_Text7_13"
		Me._Text7_13.ReadOnly = True
		Me._Text7_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_13.Size = New System.Drawing.Size(50, 20)
		Me._Text7_13.TabIndex = 154
		Me._Text7_13.Text = "12000"
		'
		'_Text7_14
		'
		Me._Text7_14.AcceptsReturn = True
		Me._Text7_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_14, CType(14, Short))
		Me._Text7_14.Location = New System.Drawing.Point(509, 309)
		Me._Text7_14.MaxLength = 0
		Me._Text7_14.Name = "_Text7_14"
		Me._Text7_14.ReadOnly = True
		Me._Text7_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_14.Size = New System.Drawing.Size(50, 20)
		Me._Text7_14.TabIndex = 153
		Me._Text7_14.Text = "20000"
		'
		'_Text7_15
		'
		Me._Text7_15.AcceptsReturn = True
		Me._Text7_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_15, CType(15, Short))
		Me._Text7_15.Location = New System.Drawing.Point(509, 330)
		Me._Text7_15.MaxLength = 0
		Me._Text7_15.Name = "_Text7_15"
		Me._Text7_15.ReadOnly = True
		Me._Text7_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_15.Size = New System.Drawing.Size(50, 20)
		Me._Text7_15.TabIndex = 152
		Me._Text7_15.Text = "12000"
		'
		'_Text7_16
		'
		Me._Text7_16.AcceptsReturn = True
		Me._Text7_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_16, CType(16, Short))
		Me._Text7_16.Location = New System.Drawing.Point(509, 351)
		Me._Text7_16.MaxLength = 0
		Me._Text7_16.Name = "_Text7_16"
		Me._Text7_16.ReadOnly = True
		Me._Text7_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_16.Size = New System.Drawing.Size(50, 20)
		Me._Text7_16.TabIndex = 151
		Me._Text7_16.Text = "600"
		'
		'_Text7_17
		'
		Me._Text7_17.AcceptsReturn = True
		Me._Text7_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text7_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text7_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text7_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.SetIndex(Me._Text7_17, CType(17, Short))
		Me._Text7_17.Location = New System.Drawing.Point(509, 372)
		Me._Text7_17.MaxLength = 0
		Me._Text7_17.Name = "_Text7_17"
		Me._Text7_17.ReadOnly = True
		Me._Text7_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text7_17.Size = New System.Drawing.Size(50, 20)
		Me._Text7_17.TabIndex = 150
		Me._Text7_17.Text = "1000"
		'
		'_Text37_23
		'
		Me._Text37_23.AcceptsReturn = True
		Me._Text37_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text37_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text37_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text37_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text37.SetIndex(Me._Text37_23, CType(23, Short))
		Me._Text37_23.Location = New System.Drawing.Point(226, 477)
		Me._Text37_23.MaxLength = 0
		Me._Text37_23.Name = "_Text37_23"
		Me._Text37_23.ReadOnly = True
		Me._Text37_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text37_23.Size = New System.Drawing.Size(50, 20)
		Me._Text37_23.TabIndex = 119
		Me._Text37_23.Text = "100"
		'
		'_Text37_22
		'
		Me._Text37_22.AcceptsReturn = True
		Me._Text37_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text37_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text37_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text37_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text37.SetIndex(Me._Text37_22, CType(22, Short))
		Me._Text37_22.Location = New System.Drawing.Point(226, 330)
		Me._Text37_22.MaxLength = 0
		Me._Text37_22.Name = "_Text37_22"
		Me._Text37_22.ReadOnly = True
		Me._Text37_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text37_22.Size = New System.Drawing.Size(50, 20)
		Me._Text37_22.TabIndex = 118
		Me._Text37_22.Text = "2000"
		'
		'_Text37_21
		'
		Me._Text37_21.AcceptsReturn = True
		Me._Text37_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text37_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text37_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text37_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text37.SetIndex(Me._Text37_21, CType(21, Short))
		Me._Text37_21.Location = New System.Drawing.Point(226, 456)
		Me._Text37_21.MaxLength = 0
		Me._Text37_21.Name = "_Text37_21"
		Me._Text37_21.ReadOnly = True
		Me._Text37_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text37_21.Size = New System.Drawing.Size(50, 20)
		Me._Text37_21.TabIndex = 117
		Me._Text37_21.Text = "1200"
		'
		'_Text37_19
		'
		Me._Text37_19.AcceptsReturn = True
		Me._Text37_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text37_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text37_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me._Text37_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text37.SetIndex(Me._Text37_19, CType(19, Short))
		Me._Text37_19.Location = New System.Drawing.Point(226, 435)
		Me._Text37_19.MaxLength = 0
		Me._Text37_19.Name = "_Text37_19"
		Me._Text37_19.ReadOnly = True
		Me._Text37_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text37_19.Size = New System.Drawing.Size(50, 20)
		Me._Text37_19.TabIndex = 116
		Me._Text37_19.Text = "2000"
		'
		'_Text37_18
		'
		Me._Text37_18.AcceptsReturn = True
		Me._Text37_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Text37_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text37_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region
End Class
