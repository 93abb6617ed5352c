' Data-entry form for estimating the cost of building the above-ground part of a building, with
' the Text1 boxes, Option1 buttons and Check2 boxes as VB6-style control arrays addressed by
' index. Editing a Text1 field checks or unchecks the Check2 box tied to it by whether the field
' holds a positive number, then reruns the quantity routines that depend on it and rewrites a
' decimal comma as a dot. Choosing an Option1 button fills or zeroes fields on Form12, and the
' Command buttons either show a hint or open another form. Change handlers do nothing until
' IsActivated is set on first activation, and most skip work while FreeFile returns 2. Closing the
' form asks for confirmation and then ends the whole program.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Check2 boxes have their own numbering, separate from Text1. Text1_TextChanged links the two,
	''' for example Text1(8) to Check2(0) and Text1(50) to Check2(43), and also calls
	''' Check2_CheckStateChanged directly for chosen indices.
	''' </summary>
	Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	''' <summary>
	''' Option1 buttons 0 to 2 decide which Form12 Text36 field gets the computed value. Buttons 3
	''' to 10 each trigger a group of quantity routines in Option1_CheckedChanged.
	''' </summary>
	Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	''' <summary>
	''' Like the other hint buttons below, this one only shows a message box with a note on the
	''' input and copies sys8 into sys9. It changes no data.
	''' </summary>
	Private Sub Command65_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command65.Click
		MsgBox("Выберите этот пункт, при наличии навесного фасада, покраски фасада", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command66_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command66.Click
		' Opens Form10 and then disables this form, so only the newly shown form takes input.
		' Form13 and Form15 are opened the same way further down.
		Form10.Show()
		Me.Enabled = False
		sys9 = sys8
	End Sub
	
	Private Sub Command68_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command68.Click
		MsgBox("При автоматическом подсчете расхода арматуры принимается в монолитном прекрытии верхняя и нижняя сетка из арматуры 12-А-III с шагом 200х200мм", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command69_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command69.Click
		Form13.Show()
		Me.Enabled = False
		sys9 = sys8
	End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		MsgBox("Начиная от 250мм кратно 130мм", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command70_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command70.Click
		MsgBox("Задайте суммарную толщину листов гипсокартона, например при обшивки каркаса с двух сторон в один слой по 12мм суммарная толщина составит 24мм", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command71_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command71.Click
		MsgBox("Задайте материал обшивки наружных стен мансарды изнутри", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command72_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command72.Click
		Form15.Show()
		Me.Enabled = False
		sys9 = sys8
	End Sub

	
	Private Sub Command73_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command73.Click
		MsgBox("Начиная от 250мм кратно 130мм", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command74_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command74.Click
		MsgBox("Толщина стены зависит от теплотехники, сортамента изготовителя, нагрузки", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
   
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
		MsgBox("Толщина стены зависит от теплотехники, сортамента изготовителя, нагрузки", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		MsgBox("Задайте общую площадь сборных плит перекрытия", MsgBoxStyle.Information, "Исходные данные")
		sys9 = sys8
	End Sub

    ''' <summary>
    ''' IsActivated stays False until the first activation. Handlers that test it therefore ignore
    ''' control changes made while the form is being built and loaded.
    ''' </summary>
    Private Sub Form7_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        IsActivated = True
    End Sub

    Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim zap1 As Short

        ' The prompt is skipped once Form1.Text29 reads END, and the code sets that same value
        ' further down before ending the program.
        If Form1.Text29.Text <> "END" Then
            ' 36 is Yes/No buttons plus the question icon. MsgBox returns 7 when No is pressed,
            ' and that cancels the close so the form stays open.
            zap1 = MsgBox("Желаете выйти из программы ?", 36, "Завершение работы")
            If zap1 = 7 Then
                e.Cancel = 1
                Exit Sub
            End If
        End If
        sys9 = sys8

        ' After the mark is set, End stops the whole application at once, not just this form.
        Form1.Text29.Text = "END"
        sys9 = sys8

        End
    End Sub



    Private Sub Form7_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = "ZENMETRO - Расчет стоимости строительства надземной части здания - Версия RS_2.1.4"
        sys9 = sys8
    End Sub

    Private Sub Form7_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

	''' <summary>
	''' eventSender is typed Object, so eventSender.Checked is resolved at run time. That works only
	''' because Option Strict is Off.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If IsActivated = False Then Exit Sub
        If eventSender.Checked Then
            Dim Index As Short = Option1.GetIndex(eventSender)
            ' FreeFile returns the lowest unused file number, so 2 means file number 1 is open.
            ' While that is so, the handler changes nothing.
            If FreeFile() = 2 Then Exit Sub
            ' Buttons 0 and 1 mirror each other. The checked button writes length times thickness
            ' over 1000 plus 5% into one Text36 field and zeroes the other, provided the matching
            ' Check37 boxes are checked. Example: Text1(0)=120 and Text1(3)=200 give
            ' 120*200/1000*1.05 = 25.2, formatted "0" as 25.
            If Index = 0 Then
                If Form12.Check37(1).CheckState = System.Windows.Forms.CheckState.Checked Then
                    Form12.Text36(1).Text = VB6.Format(Val(Text1(0).Text) * Val(Text1(3).Text) / 1000 * 1.05, "0")
                    If Form12.Check37(0).CheckState = System.Windows.Forms.CheckState.Checked Then Form12.Text36(0).Text = "0"
                End If
            End If
            If Index = 1 Then
                If Form12.Check37(0).CheckState = System.Windows.Forms.CheckState.Checked Then
                    Form12.Text36(0).Text = VB6.Format(Val(Text1(0).Text) * Val(Text1(3).Text) / 1000 * 1.05, "0")
                    If Form12.Check37(1).CheckState = System.Windows.Forms.CheckState.Checked Then Form12.Text36(1).Text = "0"
                End If
            End If
            ' Button 2 writes no new value and zeroes both Text36 fields whose Check37 boxes are
            ' checked.
            If Index = 2 Then
                If Form12.Check37(0).CheckState = System.Windows.Forms.CheckState.Checked Then Form12.Text36(0).Text = "0"
                If Form12.Check37(1).CheckState = System.Windows.Forms.CheckState.Checked Then Form12.Text36(1).Text = "0"
            End If
            sys9 = sys8
            ' Buttons 7, 8 and 9 run the same three routines. Buttons 3 and 4 share one group, and
            ' 5, 6 and 10 share another.
            If Index = 7 Then
                rpilom()
                dsp()
                gipsa()
            End If
            If Index = 8 Then
                rpilom()
                dsp()
                gipsa()
            End If
            If Index = 9 Then
                rpilom()
                dsp()
                gipsa()
            End If
            If Index = 3 Or Index = 4 Then
                fanera()
                metalcher()
                gibcher()
            End If
            If Index = 5 Or Index = 6 Or Index = 10 Then
                rm()
                plenka()
                sendvichkrov()
                rulonka()
                proflist()
                csp()
                dsp1()
                penobeton()
            End If
        End If
	End Sub
	
	''' <summary>
	''' Runs on every edit of any Text1 box. It syncs Check2 with the fields, reruns the full set of
	''' quantity routines, then runs extra routines picked by which box changed.
	''' </summary>
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsActivated = False Then Exit Sub
        Dim Index As Short = Text1.GetIndex(eventSender)
        Dim k1 As Short
		If FreeFile() = 2 Then Exit Sub
		sys9 = sys8
		' inx2 is 1 only while this handler writes the comma-to-dot text back into the box. The
		' nested TextChanged raised by that write leaves here, which blocks endless recursion.
		If inx2 = 1 Then Exit Sub
		
		' The Option1 formula reads Text1(0) and Text1(3). When either changes, the handler is
		' rerun for whichever of buttons 0 to 2 is checked so the Form12 value follows.
		If Index = 0 Or Index = 3 Then
			If Option1(0).Checked Then Option1_CheckedChanged(Option1.Item(0), New System.EventArgs())
			If Option1(1).Checked Then Option1_CheckedChanged(Option1.Item(1), New System.EventArgs())
			If Option1(2).Checked Then Option1_CheckedChanged(Option1.Item(2), New System.EventArgs())
		End If
		If Index = 46 Or Index = 44 Then
			' Boxes 37 and 39 are refreshed only when they are already checked.
			If Check2(37).CheckState = System.Windows.Forms.CheckState.Checked Then Check2_CheckStateChanged(Check2.Item(37), New System.EventArgs())
			If Check2(39).CheckState = System.Windows.Forms.CheckState.Checked Then Check2_CheckStateChanged(Check2.Item(39), New System.EventArgs())
		End If
		
		' inx1 is 1 for the whole sync and bulk recalculation below and goes back to 0 once it
		' finishes.
		inx1 = 1
		
		' Each line checks a Check2 box when its Text1 field's Val is above 0, and unchecks it for
		' 0, empty, negative or non-numeric text. Setting CheckState raises CheckStateChanged
		' whenever the state actually changes.
		If Val(Text1(8).Text) > 0 Then Check2(0).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(12).Text) > 0 Then Check2(1).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(13).Text) > 0 Then Check2(2).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(14).Text) > 0 Then Check2(3).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(15).Text) > 0 Then Check2(4).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(16).Text) > 0 Then Check2(5).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(17).Text) > 0 Then Check2(6).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(42).Text) > 0 Then Check2(40).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(40).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(53).Text) > 0 Then Check2(44).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(22).Text) > 0 Then Check2(13).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(21).Text) > 0 Then Check2(12).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(7).Text) > 0 Then Check2(11).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(19).Text) > 0 Then Check2(10).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(18).Text) > 0 Then Check2(9).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(9).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(20).Text) > 0 Then Check2(8).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(6).Text) > 0 Then Check2(7).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(23).Text) > 0 Then Check2(14).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(24).Text) > 0 Then Check2(15).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(27).Text) > 0 Then Check2(18).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Val(Text1(28).Text) > 0 Then Check2(19).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Val(Text1(29).Text) > 0 Then Check2(20).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Val(Text1(30).Text) > 0 Then Check2(21).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked
		If Val(Text1(50).Text) > 0 Then Check2(43).CheckState = System.Windows.Forms.CheckState.Checked Else Check2(43).CheckState = System.Windows.Forms.CheckState.Unchecked
		shersht()
		chissht()
		shpakl()
		gipsnakl()
		gipsnakar()
		rshl()
		rshlp()
		rkir()
		rkib()
		rkik()
		pesok()
		cement()
		gazobet()
		penobet()
		uteplsten()
		uteplstenv()
		panel()
		gipsa()
		fasad()
		' Boxes 25 and 26 are refreshed whatever their state. Boxes 37 and 39 above are refreshed
		' only when checked.
		Check2_CheckStateChanged(Check2.Item(25), New System.EventArgs())
		Check2_CheckStateChanged(Check2.Item(26), New System.EventArgs())
		rm()
		ra()
		kraskaf()
		plenkav()
		srub()
		rabota_krana()
		inx1 = 0
		sys9 = sys8
        ' The routines from here down run after the bulk pass and depend on the edited index, so
        ' some run twice in a single edit. For example, Index 0 runs rb and then ra again.
        If Index = 47 Then ra()
        If Index = 0 Or Index = 1 Then rb()
        If Index = 2 Or Index = 0 Then ra()
        If Index = 25 Or Index = 26 Then pm()
        ' Index 4 and Index 5 set their own Check2 box (16 or 17) first and then refresh box 24.
        ' The handlers then read the new state.
        If Index = 4 Then
            If Val(Text1.Item(4).Text) > 0 Then
                Check2(16).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                Check2(16).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            Check2_CheckStateChanged(Check2.Item(24), New System.EventArgs())
            rabota_krana()
        End If
        If Index = 5 Then
            If Val(Text1.Item(5).Text) > 0 Then
                Check2(17).CheckState = System.Windows.Forms.CheckState.Checked
            Else
                Check2(17).CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            Check2_CheckStateChanged(Check2.Item(24), New System.EventArgs())
            Check2_CheckStateChanged(Check2.Item(34), New System.EventArgs())
            rb()
            ra()
        End If
		
		' A positive value in Text1(31) or Text1(32) clears box 24. Setting the field back to 0
		' does not check box 24 again.
		If Index = 31 Then
			If Val(Text1(31).Text) > 0 Then
				Check2(22).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(22).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			If Val(Text1(31).Text) > 0 Then
				Check2(24).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			rabota_krana()
		End If
		If Index = 32 Then
			If Val(Text1(32).Text) > 0 Then
				Check2(23).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(23).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			If Val(Text1(32).Text) > 0 Then
				Check2(24).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		If Index = 38 Then
			If Val(Text1(38).Text) > 0 Then
				Check2(33).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(33).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			' Check1 is a single box, not an array, and its handler is called directly after
			' Check2(33) is updated. Text1(37) and Text1(39) do the same below.
			Check1_CheckStateChanged(Check1, New System.EventArgs())
			rkir()
		End If
		
		If Index = 37 Then
			If Val(Text1(37).Text) > 0 Then
				Check2(32).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(32).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			Check1_CheckStateChanged(Check1, New System.EventArgs())
			rb()
		End If
		
		If Index = 34 Then
			If Val(Text1(34).Text) > 0 Then
				Check2(31).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(31).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			rm()
		End If
		
		If Index = 40 Then
			If Val(Text1(40).Text) > 0 Then
				Check2(35).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(35).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			rabota_krana()
		End If
		
		If Index = 39 Then
			If Val(Text1(39).Text) > 0 Then
				Check2(30).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(30).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			Check1_CheckStateChanged(Check1, New System.EventArgs())
			rb()
		End If
		
		If Index = 33 Then
			If Val(Text1(33).Text) > 0 Then
				Check2(27).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(27).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
			rm()
		End If
		
		If Index = 41 Then
			If Val(Text1(41).Text) > 0 Then
				Check2(36).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(36).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		If Index = 43 Then
			If Val(Text1(43).Text) > 0 Then
				Check2(38).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(38).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
        If Index = 52 Or Index = 51 Then
            rb()
            ra()

        End If
        If Index = 36 Then
            rabota_krana()
        End If
        ' Each of these indices reruns the same long chain of roof and sheathing routines. sys9 is
        ' refreshed after it, as it is elsewhere.
        If Index = 46 Or Index = 44 Or Index = 45 Or Index = 41 Or Index = 43 Or Index = 49 Or Index = 48 Then
            rpilom()
            plenka()
            plenka1()
            uteplkr()
            dsp()
            proflist()
            csp()
            dsp1()
            penobeton()
            fanera()
            metalcher()
            gibcher()
            gipsa()
            sendvichkrov()
            rulonka()
            rm()
            fason()
            sys9 = sys8
        End If
        ' ss is declared outside this file. Here it holds the edited text so the first comma can
        ' become a dot, because Val reads only a period as the decimal point. Example: "12,5"
        ' gives k1=3, then Left 2 "12" & "." & Right 1 "5" = "12.5". A second comma is left alone.
        ss = Text1(Index).Text
		k1 = InStr(1, ss, ",", CompareMethod.Text)
		If k1 > 0 Then
			ss = Strings.Left(ss, k1 - 1) & "." & Strings.Right(ss, Len(ss) - k1)
			' Assigning Text moves the caret to the start of the box. The caret position is saved
			' and restored so typing carries on where it was.
			Dim caretPos As Integer = Text1(Index).SelectionStart
			inx2 = 1
			' The recalculation above has already run on the comma text. The nested TextChanged
			' from this assignment exits at the inx2 check, so the dot form is used only from the
			' next edit on.
			Text1(Index).Text = ss
			Text1(Index).SelectionStart = caretPos
			inx2 = 0
		End If
	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = Text1.GetIndex(eventSender)
        ' Typing into Text1 41, 43, 35 or 36 unchecks its linked Check2 box (37, 39, 26 or 25).
        ' This runs on each key press, before the text changes.
        If Index = 41 Then Check2(37).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 43 Then Check2(39).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 35 Then Check2(26).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 36 Then Check2(25).CheckState = System.Windows.Forms.CheckState.Unchecked
		sys9 = sys8
		' KeyChar is set back to the same character, so keys pass through unchanged. A null
		' character, code 0, is swallowed by setting Handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps the modifier keys above the low 16 bits, so dividing by &H10000 moves them
		' into the low bits.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = Text1.GetIndex(eventSender)
        If FreeFile() = 2 Then Exit Sub
		sys9 = sys8
		' Text1(35) and Text1(36) set Check2 28 and 29 on key release, from the text as it stands
		' after the key.
		If Index = 35 Then
			If Val(Text1(35).Text) > 0 Then
				Check2(28).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(28).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		If Index = 36 Then
			If Val(Text1(36).Text) > 0 Then
				Check2(29).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(29).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
	End Sub
    ''' <summary>
    ''' Any edit of a Text2 box reruns the same four routines, whichever box in the array changed.
    ''' The activation and FreeFile checks still apply.
    ''' </summary>
    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        If IsActivated = False Then Exit Sub
        If FreeFile() = 2 Then Exit Sub
        sys9 = sys8
        zarplata()
        elektro()
        prochee()
        rabota_pogruz()

    End Sub
End Class
