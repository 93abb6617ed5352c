' Command67's click opens Form11, disables this form and copies sys8 into sys9.
Option Strict Off
Option Explicit On
Partial Class Form7
	Inherits System.Windows.Forms.Form
	
	Private Sub Command67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command67.Click
        My.Forms.Form11.Show()
		' Show returns immediately, so this form stays disabled until something re-enables it.
		Me.Enabled = False
		sys9 = sys8
	End Sub
    End Class
