Option Strict Off
Option Explicit On
' The report window: Form1's Command39 and Form7's Command64 write the report into t1.
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form

	Private Sub Form5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Hidden, not closed, so the report stays; the window that showed it is enabled again.
		Me.Visible = False
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
			If Form1.Visible Then
				Form1.Enabled = True
				Form1.Activate()
			End If
			If Form7.Visible Then
				Form7.Enabled = True
				Form7.Activate()
			End If
		End If
	End Sub
End Class
