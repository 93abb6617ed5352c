<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
	Public WithEvents t1 As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.t1 = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		Me.t1.BackColor = System.Drawing.Color.White
		Me.t1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.t1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.t1.Multiline = True
		Me.t1.Name = "t1"
		Me.t1.ReadOnly = True
		Me.t1.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.t1.TabIndex = 0
		Me.t1.WordWrap = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(640, 600)
		Me.Controls.Add(Me.t1)
		Me.Name = "Form5"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Отчет"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
