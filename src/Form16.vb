' Acts as a child window that hands control back to its caller forms. Command72 opens Form17 and
' disables this form. Closing re-enables and activates whichever of Form8 and Form12 is visible,
' unless Form1's Text29 reads "END". The other buttons only show information message boxes about
' the input data.
Partial Friend Class Form16
	Inherits System.Windows.Forms.Form
	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		Me.Close()
	End Sub
	Private Sub Command20_Click()
		MsgBox("На каждые 1000м3 строительного объема надземной части здания", MsgBoxStyle.Information, "Исходные данные")
	End Sub

	Private Sub Command21_Click()
		MsgBox("Процент от стоимости материалов", MsgBoxStyle.Information, "Исходные данные")
	End Sub

	Private Sub Command22_Click()
		MsgBox("Процент от стоимости транспортных расходов", MsgBoxStyle.Information, "Исходные данные")
	End Sub

	Private Sub Command24_Click()
		MsgBox("На каждые 1000м3 строительного объема надземной части здания", MsgBoxStyle.Information, "Исходные данные")
	End Sub

	Private Sub Command72_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command72.Click
		My.Forms.Form17.Show()
		' Disabling this form keeps input on Form17, much like a modal dialog, while Show stays
		' non-blocking; only other code can set Enabled back to True.
		Me.Enabled = False
	End Sub

	Private Sub Form16_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		IsActivated = True
	End Sub

	Private Sub Form16_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' When Form1's Text29 holds "END", the method returns early, so no parent form is
		' re-enabled or activated.
		If My.Forms.Form1.Text29.Text = "END" Then Exit Sub
		Me.Visible = False
		' Form8 and Form12 are checked separately. If both are visible, both are re-enabled and
		' Form12 is activated last, so it ends up in front.
		If My.Forms.Form8.Visible Then
			My.Forms.Form8.Enabled = True
			My.Forms.Form8.Activate()
		End If
		If My.Forms.Form12.Visible Then
			My.Forms.Form12.Enabled = True
			My.Forms.Form12.Activate()
		End If
	End Sub

End Class
