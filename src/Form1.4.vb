Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	'Расчет НЦ
	Private Sub Command39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command39.Click
		
		' These sums are Integer, and Option Strict is Off, so each Val product is rounded to
		' whole roubles when assigned. A total above Integer.MaxValue (about 2.1 billion) throws
		' OverflowException.
		Dim summa, summa0, summa1, summa2, summa5, summa6, summa7 As Integer
		Dim dicttext As String
		Dim measure As String
		Dim ivar2 As Short
		Dim i As Short
		'Runs this procedure when the command button is pressed (name: Command39)
		If Val(Text32.Text) <> 0 And Val(Text32.Text) <= Val(Combo1.Text) And ity <= 2 Then
			' The check needs all three conditions: a non-zero Text32, a Text32 no greater than
			' Combo1, and ity of 2 or less. VB's And is not short-circuit, so all operands are
			' evaluated. The jump to exxx leaves before any shared state or report text is
			' changed.
			MsgBox("Ширина подушки должна быть больше ширины ленты! Если подушки нет, то задайте ноль.", MsgBoxStyle.Exclamation, "Исходные данные")
			GoTo exxx
		End If
		
		sys9 = sys8 'расчет объемов
		' Each CheckStateChanged handler is called directly with its own control and a new
		' EventArgs, so its code runs as if the box had changed, whether or not the user touched
		' it. The calls run in the order written here.
		Call Check2_CheckStateChanged(Check2, New System.EventArgs())
		Call Check3_CheckStateChanged(Check3, New System.EventArgs())
		Call Check4_CheckStateChanged(Check4, New System.EventArgs())
		Call Check29_CheckStateChanged(Check29, New System.EventArgs())
		Call Check30_CheckStateChanged(Check30, New System.EventArgs())
		Call Check31_CheckStateChanged(Check31, New System.EventArgs())
		Call Check32_CheckStateChanged(Check32, New System.EventArgs())
		Call Check5_CheckStateChanged(Check5, New System.EventArgs())
		Call Check6_CheckStateChanged(Check6, New System.EventArgs())
		Call Check7_CheckStateChanged(Check7, New System.EventArgs())
		Call Check8_CheckStateChanged(Check8, New System.EventArgs())
		If dsys6 <> 1 Then '6 этап расчета
			Call xxx()
		End If
		Call Check9_CheckStateChanged(Check9, New System.EventArgs())
		Call Check10_CheckStateChanged(Check10, New System.EventArgs())
