' Handles input of monolithic belt dimensions: edits to the Text1 boxes, or changing Check23,
' rerun rb, ra and rpilom, while three buttons show hints for the length, height and width.
' Handlers stay idle until the form first activates and while file number 1 is open. Closing
' usually just hides the form and returns to Form7.
Option Strict Off
Option Explicit On
Partial Friend Class Form10
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' False until first activation, so events raised while controls initialize do nothing.
	''' </summary>
	Dim IsActivated As Boolean = False
	Private Sub Check23_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check23.CheckStateChanged
		If Not IsActivated Then Return
		' FreeFile gives 2 only while file number 1 is open.
		If FreeFile() = 2 Then
			Exit Sub
		End If
        ' Raises Text1_TextChanged when the text differs, rerunning the calculation.
        Text1(2).Text = "4"
	End Sub
	
	Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
		MsgBox("Задайте общую длину монолитного пояса", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click
		MsgBox("Задайте высоту монолитного пояса", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
		MsgBox("Задайте ширину монолитного пояса", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command6_Click()

	End Sub
	
	Private Sub Form10_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.IsActivated = True
	End Sub
	
	Private Sub Form10_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
	End Sub
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If Not IsActivated Then Return
		Dim Index As Short = Text1.GetIndex(eventSender)
		If FreeFile() = 2 Then
			Exit Sub
		End If
		Call rb()
		Call ra()
        Call rpilom()
	End Sub

    Private Sub Form10_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
        ' Unless Form1.Text29 reads END, the close is cancelled and the form stays hidden.
        If Form1.Text29.Text <> "END" Then
            e.Cancel = True
            Form7.Enabled = True
            Form7.Activate()
        End If
    End Sub
End Class
