Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form12
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' A ticked box locks its quantity and fills it from the routine for that material; unticking
	''' sets "0" and unlocks it. Boxes 0 and 1 (щебень, скала) and 24 (профлист) are filled by
	''' Form7 itself while ticked (Option1 and Check2(34)), on its next change. 8 (вода) has no
	''' routine, so ticking only locks it. 25, the solid brick of the partitions, shares rkir with
	''' the walls, as Form14's wall and partition blocks share gazobet and penobet. While an .rss
	''' file is read (FreeFile = 2) nothing runs: the file restores the ReadOnly flags itself.
	''' </summary>
	Private Sub Check37_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check37.CheckStateChanged
		Dim Index As Short = Check37.GetIndex(eventSender)
		If FreeFile() = 2 Then Exit Sub
		If Check37(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
			Text36(Index).ReadOnly = True
			Select Case Index
				Case 2 : rb()
				Case 3 : ra()
				Case 4 : pm()
				Case 5 : rm()
				Case 6 : pesok()
				Case 7 : cement()
				Case 9 : gazobetkl()
				Case 10 : penobetkl()
				Case 11, 12 : srub()
				Case 13 : rpilom()
				Case 14 : rshl()
				Case 15, 25 : rkir()
				Case 16 : rkib()
				Case 17 : panel()
				Case 18 : uteplsten()
				Case 19 : uteplstenv()
				Case 20 : rkik()
				Case 21 : fasad()
				Case 22 : rshlp()
				Case 23 : gipsa()
				Case 29 : pesok1()
				Case 30 : smesi()
				Case 31 : shpaklsm()
			End Select
		Else
			Text36(Index).Text = "0"
			Text36(Index).ReadOnly = False
		End If
	End Sub

	''' <summary>
	''' A ticked box locks the price and copies the city price (Form16.Text37, same index);
	''' unticking sets "0" and unlocks it.
	''' </summary>
	Private Sub Check38_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check38.CheckStateChanged
		Dim Index As Short = Check38.GetIndex(eventSender)
		If FreeFile() = 2 Then Exit Sub
		If Check38(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
			Text37(Index).Text = Form16.Text37(Index).Text
			Text37(Index).ReadOnly = True
		Else
			Text37(Index).Text = "0"
			Text37(Index).ReadOnly = False
		End If
	End Sub

	' Form14 and Form16 re-enable this form when they close (Form14.3.vb, Form16.vb).
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Form14.Show()
		Me.Enabled = False
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Form16.Show()
		Me.Enabled = False
	End Sub

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Me.Close()
	End Sub

	' A comma typed as the decimal point becomes a dot, which Val reads.
	Private Sub Text36_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text36.TextChanged, Text37.TextChanged
		If FreeFile() = 2 Then Exit Sub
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
	''' The form is only hidden, so the quantities and prices stay for the report and the .rss
	''' file, and Form7 is re-enabled, unless Form1.Text29 reads "END".
	''' </summary>
	Private Sub Form12_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Me.Visible = False
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
			Form7.Enabled = True
			Form7.Activate()
		End If
	End Sub
End Class
