Partial Class Form7
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsActivated = False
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
	Public WithEvents Command38 As System.Windows.Forms.Button
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Command37 As System.Windows.Forms.Button
	Public WithEvents Command72 As System.Windows.Forms.Button
	Public WithEvents Command59 As System.Windows.Forms.Button
	Public WithEvents Command64 As System.Windows.Forms.Button
	Public WithEvents Command63 As System.Windows.Forms.Button
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Frame24 As System.Windows.Forms.GroupBox
	Public WithEvents Command62 As System.Windows.Forms.Button
	Public WithEvents Command56 As System.Windows.Forms.Button
	Public WithEvents Command71 As System.Windows.Forms.Button
	Public WithEvents _Option1_9 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_8 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_7 As System.Windows.Forms.RadioButton
	Public WithEvents Frame25 As System.Windows.Forms.GroupBox
	Public WithEvents _Option1_10 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_6 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_5 As System.Windows.Forms.RadioButton
	Public WithEvents Frame23 As System.Windows.Forms.GroupBox
	Public WithEvents _Option1_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Text1_49 As System.Windows.Forms.TextBox
	Public WithEvents Command58 As System.Windows.Forms.Button
	Public WithEvents Command57 As System.Windows.Forms.Button
	Public WithEvents _Text1_48 As System.Windows.Forms.TextBox
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Frame22 As System.Windows.Forms.GroupBox
	Public WithEvents _Text1_45 As System.Windows.Forms.TextBox
	Public WithEvents Command55 As System.Windows.Forms.Button
	Public WithEvents _Text1_44 As System.Windows.Forms.TextBox
	Public WithEvents Command54 As System.Windows.Forms.Button
	Public WithEvents Command53 As System.Windows.Forms.Button
	Public WithEvents _Text1_46 As System.Windows.Forms.TextBox
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Frame21 As System.Windows.Forms.GroupBox
	Public WithEvents Command49 As System.Windows.Forms.Button
	Public WithEvents _Check2_39 As System.Windows.Forms.CheckBox
	Public WithEvents Command51 As System.Windows.Forms.Button
	Public WithEvents _Check2_37 As System.Windows.Forms.CheckBox
	Public WithEvents Command50 As System.Windows.Forms.Button
	Public WithEvents _Check2_38 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_43 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_41 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_36 As System.Windows.Forms.CheckBox
	Public WithEvents Command48 As System.Windows.Forms.Button
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Frame20 As System.Windows.Forms.GroupBox
	Public WithEvents Frame19 As System.Windows.Forms.GroupBox
	Public WithEvents Command61 As System.Windows.Forms.Button
	Public WithEvents _Text1_47 As System.Windows.Forms.TextBox
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents Command47 As System.Windows.Forms.Button
	Public WithEvents _Check2_35 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_40 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_39 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_30 As System.Windows.Forms.CheckBox
	Public WithEvents Command42 As System.Windows.Forms.Button
	Public WithEvents _Text1_33 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_27 As System.Windows.Forms.CheckBox
	Public WithEvents Command39 As System.Windows.Forms.Button
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Frame18 As System.Windows.Forms.GroupBox
	Public WithEvents Command43 As System.Windows.Forms.Button
	Public WithEvents _Check2_31 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_34 As System.Windows.Forms.TextBox
	Public WithEvents Command44 As System.Windows.Forms.Button
	Public WithEvents _Check2_32 As System.Windows.Forms.CheckBox
	Public WithEvents _Text1_37 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_38 As System.Windows.Forms.TextBox
	Public WithEvents _Check2_33 As System.Windows.Forms.CheckBox
	Public WithEvents Command45 As System.Windows.Forms.Button
#End Region
End Class
