' Input-data form with buttons that show short notes on how figures are measured. Closing it
' usually only hides it and hands control back to Form16. The close goes through only once
' Form1.Text29 holds "END".
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Scripting
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form17
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set to True on the first Activated event and never reset in this class.
	''' </summary>
	Dim IsActivated As Boolean = False
	
	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		' Close raises FormClosing below, so this usually only hides the form.
		Me.Close()
	End Sub
	
	Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click
		' Says the value is entered per 1000 m3 of above-ground building volume.
		MsgBox("На каждые 1000м3 строительного объема надземной части здания", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click
		MsgBox("Процент от стоимости материалов", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click
		MsgBox("Процент от стоимости транспортных расходов", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command24.Click
		MsgBox("На каждые 1000м3 строительного объема надземной части здания", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	Private Sub Form17_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		IsActivated = True
	End Sub
	
	Private Sub Form17_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
	End Sub
	
	Private Sub Form17_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Hiding comes before the check, so even a cancelled close leaves the form invisible.
		Me.Visible = False
		' Any other text, including empty, cancels the close, keeping the form for reuse, and
		' re-enables Form16.
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
			Form16.Enabled = True
			Form16.Activate()
		End If
	End Sub
End Class
