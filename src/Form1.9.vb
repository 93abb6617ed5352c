' Part of a form that collects input for a foundation calculation and builds a hardware-bound key.
' The key handler reads processor, motherboard and drive details and enables Timer1. It then waits
' until s11sys1 is non-empty, which tmr8 does after filling s11sys, shows the assembled key text
' and can save it to a .pkl file. Input and option handlers clamp values while kl is visible, then
' re-run several checkbox handlers so that dependent controls refresh; most also copy sys8 into
' sys9. Timer handlers count down the key button caption, hold a lock file open and can end the
' program.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	Public getfileOpen As System.Windows.Forms.OpenFileDialog
	Public getfileSave As System.Windows.Forms.SaveFileDialog
	''' <summary>
	''' Result of IsAdministrator from the key handler; it decides whether the status letter is "U"
	''' or "A".
	''' </summary>
	Dim b_admin As Boolean
	Public WithEvents Timer5 As System.Windows.Forms.Timer
	Public WithEvents Timer12 As System.Windows.Forms.Timer
	Public WithEvents Timer11 As System.Windows.Forms.Timer
	Public WithEvents Check24 As System.Windows.Forms.CheckBox
	Public WithEvents Text20 As System.Windows.Forms.TextBox
	Public WithEvents Check13 As System.Windows.Forms.CheckBox
	Public WithEvents Command13 As System.Windows.Forms.Button
	Public WithEvents Command16 As System.Windows.Forms.Button
	Public WithEvents Text16 As System.Windows.Forms.TextBox
	Public WithEvents Check3 As System.Windows.Forms.CheckBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents lblValue As System.Windows.Forms.Label
	''' <summary>
	''' Builds the key text in steps: a random pick from sys3, the hardware identifiers, a wait for
	''' s11sys, and an encoded copy of the literal. It shows the text, then offers to save it.
	''' </summary>
	Private Sub m_kl_ish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles m_kl_ish.Click
		Dim cl As Integer
		Dim ir, jr As Short
		Dim m As Short
		Dim obj_r
		cl = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor", False).SubKeyCount
		obj_r = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\\DESCRIPTION\\SYSTEM\\CentralProcessor\\0", False)
		Dim s_admin As String
		' "E" survives only if IsAdministrator raises: err_2 then resumes at label 20 and skips
		' both assignments.
		s_admin = "E"
		On Error GoTo err_2
		b_admin = IsAdministrator()
		If Not b_admin Then
			s_admin = "U"
		Else
			s_admin = "A"
		End If
		On Error GoTo 0
