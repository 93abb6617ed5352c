Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form8
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' A ticked "Авто" box locks its field and takes the value from the city price (Form16, same
	''' index), or for the crane and loader hours from rabota_krana / rabota_pogruz; unticking sets
	''' "0" and unlocks it for typing. Ch1(0)..Ch1(40) pair with the fields in the order the .rss
	''' file writes them (Form1.7.vb): T1(0)..T1(31), T1(33), T1(34), T11(0), T11(1),
	''' Text1(0, 1, 2, 3, 8); Ch1(41)..Ch1(44) were added later with T1(32), T1(35), T1(36), T1(37).
	''' The file does not keep these ReadOnly flags, so this runs during a load as well.
	''' </summary>
	Private Sub Ch1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ch1.CheckStateChanged
		Dim Index As Short = Ch1.GetIndex(eventSender)
		Dim k As Short
		Dim t As System.Windows.Forms.TextBox
		Dim s As System.Windows.Forms.TextBox = Nothing
		If Index = 34 Or Index = 35 Then
			t = T11(Index - 34)
		ElseIf Index >= 36 And Index <= 40 Then
			k = Index - 36
			If k = 4 Then k = 8
			t = Text1(k)
			s = Form16.Text1(k)
		Else
			k = Index
			If Index = 32 Or Index = 33 Then k = Index + 1
			If Index = 41 Then k = 32
			If Index > 41 Then k = Index - 7
			t = T1(k)
			s = Form16.T1(k)
		End If
		If Ch1(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
			t.ReadOnly = True
			If Index = 34 Then rabota_krana()
			If Index = 35 Then rabota_pogruz()
			If Not s Is Nothing Then t.Text = s.Text
		Else
			t.Text = "0"
			t.ReadOnly = False
		End If
	End Sub

	' The price windows re-enable this form when they close (Form16.vb, Form9.vb).
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Form16.Show()
		Me.Enabled = False
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Form9.Show()
		Me.Enabled = False
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Me.Close()
	End Sub

	' A comma typed as the decimal point becomes a dot, which Val reads.
	Private Sub T1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles T1.TextChanged, T11.TextChanged, Text1.TextChanged
		ss = eventSender.Text
		Dim a As Short
		a = InStr(1, ss, ",", CompareMethod.Text)
		If a > 0 Then
			ss = VB.Left(ss, a - 1) & "." & VB.Right(ss, Len(ss) - a)
			Dim caretPos As Integer = eventSender.SelectionStart
			eventSender.Text = ss
			eventSender.SelectionStart = caretPos
		End If
	End Sub

	''' <summary>
	''' The form is only hidden, so the rates stay for the report and the .rss file, and Form7 is
	''' re-enabled, unless Form1.Text29 reads "END".
	''' </summary>
	Private Sub Form8_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Me.Visible = False
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
			Form7.Enabled = True
			Form7.Activate()
		End If
	End Sub
End Class
