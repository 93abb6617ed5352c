' Declares a Windows Forms dialog's controls as public WithEvents fields so handlers can attach to
' their events by name, builds the form through InitializeComponent in the constructor, and
' releases its component container on disposal. Check boxes and text boxes share the
' Check36/Text36 naming with a numeric suffix: numbers 23 through 29 have both a check box and a
' text box, while numbers 2 through 9 have only check boxes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True for an explicit Dispose call and False during finalization, so the
		' owned components are released only in the first case, while the base cleanup below runs
		' in both.
		If Disposing Then
			' The container field can be Nothing, so it is checked before its Dispose is called.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' One ToolTip component supplies hover text for any number of controls on the form.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _Check36_28 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_27 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_26 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_25 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_24 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_23 As System.Windows.Forms.CheckBox
	Public WithEvents _Text36_28 As System.Windows.Forms.TextBox
	Public WithEvents _Text36_27 As System.Windows.Forms.TextBox
	Public WithEvents _Text36_26 As System.Windows.Forms.TextBox
	Public WithEvents _Text36_25 As System.Windows.Forms.TextBox
	Public WithEvents _Text36_24 As System.Windows.Forms.TextBox
	Public WithEvents _Text36_23 As System.Windows.Forms.TextBox
	Public WithEvents Command9 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _Text36_29 As System.Windows.Forms.TextBox
	Public WithEvents _Check36_29 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check36_2 As System.Windows.Forms.CheckBox
#End Region 
	
	''' <summary>
	''' Each new Form2 instance starts with this flag False.
	''' </summary>
	Dim IsActivated As Boolean = False
	
End Class
