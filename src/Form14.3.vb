' Collects unit prices and quantities per material. Each check box switches a field between an
' automatic value and manual entry reset to "0"; automatic values are copied from Form16 or Form17
' or come from a calculation routine. Check36 drives the price boxes in Text7 and Text39, and
' Check37 drives the quantity boxes in Text36. The bulk buttons flip whole ranges of these check
' boxes, so every change still runs through the per-box handlers. Every change handler waits until
' IsActivated is set on activation and also does nothing while FreeFile returns 2. The text boxes
' turn a typed comma into a dot, the other buttons show help text or open a supplier's site, and
' closing normally hides the form and hands focus back to Form12.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form14
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Check box indices map to target boxes as follows. Indices 29 and 30 drive Text7 items 24 and
	''' 25, and indices 24 to 28 drive Text39 with values from Form17. Every other index drives the
	''' Text7 item of the same number with values from Form16. Checked means the copied value is
	''' shown read-only; unchecked means the box is reset to "0" and opened for editing.
	''' </summary>
	Private Sub Check36_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check36.CheckStateChanged
		' Ignores state changes made before the form has been activated, since IsActivated only
		' becomes True in Form14_Activated.
		If Not IsActivated Then Exit Sub
		Dim Index As Short = Check36.GetIndex(eventSender)
		' FreeFile returns the lowest unused file number, so a result of 2 means file number 1 is
		' currently open; in that case the handler changes nothing.
		If FreeFile = 2 Then Exit Sub
		If Index = 29 Then
			' The value is copied and locked first, then overwritten with "0" and unlocked if the
			' box is unchecked, so the copy survives only in the checked state. Assigning Text
			' also runs Text7_TextChanged, which turns a comma in the copied value into a dot.
			Text7.Item(24).Text = Form16.Text7.Item(24).Text
			Text7.Item(24).ReadOnly = True
			If Check36.Item(Index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Text7.Item(24).Text = "0"
				Text7.Item(24).ReadOnly = False
			End If
		ElseIf Index = 30 Then 
			Text7.Item(25).Text = Form16.Text7.Item(25).Text
			Text7.Item(25).ReadOnly = True
			If Check36.Item(Index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Text7.Item(25).Text = "0"
				Text7.Item(25).ReadOnly = False
			End If
			
		ElseIf Index < 24 Or Index > 28 Then 
			' Indices outside 24 to 28 use the same item number on both forms. For example, index
			' 7 copies Form16.Text7(7) into Text7(7).
			Text7.Item(Index).Text = Form16.Text7.Item(Index).Text
			Text7.Item(Index).ReadOnly = True
			If Check36.Item(Index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Text7.Item(Index).Text = "0"
				Text7.Item(Index).ReadOnly = False
			End If
		Else
			' Indices 24 to 28 read from Form17 instead and write into Text39.
			Text39.Item(Index).Text = Form17.Text39.Item(Index).Text
			Text39.Item(Index).ReadOnly = True
			If Check36.Item(Index).CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Text39.Item(Index).Text = "0"
				Text39.Item(Index).ReadOnly = False
			End If
			' After the new value is in place, indices 25, 27 and 28 rerun zarplata, elektro and
			' prochee respectively. Those results therefore follow both the copied value and the
			' reset "0".
			If Index = 25 Then
				zarplata()
			End If
			If Index = 27 Then
				elektro()
			End If
			If Index = 28 Then
				prochee()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Each Check37 box controls the Text36 quantity with the same index. Checking locks the box
	''' and runs the routine tied to that index; unchecking resets it to "0" and makes it editable.
	''' Some routines serve two indices: 1 and 21 share uteplkr, 13 and 18 share gazobet, and 14 and
	''' 19 share penobet.
	''' </summary>
	Private Sub Check37_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check37.CheckStateChanged
		If Not IsActivated Then Exit Sub
		Dim Index As Short = Check37.GetIndex(eventSender)
		If FreeFile = 2 Then Exit Sub
		If Check37.Item(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
			Text36.Item(Index).ReadOnly = True
			If Index = 0 Then
				plenka()
			End If
			If Index = 1 Or Index = 21 Then
				uteplkr()
			End If
			If Index = 2 Then
				dsp()
			End If
			If Index = 3 Then
				plenka1()
			End If
			If Index = 4 Then
				proflist()
			End If
			If Index = 5 Then
				csp()
			End If
			If Index = 6 Then
				dsp1()
			End If
			If Index = 7 Then
				penobeton()
			End If
			If Index = 8 Then
				fanera()
			End If
			If Index = 9 Then
				metalcher()
			End If
			If Index = 10 Then
				gibcher()
			End If
			If Index = 11 Then
				fason()
			End If
			If Index = 12 Then
				sendvichkrov()
			End If
			If Index = 13 Or Index = 18 Then
				gazobet()
			End If
			If Index = 14 Or Index = 19 Then
				penobet()
			End If
			If Index = 15 Then
				rulonka()
			End If
			If Index = 16 Then
				stupen()
			End If
			If Index = 17 Then
				plitalest()
			End If
			If Index = 20 Then
				kraskaf()
			End If
			If Index = 22 Then
				plenkav()
			End If
			
		Else
			' Writing "0" here also runs Text36_TextChanged for this index, so the dependent
			' recalculations there see the reset value.
			Text36.Item(Index).Text = "0"
			Text36.Item(Index).ReadOnly = False
		End If
		' Boxes 5 and 6 exclude each other, so checking one clears the other. That change
		' re-enters this handler for the cleared index, which resets its quantity to "0" and
		' unlocks it.
		If Index = 5 And Check37(5).CheckState = System.Windows.Forms.CheckState.Checked Then
			Check37(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		If Index = 6 And Check37(6).CheckState = System.Windows.Forms.CheckState.Checked Then
			Check37(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
	End Sub
	
	''' <summary>
	''' This and the other help buttons only show a fixed information box describing how the
	''' matching value is obtained in automatic mode; they change no state.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        MsgBox("Укажите цену на материал. При включении опции АВТО объем берется из прайса города", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        MsgBox("Задайте общий расход металлочерепицы. Автоматически принимается по площади скатной кровли, мансарды плюс 15% на обрезь.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        MsgBox("Задайте общий расход гибкой черепицы. Автоматически принимается по площади скатной кровли, мансарды", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
        MsgBox("Задайте общий расход фасонных элементов. При автоматическом подсчете принимается метровой длины для плоской кровли на 3/4 периметра крыши шириной 400мм и шириной 200мм на каждые 6м2 стеновых панелей", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
        MsgBox("Задайте общий расход сендвичпанели. Автоматически принимается по площади плоской кровли", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click
        MsgBox("Задайте общий расход рулонных материалов. При автоматическом учете расход принимается по площади плоской кровли плюс 5% на нахлест в 2 слоя.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
		Me.Close()
	End Sub
	
	Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click
        MsgBox("Задайте общий расход сборных ж/б ступеней лестниц. При автоматическом учете количества ступеней площадь маршей принимается 75% от площади лестницы", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command19.Click
        MsgBox("Задайте общий расход сборных ж/б плит площадок лестниц. При автоматическом учете площадь площадок принимается 25% от площади лестницы", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        MsgBox("Задайте общий расход утеплителя. Автоматически расход утеплителя берется по заданной площади кровли (мансарды). Для скатной кровли (утепление чердака) на 80% ее площади", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	''' <summary>
	''' Toggles Check36 items 24 to 28 as a group, keyed on item 24: if it is unchecked all five are
	''' checked, otherwise all five are cleared. Each box whose state actually changes runs
	''' Check36_CheckStateChanged, so values are copied from Form17 and the item 25, 27 and 28
	''' routines rerun.
	''' </summary>
	Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click
		Dim i As Short
		If Check36.Item(24).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			For i = 24 To 28
				Check36.Item(i).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
		Else
			For i = 24 To 28
				Check36.Item(i).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
		End If
	End Sub
	
	''' <summary>
	''' Opens the web page of the supplier selected in the Combo1 entry with the same index as the
	''' pressed button.
	''' </summary>
	Private Sub Command23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command23.Click
		Dim Index As Short = Command23.GetIndex(eventSender)
		' With no selection, a warning appears only when the list has several entries or none;
		' with exactly one entry nothing is shown.
		If Combo1.Item(Index).SelectedIndex < 0 Then
            If Combo1.Item(Index).Items.Count > 1 Then
                MsgBox("Выберите поставщика из списка", MsgBoxStyle.Exclamation, "Сайт поставщика или производителя")
            End If
            If Combo1.Item(Index).Items.Count = 0 Then
                MsgBox("Поставщики и производители по данной категории отсутствуют.", MsgBoxStyle.Exclamation, "Сайт поставщика или производителя")
            End If
		Else
			Dim s1, s2, s3 As String
			' The selected display text is matched exactly against a fixed set of supplier names
			' to choose the address stored in s3.
			Dim s As String = VB6.GetItemString(Combo1.Item(Index), Combo1.Item(Index).SelectedIndex)
			If s = "Камень-Лайф" Then
				s3 = "http://kamenlife74.ru/"
			ElseIf s = "ПКФ Орион" Then
				s3 = "http://pkforion.ru/"
			ElseIf s = "ЗЖБИ-500" Then
				s3 = "http://www.zbi-500.ru/"
			ElseIf s = "МЦОЗ" Then
				s3 = "http://mcoz.mgn.ru/"
			ElseIf s = "ООО 'Феррум'" Then
				s3 = "http://металлсбыт.рф/armatura"
			ElseIf s = "Союз ЛиБ" Then
				s3 = "http://www.souzlib.ru/"
			ElseIf s = "Mnogonado DO" Then
				s3 = "http://lumber.174.mnogonado.net/firms/?cmd=subfirm&id=502"
			ElseIf s = "Технониколь" Then
				s3 = "http://www.tstn.ru/?REGION_ID=2764"
			ElseIf s = "УралГерметик" Then
				s3 = "http://герметик-м.рф"
			ElseIf s = "ИНСИ" Then
				s3 = "http://other.gazo-beton.ru/"
			ElseIf s = "Маглин" Then
				s3 = "http://www.maglin.ru/"
			ElseIf s = "УРАЛГЛАВКЕРАМИКА" Then
				s3 = "http://www.ugk74.ru/"
			ElseIf s = "МКЗ" Then
				s3 = "http://mk-z.ru/"
			ElseIf s = "РЕВДА" Then
				s3 = "http://www.revkz.ru/"
			ElseIf s = "МагСтройБаза" Then
				s3 = "http://www.magbaza.ru/"
			ElseIf s = "Дом" Then
				s3 = "http://zbi-dom.ru/"
			ElseIf s = "Первая линия" Then
				s3 = "http://pervaya-liniya.tiu.ru/"
			ElseIf s = "Керакам" Then
				s3 = "http://www.skkm.ru"
			ElseIf s = "Монтажник" Then
				s3 = "http://montajnik.mircen.su/"
			ElseIf s = "Инкор" Then
				s3 = "http://www.inkor-mag.ru/"
			End If
			' The application folder is passed to start as the working directory of the launched
			' process.
			s2 = My.Application.Info.DirectoryPath
			' start treats the first quoted argument as a window title, so the address is written
			' twice: once as the title and once as the target handed to the system's default
			' handler. The /b switch keeps start from opening a new console window.
			s1 = "cmd /q /c start /b /d" & Chr(34) & s2 & Chr(34) & " " & Chr(34) & s3 & Chr(34) & " " & Chr(34) & s3 & Chr(34)
			
			' Shell launches cmd minimized with focus and returns without waiting for it.
			Shell(s1, AppWinStyle.MinimizedFocus)
		End If
	End Sub
	
	Private Sub Command24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command24.Click
        MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	''' <summary>
	''' Toggles Check37 items 0 to 22 together, keyed on item 0. Because boxes 5 and 6 exclude each
	''' other, "check all" does not leave both on when the handlers are active. At i = 5, checking
	''' box 5 clears box 6, which is already clear. At i = 6, checking box 6 clears box 5 through
	''' the handler, so box 6 ends checked, box 5 unchecked, and Text36(5) at "0".
	''' </summary>
	Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
		Dim i As Short
		If Check37.Item(0).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			For i = 0 To 22
				Check37.Item(i).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
		Else
			For i = 0 To 22
				Check37.Item(i).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
		End If
	End Sub
	
	Private Sub Command26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command26.Click
        MsgBox("Задайте общий расход ветрозащитной пленки. Автоматически пленка берется по площади наружных стен при навесном фасаде c 5% на нахлест.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command27_Click()
		
	End Sub
	
	Private Sub Command28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command28.Click
        MsgBox("Задайте общий расход фасадной краски. Автоматически принимается по площади наружных стен. Расход 0.3кг/м2", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
        MsgBox("Задайте общий расход утеплителя в плоской кровле. Автоматически берется по заданной площади.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        MsgBox("Задайте общий расход зашивки. Автоматически принимается по площади наружных стен и крыши мансарды", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	''' <summary>
	''' Toggles Check36 items 0 to 23 plus 29 and 30, keyed on item 0; items 24 to 28 belong to
	''' Command22.
	''' </summary>
	Private Sub Command34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command34.Click
		Dim i As Short
		If Check36.Item(0).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			For i = 0 To 23
				Check36.Item(i).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
			Check36.Item(29).CheckState = System.Windows.Forms.CheckState.Checked
			Check36.Item(30).CheckState = System.Windows.Forms.CheckState.Checked
		Else
			For i = 0 To 23
				Check36.Item(i).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
			Check36.Item(29).CheckState = System.Windows.Forms.CheckState.Unchecked
			Check36.Item(30).CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        MsgBox("Задайте общий расход гидроизоляционной пленки. Автоматически пленка берется по площади мансарды плюс 5% на нахлест. Для скатной кровли 80% от ее площади.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command44.Click
        MsgBox("Задайте общий расход пароизоляционной пленки. Автоматически принимается по площади плоской кровли (без панелей), мансарды плюс 5% на нахлест. Для скатной кровли 80% от ее площади.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        MsgBox("Задайте общий расход профлиста в кровле. Автоматически профлист берется по площади плоской кровли плюс 10% на нахлест.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        MsgBox("Задайте общий расход сборной стяжки в кровле. Автоматически принимается по площади плоской кровли по основанию из профлиста", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        MsgBox("Задайте общий расход сборной стяжки в кровле. Автоматически принимается по площади плоской кровли по основанию из профлиста", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        MsgBox("Задайте общий расход стяжки из пенобетона в кровле. Автоматически принимается по площади плоской кровли по основанию из плиты средней толщиной 100мм", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        MsgBox("Задайте общий расход фанеры. Автоматически принимается по площади скатной кровли, мансарды и только для гибкой черепицы.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
	''' <summary>
	''' Setting IsActivated here lets the check box and text box handlers start reacting to changes.
	''' </summary>
	Private Sub Form14_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		IsActivated = True
	End Sub
	
	Private Sub Form14_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
	End Sub
	
	''' <summary>
	''' Reruns dependent calculations for some quantity boxes, then normalizes the decimal separator
	''' of the edited box.
	''' </summary>
	Private Sub Text36_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text36.TextChanged
		If Not IsActivated Then Exit Sub
		Dim Index As Short = Text36.GetIndex(eventSender)
		If FreeFile = 2 Then Exit Sub
		' Indices 13 and 18 rerun gazobetkl, and 14 and 19 rerun penobetkl. Indices 12, 13, 14, 18
		' and 19 also rerun rabota_krana, so a quantity change there updates those results on
		' every keystroke.
		If Index = 13 Or Index = 18 Then
			gazobetkl()
		End If
		If Index = 14 Or Index = 19 Then
			penobetkl()
		End If
		If Index = 13 Or Index = 14 Or Index = 12 Or Index = 18 Or Index = 19 Then
			rabota_krana()
		End If
		' ss is not a local variable, so this handler and the Text7 and Text39 handlers share it.
		' Each pass reloads it before use, so re-entry does no harm.
		ss = Text36.Item(Index).Text
		Dim a As Short
		' Only the first comma is found per pass: "1,5" gives a = 2 and becomes "1" & "." & "5" =
		' "1.5". Writing Text re-enters the handler, so "1,2,3" becomes "1.2,3" and then "1.2.3",
		' and the recalculation routines run again on each pass.
		a = InStr(1, ss, ",", CompareMethod.Text)
		If a > 0 Then
			ss = VB.Left(ss, a - 1) & "." & VB.Right(ss, Len(ss) - a)
			' Replacing Text moves the caret to the start of the box. The length does not change
			' because one character replaces one, so restoring the saved position keeps the caret
			' where the user was typing.
			Dim caretPos As Integer = Text36.Item(Index).SelectionStart
			Text36.Item(Index).Text = ss
			Text36.Item(Index).SelectionStart = caretPos
		End If
	End Sub
	
	''' <summary>
	''' Performs the same comma-to-dot rewrite as Text36_TextChanged for the Text39 boxes, without
	''' any recalculation.
	''' </summary>
	Private Sub Text39_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text39.TextChanged
		If Not IsActivated Then Exit Sub
		Dim Index As Short = Text39.GetIndex(eventSender)
		If FreeFile = 2 Then Exit Sub
		ss = Text39.Item(Index).Text
		Dim a As Short
		a = InStr(1, ss, ",", CompareMethod.Text)
		If a > 0 Then
			ss = VB.Left(ss, a - 1) & "." & VB.Right(ss, Len(ss) - a)
			Dim caretPos As Integer = Text39.Item(Index).SelectionStart
			Text39.Item(Index).Text = ss
			Text39.Item(Index).SelectionStart = caretPos
		End If
	End Sub
	
	''' <summary>
	''' Performs the same comma-to-dot rewrite for the Text7 boxes. It also runs when
	''' Check36_CheckStateChanged copies a value from Form16 into a Text7 box.
	''' </summary>
	Private Sub Text7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.TextChanged
		If Not IsActivated Then Exit Sub
		Dim Index As Short = Text7.GetIndex(eventSender)
		If FreeFile = 2 Then Exit Sub
		ss = Text7.Item(Index).Text
		Dim a As Short
		a = InStr(1, ss, ",", CompareMethod.Text)
		If a > 0 Then
			ss = VB.Left(ss, a - 1) & "." & VB.Right(ss, Len(ss) - a)
			Dim caretPos As Integer = Text7.Item(Index).SelectionStart
			Text7.Item(Index).Text = ss
			Text7.Item(Index).SelectionStart = caretPos
		End If
	End Sub
	
	''' <summary>
	''' Hides the form first. Unless Form1.Text29 holds "END", the close is cancelled, so the
	''' instance stays alive but hidden, and Form12 is enabled and brought to the front. During
	''' normal use, Command17 therefore only hides this form.
	''' </summary>
	Private Sub Form14_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		Me.Visible = False
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
			Form12.Enabled = True
			Form12.Activate()
		End If
	End Sub
End Class
