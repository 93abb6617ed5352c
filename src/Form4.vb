Option Strict Off
Option Explicit On
' The company price for the zero cycle: the company's rates for the works of Form1's Text22-Text28,
' which Form1's Command8 ("Применить прайс") copies.
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form

	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		Me.Close()
	End Sub

	Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Hidden, not closed, so the rates stay for Command8.
		Me.Visible = False
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
			Form1.Enabled = True
			Form1.Activate()
		End If
	End Sub
End Class