20:
		kl.Enabled = False
		Randomize()
		ir = Int(Len(sys3) * Rnd() + 1)
		If Len(sys3) = 0 Then
			ir = 0
			m = 0
		End If
		If ir > Len(sys3) Then ir = Len(sys3)
		If ir <> 0 Then
			m = ir
			ir = Asc(Mid(sys3, ir, 1))
		End If
		sys9 = sys8
		Dim s_mb_id As String
		Dim s_hsn As String
		Dim sn As String
		Dim sz As String
		s_mb_id = ""
		s_hsn = "*"
		sn = "*"
		sz = "*"
		If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then
			fdrv = fso.GetDrive(fso.GetDriveName(Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 2)))
		End If
		If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then
			s_mb_id = GetMotherBoardID() & GetProcessorID()
		End If
		If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then
			s_hsn = s_mb_id
			s_mb_id = ""
			' Keeps only printable ASCII codes 33 to 126, dropping spaces and control characters,
			' then wraps the result in pipes: "AB 12" becomes "|AB12|".
			For jr = 1 To Len(s_hsn)
				If Asc(Mid(s_hsn, jr, 1)) >= 33 And Asc(Mid(s_hsn, jr, 1)) <= 126 Then s_mb_id = s_mb_id & Mid(s_hsn, jr, 1)
			Next jr
			s_hsn = "|" & s_mb_id & "|"
			' Str puts a leading space before a non-negative number, so the serial text starts
			' with a space.
			sn = Str(fdrv.SerialNumber)
		End If
		sz = Str(fdrv.TotalSize)
		' The loop spins on DoEvents until something sets s11sys1; tmr8 sets it to "1" after
		' filling s11sys. kl stays disabled meanwhile, so the button cannot re-enter this handler.
		s11sys1 = ""
		Timer1.Enabled = True
		Do While s11sys1 = ""
			System.Windows.Forms.Application.DoEvents()
		Loop
		kl.Enabled = True
		Dim s_k1 As String
		Dim s_k As String
		s_k1 = s11sys
		s_k = ""
		' Shifts each character of the literal up by its 1-based position: the first by 1, the
		' second by 2, and so on.
		For jr = 1 To Len("RS_2.1.4")
			s_k = s_k & Chr(Asc(Mid("RS_2.1.4", jr, 1)) + jr)
		Next jr
		lblValue.Text = CStr(obj_r.GetValue("ProcessorNameString"))
		Dim k As String
		' k matches the message box text except for the extra "*code:" segment, and only k goes
		' into the file.
		k = "Key: RS_2.1.4* " & s_k1 & "*" & Str(m) & "*" & Str(ir + 4566) & "*" & "code:" & s_k & Chr(13) & Chr(10) & "MB+P: " & s_hsn & Chr(13) & Chr(10) & "HD(#): " & sn & Chr(13) & Chr(10) & "HD(s): " & sz & Chr(13) & Chr(10) & "HP: " & My.Application.Info.DirectoryPath & Chr(13) & Chr(10) & "pr: _" & lblValue.Text & "_" & Chr(13) & Chr(10) & "OS: " & s_os & Chr(13) & Chr(10) & "STATUS: " & s_admin
		ir = MsgBox("Key: RS_2.1.4* " & s_k1 & "*" & Str(m) & "*" & Str(ir + 4566) & Chr(13) & Chr(10) & "MB+P: " & s_hsn & Chr(13) & Chr(10) & "HD(#): " & sn & Chr(13) & Chr(10) & "HD(s): " & sz & Chr(13) & Chr(10) & "HP: " & My.Application.Info.DirectoryPath & Chr(13) & Chr(10) & "pr: _" & lblValue.Text & "_" & Chr(13) & Chr(10) & "OS: " & s_os & Chr(13) & Chr(10) & "STATUS: " & s_admin, MsgBoxStyle.Information, "Ключ")
		ir = MsgBox("Сохранить параметры ключа в файл на диск ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Параметры ключа")
		On Error GoTo err_1
		' 6 is the Yes result of MsgBox.
		If ir = 6 Then
			getfileOpen.Title = "Cохранение файла"
			getfileSave.Title = "Cохранение файла"
			getfileOpen.Filter = "Фаилы (*.pkl)|*.pkl"
			getfileSave.Filter = "Фаилы (*.pkl)|*.pkl"
			' The default name starts with the drive serial text, including the leading space from
			' Str.
			getfileOpen.FileName = sn & "_RS_2.1.4"
			getfileSave.FileName = sn & "_RS_2.1.4"
			If getfileSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
			getfileOpen.FileName = getfileSave.FileName
			Dim nf As String
			nf = getfileOpen.FileName
			' The file holds k and the processor name, then their combined length, then one number
			' per character of k. Each number is that character's code plus the code of a
			' processor-name character, cycling through the name: with a 3-character name, k uses
			' name positions 1,2,3,1,2,... An empty name makes Asc fail, and the handler jumps to
			' err_1.
			FileOpen(1, nf, OpenMode.Output)
			WriteLine(1, k)
			WriteLine(1, lblValue.Text)
			WriteLine(1, Len(k) + Len(lblValue.Text))
			jr = 1
			For ir = 1 To Len(k)
				WriteLine(1, VB6.Format(Asc(Mid(k, ir, 1)) + Asc(Mid(lblValue.Text, jr, 1)), "0"))
				jr = jr + 1
				If jr > Len(lblValue.Text) Then jr = 1
			Next ir
			FileClose(1)
		End If
		On Error GoTo 0
		Exit Sub
err_1:
		MsgBox("Ошибка записи файла.", MsgBoxStyle.Critical, "Ошибка записи")
		On Error GoTo 0
		Exit Sub