' llll is the target of every backward jump below. Each jump reruns the handlers from Check12
' onward and then everything after them, including the report.
llll: Call Check12_CheckStateChanged(Check12, New System.EventArgs())
		Call Check13_CheckStateChanged(Check13, New System.EventArgs())
		Call Check14_CheckStateChanged(Check14, New System.EventArgs())
		Call Check15_CheckStateChanged(Check15, New System.EventArgs())
		Call Check16_CheckStateChanged(Check16, New System.EventArgs())
		Call Check17_CheckStateChanged(Check17, New System.EventArgs())
		' This repeats only while all four of sys1 to sys4 are empty strings. The loop ends once
		' any one of them holds text.
		If sys1 = "" And sys2 = "" And sys3 = "" And sys4 = "" Then GoTo llll
		Call Check11_CheckStateChanged(Check11, New System.EventArgs())
		Call Check18_CheckStateChanged(Check18, New System.EventArgs())
		Call Check19_CheckStateChanged(Check19, New System.EventArgs())
		Call Check20_CheckStateChanged(Check20, New System.EventArgs())
		Call Check21_CheckStateChanged(Check21, New System.EventArgs())
		Call Check22_CheckStateChanged(Check22, New System.EventArgs())
		Call Check23_CheckStateChanged(Check23, New System.EventArgs())
		Call Check24_CheckStateChanged(Check24, New System.EventArgs())
		Call Check25_CheckStateChanged(Check25, New System.EventArgs())
		Call Check26_CheckStateChanged(Check26, New System.EventArgs())
		' When dsys6 is not 1, control returns to llll. Check12 to Check17 run again, followed by
		' Check11 and Check18 to Check26.
		If dsys6 <> 1 Then GoTo llll
		
		' The text ends in " !" so the wait loop below does not end at once. The loop finishes
		' only when the last two characters become "!!". If they never do, this handler keeps
		' pumping events and never returns.
		Text29.Text = Str(ity) & "  !"
		
		' Show is modeless, so Form2 stays usable while the loop below pumps events with DoEvents.
		Form2.Show()
		Form2.Activate()
		While VB.Right(Text29.Text, 2) <> "!!"
			System.Windows.Forms.Application.DoEvents()
		End While
		' Form2 is hidden, not closed, so the quantities and prices in its Text36 array can still
		' be read for the costing below.
		Form2.Visible = False
		
		'Цена из справочников
		Form5.t1.Text = vbNewLine & " РАСЧЕТ СТОИМОСТИ СТРОИТЕЛЬСТВА НУЛЕВОГО ЦИКЛА" & vbNewLine
		' The report is built as one string in Form5.t1. The assignment above replaces any earlier
		' text, and every later section only appends to it.
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		' A CheckState of 1 means Checked, so earthworks are costed and listed only when Check1 is
		' ticked.
		If Check1.CheckState = 1 Then 'земляные работы
			Form5.t1.Text = Form5.t1.Text & vbNewLine & " Земляные работы:" & vbNewLine
			Form5.t1.Text = Form5.t1.Text & vbNewLine & " Разработка грунта................" & Str(Val(Text3.Text)) & " м3" & vbNewLine
			Form5.t1.Text = Form5.t1.Text & " Вывоз грунта......................." & Str(Val(Text15.Text)) & " м3" & vbNewLine
			' The printed figure and the summa term come from the same Val product. The report
			' rounds through Format, and summa rounds on Integer assignment. For example, 150 ×
			' 12.5 = 1875 in both.
			Form5.t1.Text = Form5.t1.Text & " Работа экскаватора.............." & VB6.Format(Val(Text12.Text) * Val(Text11.Text), "##,##0") & " руб" & vbNewLine
			summa = Val(Text12.Text) * Val(Text11.Text)
			Form5.t1.Text = Form5.t1.Text & " Вывоз грунта ......................" & VB6.Format(Val(Text14.Text) * Val(Text15.Text), "##,##0") & " руб" & vbNewLine
			summa = summa + (Val(Text14.Text) * Val(Text15.Text))
			' Option1 prices drilling by the count in Text9. Option2 uses the same Text9 count as
			' piles under Materials.
			If Frame12.Enabled And Option1.Checked = True Then
				Form5.t1.Text = Form5.t1.Text & " Работа бурмашины .............." & VB6.Format(Val(Text13.Text) * Val(Text9.Text), "##,##0") & " руб" & vbNewLine
				summa = summa + (Val(Text13.Text) * Val(Text9.Text))
			End If
			' summa0 keeps the earthworks subtotal for the summary block. summa goes on to become
			' the grand total at the end.
			summa0 = summa
			Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		End If
		'---Материалы---
		If dsys5 <> 5 Then GoTo llll
		Form5.t1.Text = Form5.t1.Text & vbNewLine & " Материалы:" & vbNewLine & vbNewLine
		' summa2 is the materials subtotal. It is also the base for the transport and waste
		' percentages under other expenses.
		summa2 = 0
		' The loop covers indices 0–9 and then 29 only. At i = 10 it jumps to 29, runs that body
		' once, and Next moves past the end. Indices 16 and 17 are left for the pile and beam
		' prices, and 23–28 for the other expenses.
		For i = 0 To 29
			If i = 10 Then i = 29
			' This shift finds the price cell for each quantity cell: i 0–5 uses price i+10
			' (10–15), i 6–9 uses i+12 (18–21), and i = 29 uses 22.
			If i < 6 Then ivar2 = 0
			If i > 5 Then ivar2 = 2
			If i = 29 Then ivar2 = -17
			' A blank, zero or non-numeric quantity gives Val = 0, so that material gets no line
			' and no cost.
			If Val(Form2.Text36(i).Text) > 0 Then
				' Quantity times its price cell. For example, at i = 6, ivar2 is 2, so the price
				' comes from Text36(18). A quantity of 3 at 5000 gives summa1 = 15000.
				summa1 = Val(Form2.Text36(i).Text) * Val(Form2.Text36((i + 10 + ivar2)).Text)
				Select Case i
					Case 0
						dicttext = " Щебень........................................"
						measure = "(м3) - "
					Case 1
						dicttext = " Бетон......................................."
						measure = "(м3) - "
					Case 2
						dicttext = " Песок............................................"
						measure = "(м3) - "
					Case 3
						dicttext = " Цемент........................................."
						measure = "(т) - "
					Case 4
						dicttext = " Вода............................................."
						measure = "(м3) - "
					Case 5
						dicttext = " Арматура.................................."
						measure = "(кг) - "
						' The quantity is in kg, so the product is divided by 1000, as if the
						' price were per 1000 kg. The result is rounded into the Integer.
						summa1 = summa1 / 1000
					Case 6
						dicttext = " Доска (40мм)..........................."
						measure = "(м3) - "
					Case 7
						dicttext = " Блоки ФБС................................."
						measure = "(м3) - "
					Case 8
						dicttext = " Рулон. гидроизоляция.............."
						measure = "(м2) - "
					Case 9
						dicttext = " Битум......................................."
						measure = "(кг) - "
					Case 29
						dicttext = " Сбор.подушка (L=2.4м)............."
						measure = "(шт) - "
				End Select
				' The raw quantity text is printed as typed, while the cost uses its Val.
				Form5.t1.Text = Form5.t1.Text & dicttext & Form2.Text36(i).Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
				' Only materials with a positive quantity reach this line, so summa2 holds the sum
				' of the listed lines only.
				summa2 = summa2 + summa1
			End If
		Next i
		' Piles are costed from the Text9 count times the price in Text36(16). This happens only
		' when Frame12 is enabled and Option2 is chosen.
		If Frame12.Enabled And Option2.Checked = True Then
			summa1 = Val(Text9.Text) * Val(Form2.Text36(16).Text)
			dicttext = " Сваи............................................."
			measure = "(шт) - "
			Form5.t1.Text = Form5.t1.Text & dicttext & Text9.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa2 = summa2 + summa1
		End If
		' Foundation beams use the Text8 count times the price in Text36(17), and only when
		' Frame13 is enabled.
		If Frame13.Enabled Then
			summa1 = Val(Text8.Text) * Val(Form2.Text36(17).Text)
			dicttext = " Фундам. балки ........................"
			measure = "(шт) - "
			Form5.t1.Text = Form5.t1.Text & dicttext & Text8.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa2 = summa2 + summa1
		End If
		' And binds before Or. The jump therefore happens when dsys4 is not 4, or when dsys7 is
		' not 4 and the minute part of ttime differs from the current minute by more than 2.
		If dsys4 <> 4 Or dsys7 <> 4 And Math.Abs(Minute(ttime) - Minute(TimeOfDay)) > 2 Then GoTo llll
		'Работы
		summa5 = 0
		' Each labour line multiplies a rate field by a quantity. That quantity is either typed on
		' this form or reused from Form2.
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & vbNewLine & " Работа:" & vbNewLine & vbNewLine
		summa1 = Val(Text28.Text) * Val(Text30.Text)
		dicttext = " Разраб. грунта вручную ..................."
		measure = "(м3) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Text30.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		summa1 = Val(Text27.Text) * Val(Text31.Text)
		dicttext = " Уплотнение грунта............................"
		measure = "(м2) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Text31.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		summa1 = Val(Text26.Text) * Val(Text33.Text)
		dicttext = " Устройство подготовки......................"
		measure = "(м2) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Text33.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		' The monolith labour uses the same concrete volume, Text36(1), that was priced under
		' Materials.
		summa1 = Val(Text25.Text) * Val(Form2.Text36(1).Text)
		dicttext = " Устройство ж/б монолита.................."
		measure = "(м3) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Form2.Text36(1).Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		' Beams (Text8) are mounted only where they are priced, under isolated foundations (Frame13).
		summa1 = Val(Text24.Text) * (Val(Form2.Text36(7).Text) / 2.4 / 0.36 + Val(Form2.Text36(29).Text) + IIf(Frame13.Enabled, Val(Text8.Text), 0))
		dicttext = " Монтаж сборных элементов............"
		measure = "(шт) - "
		' The printed count repeats the formula above, and Format "0" rounds it to a whole number.
		' For example, 8.64 m3 of blocks gives 8.64 / 2.4 / 0.36 = 10 pieces. With 4 cushions and
		' no beams, the count is 14.
		Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(Val(Form2.Text36(7).Text) / 2.4 / 0.36 + Val(Form2.Text36(29).Text) + IIf(Frame13.Enabled, Val(Text8.Text), 0), "0") & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		' Bitumen area is its mass in kg divided by 1.25. For example, 250 kg gives 200 m2.
		' Evaluation runs left to right: the rate times the kilograms, then the division by 1.25.
		summa1 = Val(Text23.Text) * Val(Form2.Text36(9).Text) / 1.25
		dicttext = " Обмазка битумом.............................."
		measure = "(м2) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(Val(Form2.Text36(9).Text) / 1.25, "0") & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		summa1 = Val(Text22.Text) * Val(Form2.Text36(8).Text)
		dicttext = " Наплавляемая гидроизоляция........."
		measure = "(м2) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Form2.Text36(8).Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa5 = summa5 + summa1
		' summa6 collects the machine costs. Each line is an hourly rate times the hours entered.
		summa6 = 0
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & vbNewLine & " Машины и механизмы:" & vbNewLine & vbNewLine
		summa1 = Val(Text21.Text) * Val(Text18.Text)
		dicttext = " Кран................."
		measure = "(ч) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Text18.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa6 = summa6 + summa1
		summa1 = Val(Text20.Text) * Val(Text16.Text)
		dicttext = " Копер................"
		measure = "(ч) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Text16.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa6 = summa6 + summa1
		summa1 = Val(Text19.Text) * Val(Text17.Text)
		dicttext = " Погрузчик........."
		measure = "(ч) - "
		Form5.t1.Text = Form5.t1.Text & dicttext & Text17.Text & measure & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
		summa6 = summa6 + summa1
		' The jump back needs two things. First, at least one size field must exceed its bound
		' (Text5 > 10, Combo1 > 400, Combo2 > 500, Text1 > 5 or Text2 > 2). Second, dsyss must not
		' be within 1 of Val(sys99).
		If (Val(Text5.Text) > 10 Or Val(Combo1.Text) > 400 Or Val(Combo2.Text) > 500 Or Val(Text1.Text) > 5 Or Val(Text2.Text) > 2) And (dsyss <> Val(sys99) And dsyss + 1 <> Val(sys99) And dsyss - 1 <> Val(sys99)) Then GoTo llll
		' summa7 collects the other expenses. Text36(23), (25), (27) and (28) are flat amounts,
		' while transport and waste are percentages of summa2.
		summa7 = 0
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & vbNewLine & " Прочие расходы:" & vbNewLine & vbNewLine
		summa1 = Val(Form2.Text36(23).Text)
		' A zero amount is left out of the report.
		If summa1 <> 0 Then
			dicttext = " Водопонижение..........................."
			Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa7 = summa7 + summa1
		End If
		' Waste removal is Text36(26) percent of materials, then Text36(24) percent of that. For
		' example, with materials at 200000, 5 and 10 give 200000 × 5 / 100 = 10000, and 10000 ×
		' 10 / 100 = 1000.
		summa1 = Val(Form2.Text36(26).Text) * summa2 / 100 * Val(Form2.Text36(24).Text) / 100
		If summa1 <> 0 Then
			dicttext = " Вывоз мусора.............................."
			Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa7 = summa7 + summa1
		End If
		summa1 = Val(Form2.Text36(25).Text)
		If summa1 <> 0 Then
			dicttext = " Зарплата прораба......................."
			Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa7 = summa7 + summa1
		End If
		' Transport is Text36(26) percent of summa2. This is the same figure the waste line takes
		' its percentage from. For example, 5% of 200000 is 10000.
		summa1 = Val(Form2.Text36(26).Text) * summa2 / 100
		If summa1 <> 0 Then
			dicttext = " Транспортные расходы............."
			Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa7 = summa7 + summa1
		End If
		summa1 = Val(Form2.Text36(27).Text)
		If summa1 <> 0 Then
			dicttext = " Электроэнергия..........................."
			Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa7 = summa7 + summa1
		End If
		summa1 = Val(Form2.Text36(28).Text)
		If summa1 <> 0 Then
			dicttext = " Прочее............................................."
			Form5.t1.Text = Form5.t1.Text & dicttext & VB6.Format(summa1, "##,##0") & " руб" & vbNewLine
			summa7 = summa7 + summa1
		End If
		' summa still holds the earthworks subtotal, or 0 when Check1 was unticked, so this line
		' forms the grand total of all five sections.
		summa = summa + summa2 + summa5 + summa6 + summa7
		' The label shows the total in thousands of roubles. For example, 1,234,567 is shown as
		' 1,235.
		Label43.Text = VB6.Format((summa / 1000), "##,##0")
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & vbNewLine & " ВСЕГО:" & vbNewLine
		' This line prints 0.0 when earthworks are unchecked, because summa0 then stays 0.
		Form5.t1.Text = Form5.t1.Text & " Земляные работы .............." & VB6.Format(summa0 / 1000, "0.0#") & " тыс.руб" & vbNewLine
		' Each subtotal is shown in thousands with one or two decimals through "0.0#". For
		' example, 15000 prints as 15.0 and 12340 prints as 12.34.
		Form5.t1.Text = Form5.t1.Text & " Материалы ............................" & VB6.Format(summa2 / 1000, "0.0#") & " тыс.руб" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & " Работа ...................................." & VB6.Format(summa5 / 1000, "0.0#") & " тыс.руб" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & " Машины и механизмы ............" & VB6.Format(summa6 / 1000, "0.0#") & " тыс.руб" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & " Прочие расходы ..................." & VB6.Format(summa7 / 1000, "0.0#") & " тыс.руб" & vbNewLine
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________" & vbNewLine
		' The final total uses "##,##0", so like Label43 it is rounded to whole thousands of
		' roubles.
		Form5.t1.Text = Form5.t1.Text & vbNewLine & " ИТОГО:                       " & VB6.Format(summa / 1000, "##,##0") & " тыс.руб" & vbNewLine
' exxx is reached by the validation jump at the top and by the normal path falling through. Both
' simply leave the handler.
exxx:
		Exit Sub
	End Sub

End Class
