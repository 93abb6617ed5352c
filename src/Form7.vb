' Declares the controls and working state of a Windows Forms dialog. Every control except the
' tooltip is declared WithEvents, so methods of this class can bind to their events with Handles
' clauses. Option Strict Off lets code assign a Double to a Short field without an explicit
' conversion.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Without WithEvents, no Handles clause can bind to this control's events.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
	Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
	Friend WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Friend WithEvents Command6 As System.Windows.Forms.Button
	Friend WithEvents Command5 As System.Windows.Forms.Button
	Friend WithEvents Command4 As System.Windows.Forms.Button
	Friend WithEvents Command2 As System.Windows.Forms.Button
	Friend WithEvents _Option1_2 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option1_1 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option1_0 As System.Windows.Forms.RadioButton
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
	Friend WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Friend WithEvents Command3 As System.Windows.Forms.Button
	Friend WithEvents Command1 As System.Windows.Forms.Button
	Friend WithEvents Command60 As System.Windows.Forms.Button
	Friend WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
	Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label58 As System.Windows.Forms.Label
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents Label55 As System.Windows.Forms.Label

	Dim IsActivated As Boolean

	''' <summary>
	''' The As Short applies to all three names, so each holds -32768 to 32767 and starts at 0.
	''' </summary>
	Dim inx1, inx2, inx3 As Short
	''' <summary>
	''' Under Option Strict Off, assigning this to a Short rounds ties to even, so 2.5 becomes 2,
	''' and values past 32767 throw OverflowException.
	''' </summary>
	Dim nsr As Double
End Class