' Active only around the IsAdministrator call.
err_2:
		Resume 20
	End Sub
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Every handler does nothing unless IsActivated is True.
		If Not IsActivated Then Exit Sub
		' Option2 also calls this handler. ity 4 rejects Option1 and ity 3 requires it; each
		' change of Checked raises these handlers again. Otherwise one group of controls is
		' enabled and the other disabled, and Check5 and Check16 then refresh.
		If eventSender.Checked Then
			If ity = 4 And Option1.Checked Then
				MsgBox("Вы выбрали фундамент ленту по забивным сваям !", MsgBoxStyle.Exclamation, "Исходные данные")
				Option2.Checked = True
			ElseIf ity = 3 And Not Option1.Checked Then
				MsgBox("Вы выбрали фундамент ленту по буркам !", MsgBoxStyle.Exclamation, "Исходные данные")
				Option1.Checked = True
			ElseIf Option1.Checked Then
				Label18.Enabled = True
				Label16.Enabled = True
				Label10.Enabled = True
				Text7.Enabled = True
				Text10.Enabled = True
				Check4.Enabled = True
				Combo3.Enabled = True
				Command5.Enabled = True
				sys9 = sys8
				Check30.Enabled = True
				Check31.Enabled = True
				Label23.Enabled = True
				Text13.Enabled = True
				Check8.Enabled = True
				Label31.Enabled = False
				Text20.Enabled = False
				Check13.Enabled = False
				Command13.Enabled = False
				Label27.Enabled = False
				Text16.Enabled = False
				Check16.Enabled = False
				Command16.Enabled = False
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
			Else
				Label18.Enabled = False
				Label16.Enabled = False
				Label10.Enabled = False
				Text7.Enabled = False
				Text10.Enabled = False
				Check4.Enabled = False
				Combo3.Enabled = False
				Command5.Enabled = False
				Check30.Enabled = False
				Check31.Enabled = False
				Label23.Enabled = False
				Text13.Enabled = False
				Check8.Enabled = False
				Label31.Enabled = True
				Text20.Enabled = True
				Check13.Enabled = True
				Command13.Enabled = True
				Label27.Enabled = True
				Text16.Enabled = True
				Check16.Enabled = True
				Command16.Enabled = True
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
			End If
		End If
	End Sub
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If Not IsActivated Then Exit Sub
		If eventSender.Checked Then
			' Option1's handler reads Option1.Checked, so it serves both radio buttons; it acts
			' only for a checked sender.
			Option1_CheckedChanged(eventSender, New System.EventArgs())
			sys9 = sys8
		End If
	End Sub
	''' <summary>
	''' Option3 and Option4 refresh the same two checkboxes, Check2 and Check15.
	''' </summary>
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If Not IsActivated Then Exit Sub
		If eventSender.Checked Then
			Check2_CheckStateChanged(Check2, New System.EventArgs())
			Check15_CheckStateChanged(Check15, New System.EventArgs())
			sys9 = sys8
		End If
	End Sub
	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
		If Not IsActivated Then Exit Sub
		If eventSender.Checked Then
			Check2_CheckStateChanged(Check2, New System.EventArgs())
			Check15_CheckStateChanged(Check15, New System.EventArgs())
			sys9 = sys8
		End If
	End Sub
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If Not IsActivated Then Exit Sub
		' Caps the value at 5 while kl is visible: "7" becomes " 5". Assigning Text raises
		' TextChanged again, so the refresh calls below also run with the capped value.
		If Val(Text1.Text) > 5 And kl.Visible Then
			Text1.Text = Str(5)
			Timer3.Enabled = True
		End If
		Check29_CheckStateChanged(Check29, New System.EventArgs())
		Check32_CheckStateChanged(Check32, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check17_CheckStateChanged(Check17, New System.EventArgs())
		Check25_CheckStateChanged(Check25, New System.EventArgs())
		Check26_CheckStateChanged(Check26, New System.EventArgs())
		sys9 = sys8
	End Sub
	Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
		If Not IsActivated Then Exit Sub
		' Same cap as Text1, with a limit of 2.
		If Val(Text2.Text) > 2 And kl.Visible Then
			Text2.Text = Str(2)
			Timer3.Enabled = True
		End If
		Check3_CheckStateChanged(Check3, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check25_CheckStateChanged(Check25, New System.EventArgs())
		Check26_CheckStateChanged(Check26, New System.EventArgs())
		sys9 = sys8
	End Sub
	Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
		If Not IsActivated Then Exit Sub
		Check6_CheckStateChanged(Check6, New System.EventArgs())
		Check10_CheckStateChanged(Check10, New System.EventArgs())
		Check24_CheckStateChanged(Check24, New System.EventArgs())
		sys9 = sys8
	End Sub
	Private Sub Text32_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text32.TextChanged
		If Not IsActivated Then Exit Sub
		' When ity is above 2 the value is forced back to 0; that assignment raises this handler
		' again.
		If ity > 2 And Val(Text32.Text) > 0 Then
			MsgBox("Подушка устраивается только при ленточном фундаменте монолитном или из блоков ФБС !", MsgBoxStyle.Exclamation, "Подушка")
			Text32.Text = 0
		End If
		Check2_CheckStateChanged(Check2, New System.EventArgs())
		sys9 = sys8
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		Check25_CheckStateChanged(Check25, New System.EventArgs())
		Check26_CheckStateChanged(Check26, New System.EventArgs())
	End Sub
	Private Sub Text34_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text34.TextChanged
		If Not IsActivated Then Exit Sub
		' dvv counts TextChanged events. Each change must add exactly one character after the
		' accepted text in sys66: with sys66 "12", the third event accepts "123". Deleting,
		' pasting or emptying the box ends the program. The empty check comes first because Left
		' with length -1 would raise.
		dvv = dvv + 1
		Dim ipt As Short
		If Len(Text34.Text) = 0 Then
			ipt = MsgBox("Повторите ввод ключа после повторного запуска программы", MsgBoxStyle.Exclamation, "Ответный ключ")
			End
		End If
		If dvv <> Len(Text34.Text) Or Microsoft.VisualBasic.Left(Text34.Text, Len(Text34.Text) - 1) <> sys66 Then
			ipt = MsgBox("Повторите ввод ключа после повторного запуска программы", MsgBoxStyle.Exclamation, "Ответный ключ")
			End
		Else
			sys66 = Text34.Text
		End If
	End Sub
	Private Sub Text34_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text34.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		' Appends each typed character to sys5 and copies it to sys6. Disabling then enabling
		' Timer5 restarts its interval, so it ticks only after a pause in typing.
		sys5 = sys5 & Chr(KeyAscii)
		If sys5 = sys5 Then
			sys6 = sys5
		Else
			sys6 = sys5
		End If
		Timer5.Enabled = False
		Timer5.Enabled = True
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
		If Not IsActivated Then Exit Sub
		' Same cap as Text1, with a limit of 10.
		If Val(Text5.Text) > 10 And kl.Visible Then
			Text5.Text = Str(10)
			Timer3.Enabled = True
		End If
		Check2_CheckStateChanged(Check2, New System.EventArgs())
		Check29_CheckStateChanged(Check29, New System.EventArgs())
		sys9 = sys8
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		Check17_CheckStateChanged(Check17, New System.EventArgs())
		Check25_CheckStateChanged(Check25, New System.EventArgs())
		Check26_CheckStateChanged(Check26, New System.EventArgs())
	End Sub
	Private Sub Text7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.TextChanged
		If Not IsActivated Then Exit Sub
		Check4_CheckStateChanged(Check4, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		sys9 = sys8
	End Sub
	Private Sub Text8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.TextChanged
		If Not IsActivated Then Exit Sub
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		sys9 = sys8
	End Sub
	Private Sub Text9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.TextChanged
		If Not IsActivated Then Exit Sub
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		Check16_CheckStateChanged(Check16, New System.EventArgs())
		sys9 = sys8
	End Sub
	Private Sub Timer10_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer10.Tick
		' Each tick shows dott in the kl caption and decrements it. At 0 the timer stops, the
		' caption resets and Frame2 is enabled again.
		If dott = 0 Then
			Timer10.Enabled = False
			kl.Text = "Ключ"
			Frame2.Enabled = True
		Else
			kl.Text = "Ключ" & " " & ("(" & Str(dott) & " )")
			dott = dott - 1
		End If
	End Sub
	Private Sub tmr8()
		' Formats dsys*2+345963 and reverses the middle, keeping the first two and last two
		' digits. With dsys 100, 346163 becomes "34" & "16" & "63" = "341663".
		s11sys = VB6.Format(dsys * 2 + 345763 + 200, "0")
		' Setting s11sys1 releases the wait loop in the key handler.
		s11sys1 = "1"
		Dim sss As String
		Dim jjj As Short
		sss = Microsoft.VisualBasic.Left(s11sys, 2)
		For jjj = Len(s11sys) - 2 To 3 Step -1
			sss = sss & Mid(s11sys, jjj, 1)
		Next jjj
		s11sys = sss & Microsoft.VisualBasic.Right(s11sys, 2)
	End Sub
	Private Sub Timer11_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer11.Tick
		' Runs once. It opens the zag file in stempdir_ as file 11 with LockWrite and leaves it
		' open. If the open fails, for example because another process holds the write lock,
		' Timer12 ends the program.
		Timer11.Enabled = False
		On Error GoTo err_1
		FileOpen(11, stempdir_ & "zag", OpenMode.Output, , OpenShare.LockWrite)
		Exit Sub
err_1:
		Timer12.Enabled = True
	End Sub
	Private Sub Timer12_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer12.Tick
		' Closes Form2, then End stops the whole process.
		sys9 = sys8
		Form2.Close()
		End
	End Sub
End Class
