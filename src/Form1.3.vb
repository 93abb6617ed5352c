' Handles the controls of a foundation cost input form. Check boxes lock a text box when ticked
' and fill it from another field or from Form3. Combo box changes pull oversize values back and
' re-run the check-box handlers so that dependent fields follow. Help buttons show fixed messages,
' and navigation buttons open other forms while disabling this one. IsActivated gates the
' handlers, and b_combo1 stops the combo handlers from re-entering. The assignment sys9 = sys8,
' made by most handlers, decides whether Command29 reads its code from sys6 or from Text34.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Gate for every change handler below: they act only while IsActivated is True, so setting
	''' controls while it is False leaves dependent fields untouched.
	''' </summary>
	Dim ity As Short
	''' <summary>
	''' Set True while a combo handler changes its own SelectedIndex, so the events that change
	''' raises exit at once instead of clamping and cascading again.
	''' </summary>
	Dim b_combo1 As Boolean
	Dim IsActivated As Boolean

	Public WithEvents Timer10 As System.Windows.Forms.Timer
	Public WithEvents Timer3 As System.Windows.Forms.Timer
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	Public WithEvents Text34 As System.Windows.Forms.TextBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Text29 As System.Windows.Forms.TextBox
	Public WithEvents Check26 As System.Windows.Forms.CheckBox
	Public WithEvents Check25 As System.Windows.Forms.CheckBox
	Public WithEvents Combo5 As System.Windows.Forms.ComboBox
	Public WithEvents Check15 As System.Windows.Forms.CheckBox
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents kl As System.Windows.Forms.Label

	Private Sub Check6_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check6.CheckStateChanged
		' When IsActivated is False, the check state still changes but Text11 keeps its
		' ReadOnly state and value.
		If Not IsActivated Then Exit Sub
		' Ticking locks Text11 and fills it from Text3; unticking only unlocks it and leaves the
		' last computed value in place.
		If Check6.CheckState = CheckState.Checked Then
			Text11.ReadOnly = True
			sys9 = sys8
			' Val reads the leading number of Text3, giving 0 for non-numeric text, and the "0"
			' format rounds to a whole number: 130 gives 5.2, shown as "5", while 138 gives 5.52,
			' shown as "6".
			Text11.Text = VB6.Format(Val(Text3.Text) / 25, "0")
		Else
			Text11.ReadOnly = False
		End If

	End Sub

	Private Sub Check7_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check7.CheckStateChanged
		If Not IsActivated Then Exit Sub
		If Check7.CheckState = CheckState.Checked Then
			Text12.ReadOnly = True
			sys9 = sys8
			' Copies Form3's Text12 only at the moment of ticking; this handler does not follow
			' later edits there.
			Text12.Text = Form3.Text12.Text
		Else
			Text12.ReadOnly = False
		End If
	End Sub

	Private Sub Check8_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check8.CheckStateChanged
		If Not IsActivated Then Exit Sub
		If Check8.CheckState = CheckState.Checked Then
			Text13.ReadOnly = True
			sys9 = sys8
			Text13.Text = Form3.Text13.Text
		Else
			Text13.ReadOnly = False
		End If
	End Sub

	Private Sub Check9_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check9.CheckStateChanged
		If Not IsActivated Then Exit Sub
		If Check9.CheckState = CheckState.Checked Then
			Text14.ReadOnly = True
			sys9 = sys8
			Text14.Text = Form3.Text14.Text
		Else
			Text14.ReadOnly = False
		End If
	End Sub

	Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
		If Not IsActivated Or b_combo1 Then Exit Sub
		' With kl shown, a value over 400 is pulled back to the second list item and Timer3 is
		' enabled. "450 mm" triggers this because Val reads 450, while "400" does not.
		If Val(Combo1.Text) > 400 And kl.Visible = True Then
			b_combo1 = True
			Combo1.SelectedIndex = 1
			Timer3.Enabled = True
		End If
		sys9 = sys8
		' The dependent check-box handlers are re-run in this fixed order so that their fields are
		' recomputed from the new combo value; each receives its own control as sender.
		Check2_CheckStateChanged(Check2, New System.EventArgs())
		Check30_CheckStateChanged(Check30, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		Check25_CheckStateChanged(Check25, New System.EventArgs())
		Check26_CheckStateChanged(Check26, New System.EventArgs())
		' Cleared only after the cascade, so any combo event raised during the clamp or the re-run
		' handlers is ignored.
		b_combo1 = False
	End Sub

	''' <summary>
	''' Same body as Combo1_TextChanged, so typing and choosing from the list run identical logic;
	''' editing only one makes the two paths diverge.
	''' </summary>
	Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		If Not IsActivated Or b_combo1 Then Exit Sub
		If Val(Combo1.Text) > 400 And kl.Visible = True Then
			b_combo1 = True
			Combo1.SelectedIndex = 1
			Timer3.Enabled = True
		End If
		sys9 = sys8
		Check2_CheckStateChanged(Check2, New System.EventArgs())
		Check30_CheckStateChanged(Check30, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		Check25_CheckStateChanged(Check25, New System.EventArgs())
		Check26_CheckStateChanged(Check26, New System.EventArgs())
		b_combo1 = False
	End Sub

	Private Sub Combo2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.TextChanged
		If Not IsActivated Or b_combo1 Then Exit Sub
		' Combo2 uses a limit of 500 and falls back to the third list item, and only Check5 and
		' Check15 are re-run. Here sys9 is set after the cascade rather than before it.
		If Val(Combo2.Text) > 500 And kl.Visible = True Then
			b_combo1 = True
			Combo2.SelectedIndex = 2
			Timer3.Enabled = True
		End If
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		sys9 = sys8
		b_combo1 = False
	End Sub

	Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
		If Not IsActivated Or b_combo1 Then Exit Sub
		If Val(Combo2.Text) > 500 And kl.Visible = True Then
			b_combo1 = True
			Combo2.SelectedIndex = 2
			Timer3.Enabled = True
		End If
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		Check15_CheckStateChanged(Check15, New System.EventArgs())
		sys9 = sys8
		b_combo1 = False
	End Sub

	Private Sub Combo3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.TextChanged
		If Not IsActivated Then Exit Sub
		' Combo3 has no b_combo1 check and no clamp; it only re-runs Check4 and Check5.
		Check4_CheckStateChanged(Check4, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		sys9 = sys8
	End Sub

	Private Sub Combo3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.SelectedIndexChanged
		If Not IsActivated Then Exit Sub
		Check4_CheckStateChanged(Check4, New System.EventArgs())
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		sys9 = sys8
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Help buttons like this one show a fixed message and then set sys9 = sys8, which makes
		' the next Command29 click read from sys6.
		MsgBox("Фундаментная лента устраивается как правило под несущие (капитальные) стены.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
		MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
		MsgBox("При включенной опции 'АВТО' стоимость работы берется из прайса города. Объем: площадь подошвы фундамента.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click
		MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
		MsgBox("При включенной опции 'АВТО' принимается монтаж одного сборного элемента за 15мин. Сборные подушки и блоки ФБС (600x600мм) принимаются длиной 2.4м.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click
		MsgBox("При включенной опции 'АВТО' время забивки одной сваи принимается 1час.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
		MsgBox("При включенной опции 'АВТО' время работы погрузчика принимается 1час на каждые 10метров длины фундамента или на 1 отдельностоящий фундамент.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click
		MsgBox("При включенной опции 'АВТО' стоимость работы берется из прайса города. Объем: площадь подошвы фундамента.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command19.Click
		' Form4 opens only when the firm combo holds exactly this one name; any other text,
		' including an empty box, shows a warning and leaves this form enabled.
		If Combo5.Text <> "СтройПример" Then
			MsgBox("Выберите фирму!", MsgBoxStyle.Exclamation, "Город")
			Exit Sub
		End If
		Form4.Show()
		' This form is disabled while Form4 is open; closing Form4 enables it again.
		Me.Enabled = False
		sys9 = sys8
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		MsgBox("При автоматическом армировании :" & vbCrLf & vbCrLf & "Для монолитной ленты принимается по низу сетка d12 с шагом 200" & vbCrLf & "Для монолитной подушки принимается по низу сетка d12 с шагом 200" & vbCrLf & "Для ленты-ростверка принимается по низу и по верху сетка d12 с шагом 100" & vbCrLf, MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click
		' Hides this form instead of closing it, so its control values survive; unlike the help
		' buttons, it does not set sys9.
		Me.Visible = False
		Form7.Visible = True
		Form7.Activate()
	End Sub

	Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click
		MsgBox("Если вы хотите, чтобы ваша фирма появился в общем списке пишите нам на mail@firm.example", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command24.Click
		MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
		s11sys = sys6
		Dim digit As Double
		Dim shifted As Double
		Dim code As String
		Dim pos As Short
		Dim shift As Short
		Dim prefix As String
		Dim decoded As String

		prefix = VB.Left(s11sys, 2)
		' Keeps the first two and last two characters of the previous sys6 and reverses everything
		' between them, so "1234567" becomes "12" + "543" + "67" = "1254367". A second click
		' restores the original, and four-character strings come back unchanged.
		For pos = Len(s11sys) - 2 To 3 Step -1
			prefix = prefix & Mid(s11sys, pos, 1)
		Next pos
		sys6 = prefix & VB.Right(s11sys, 2)
		sys5 = prefix & VB.Right(s11sys, 2)
		dott = 30
		Timer10.Enabled = True
		Frame5.Visible = False

		' Any handler here that assigns sys9 = sys8 makes this branch use the reshuffled sys6;
		' otherwise the code is what the user typed in Text34.
		If sys9 = sys8 Then
			code = sys6
		Else
			code = Text34.Text
		End If
		' An empty code leaves here only after sys6, sys5, dott, Timer10 and Frame5 have already
		' been changed.
		If code = "" Then Exit Sub
		' dsys3 gets the first digit and dsys2 the last digit before the direct Timer2_Tick call.
		' dsys2 is then overwritten with the last two digits for yyy, so reordering these lines
		' changes what each call sees.
		dsys3 = Val(VB.Left(code, 1))
		dsys2 = Val(VB.Right(code, 1))
		Timer2_Tick(Timer2, New System.EventArgs())
		dsys2 = Val(VB.Right(code, 2))
		yyy()
		shift = 0
		decoded = ""
		' Subtracts each digit's zero-based position, adding 10 when the result drops below 0. The
		' shift resets after 9, so the eleventh digit subtracts 0 again. For example, "1111111"
		' gives 1,0,9,8,7,6,5, that is "1098765"; a non-digit reads as 0 through Val.
		For pos = 1 To Len(code)
			If shift > 9 Then
				shift = 0
			End If
			digit = Val(Mid(code, pos, 1))
			shifted = digit - shift
			If shifted < 0 Then
				shifted = shifted + 10
			End If
			decoded = decoded & VB6.Format(shifted, "0")
			shift = shift + 1
		Next pos
		code = decoded
		' dsys2 becomes the decoded code without its first three characters: "1098765" leaves
		' "8765", so dsys2 = 8765.
		dsys2 = Val(VB.Right(code, Len(code) - 3))
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		MsgBox("При автоматическом армировании расход арматуры принимается 30кг/м3.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command33.Click
		' Str puts a leading space before a non-negative value, so ity = 3 shows as " 3".
		Text29.Text = Str(ity)
		Form2.Show()
		sys9 = sys8
		' Disabled after Form2 is shown, as with Command19 and Command35, so the user works in
		' Form2 while this form ignores input.
		Me.Enabled = False
	End Sub

	Private Sub Command34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command34.Click
		MsgBox("Выберите город, в котором находится место строительства.", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

	Private Sub Command35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command35.Click
		' Form3 opens only for one exact city name in Combo4. Anything else, including an empty
		' box, shows the warning and returns with this form enabled and sys9 unchanged.
		If Combo4.Text <> "Магнитогорск" Then
			MsgBox("Выберите город, в котором находится место строительства.", MsgBoxStyle.Exclamation, "Город")
			Exit Sub
		End If
		Form3.Show()
		Me.Enabled = False
		sys9 = sys8
	End Sub
End Class
