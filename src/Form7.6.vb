Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds the above-ground cost report in Form5.t1 and puts the grand total, in thousands, into
	''' Label52. Quantities and prices are read with Val from text boxes on Form12, Form14, Form15,
	''' Form8 and this form. Val gives 0 for empty or non-numeric text and stops at the first
	''' character it cannot read, so "1,5" counts as 1. A line is written only when its quantity is
	''' non-zero. An empty or zero price still writes the line, with a cost of 0.
	''' </summary>
	Private Sub Command64_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command64.Click
        ' The subtotals are Single, which holds about seven significant digits. Above 16,777,216
        ' roubles, whole roubles are no longer exact, so large estimates can be off by a few
        ' roubles.
        Dim t_m As Single
        ' Machinery subtotal. Only the crane and loader lines near the end fill it, and it joins
        ' the other three subtotals in the grand total and in Label52.
        Dim rt As Single
        ' Other-expenses subtotal. Waste removal and transport are both computed from t_m, so this
        ' can only be filled after every material line has been added.
        Dim prr1 As Single
        ' Cost of the current report line. Each block overwrites it before use, so its value means
        ' something only between that block's multiplication and the add to a subtotal that
        ' follows.
        Dim zne As Single
        ' Quantity of the current line as read by Val. For the reinforcement, cement and
        ' rolled-metal lines it holds kilograms, and only the printed and priced value is divided
        ' by 1000.
        Dim zne1 As Single

        ' Cleared before the demo check, so a blocked run shows 0 rather than the previous
        ' estimate's total.
        Label52.Text = "0"
        sys9 = sys8

        ' t_m is the materials subtotal. It feeds the materials total line, the transport and
        ' waste-removal percentages and the grand total, so each material block adds to it exactly
        ' once as it runs.
        t_m = 0

		' nsr is not declared in this method, so it keeps its value between clicks. It is zeroed
		' here and again just before rabota runs.
		nsr = 0
        rt = 0

		' This check runs after Label52 is cleared but before Form5.t1 is touched. In demo mode
		' the report box therefore keeps whatever it held before, while the total label reads 0.
		If b_demo = True Then
			MsgBox("Расчет стоимости строительства надземной части здания в деморежиме не доступен.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Деморежим")
			' Leaving here skips rabota and every subtotal, so nothing else on the forms changes
			' in demo mode.
			Exit Sub
		End If

		' This assignment, not an append, starts a fresh report on every click; all later lines
		' append to it.
		Form5.t1.Text = vbCrLf & " РАСЧЕТ СТОИМОСТИ СТРОИТЕЛЬСТВА НАДЗЕМНОЙ ЧАСТИ ЗДАНИЯ" & vbCrLf
		Form5.t1.Text = Form5.t1.Text & "_____________________________________________________________" & vbCrLf

        'Материалы
        Form5.t1.Text = Form5.t1.Text & vbCrLf & "МАТЕРИАЛЫ :" & vbCrLf & vbCrLf

        'Фундамент
        If Val(Form12.Text36(0).Text) <> 0 Then
            ' Val is applied again to the same box the test just read. Quantities and prices are
            ' re-read from the text on every use rather than cached.
            zne1 = Val(Form12.Text36(0).Text)
            ' Cost is quantity times price per unit. For example, 3 м3 of crushed stone at 1500
            ' руб/м3 gives zne = 4500, so the line shows a quantity of 3.0 and a cost of 4500.0.
            zne = zne1 * Val(Form12.Text37(0).Text)
            ' Prices print with "0", so a fractional price shows rounded while the cost uses the
            ' exact value. For example, 2.5 м3 at 1234.6 prints as "1235руб/м3" next to a cost of
            ' 3086.5. Quantities and costs show at most two decimals with "0.0#".
            Form5.t1.Text = Form5.t1.Text & " Щебень:......" & VB6.Format(zne1, "0.0#") & "м3 * " & VB6.Format(Val(Form12.Text37(0).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            ' Every material block ends by adding its cost to t_m. A block that printed its line
            ' but skipped this add would make the printed lines disagree with the materials total.
            t_m = t_m + zne
        End If

        If dsys6 <> 1 Then xxx()

		' Same pattern as the crushed-stone block: a non-zero quantity in Text36(1) is priced at
		' Text37(1), with the same index, as for most Form12 lines.
		If Val(Form12.Text36(1).Text) <> 0 Then
            zne1 = Val(Form12.Text36(1).Text)
            zne = zne1 * Val(Form12.Text37(1).Text)
            Form5.t1.Text = Form5.t1.Text & " Скальный грунт:......" & VB6.Format(zne1, "0.0#") & "м3 * " & VB6.Format(Val(Form12.Text37(1).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
		End If
		
		' Concrete follows the same one-quantity, one-price pattern, using index 2 in both Text36
		' and Text37.
		If Val(Form12.Text36(2).Text) <> 0 Then
            zne1 = Val(Form12.Text36(2).Text)
            zne = zne1 * Val(Form12.Text37(2).Text)
            Form5.t1.Text = Form5.t1.Text & " Бетон:......" & VB6.Format(zne1, "0.0#") & "м3 * " & VB6.Format(Val(Form12.Text37(2).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
		End If

3035:
		' The label just above is the target of the conditional GoTo statements further down. A
		' jump to it re-enters the material list here, so the blocks from this point on run again,
		' appending their lines and adding their costs to t_m once more.
		If Val(Form12.Text36(3).Text) <> 0 Then
            zne1 = Val(Form12.Text36(3).Text)
            ' Text36(3) holds kilograms while the price is per tonne, hence the /1000. For
            ' example, 1500 kg at 60,000 руб/т gives 1.5 × 60,000 = 90,000 руб. Cement in
            ' Text36(7) and rolled metal in Text36(5) use the same conversion.
            zne = (zne1 / 1000) * Val(Form12.Text37(3).Text)
            ' Tonnes print with "0.0##", up to three decimals, so 1234 kg shows as 1.234 tonnes
            ' while the cost uses 1.234 × price.
            Form5.t1.Text = Form5.t1.Text & " Арматура:......" & VB6.Format(zne1 / 1000, "0.0##") & "т * " & VB6.Format(Val(Form12.Text37(3).Text), "0") & "руб/т = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form12.Text36(14).Text) <> 0 Then
            zne1 = Val(Form12.Text36(14).Text)
            zne = zne1 * Val(Form12.Text37(14).Text)
            ' From here quantities use "0.0##", which allows three decimals where the first three
            ' lines allowed two. So 0.125 м3 prints in full here but would show as 0.13 with
            ' "0.0#".
            Form5.t1.Text = Form5.t1.Text & " Шлакоблок (стены):......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(14).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        sys9 = sys8
        If Val(Form12.Text36(22).Text) <> 0 Then
            zne1 = Val(Form12.Text36(22).Text)
            zne = zne1 * Val(Form12.Text37(22).Text)
            Form5.t1.Text = Form5.t1.Text & " Шлакоблок (перегородки):......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(22).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        ' The test is on the sum, so the line appears when either box is non-zero. Entries of 4
        ' and 0 give a line of 4 м3, and two empty boxes give none.
        If Val(Form12.Text36(15).Text) + Val(Form12.Text36(25).Text) <> 0 Then
            ' Solid brick adds two quantity fields, Text36(15) and Text36(25), and prices the sum
            ' at the single rate Text37(15).
            zne1 = Val(Form12.Text36(15).Text) + Val(Form12.Text36(25).Text)
            zne = zne1 * Val(Form12.Text37(15).Text)
            Form5.t1.Text = Form5.t1.Text & " Кирпич полнотелый:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(15).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        ' Facing brick reads only Text36(16) and its own price Text37(16). It is not combined with
        ' the solid-brick fields.
        If Val(Form12.Text36(16).Text) <> 0 Then
            zne1 = Val(Form12.Text36(16).Text)
            zne = zne1 * Val(Form12.Text37(16).Text)
            Form5.t1.Text = Form5.t1.Text & " Кирпич лицевой:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(16).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If sys1 = "" And sys2 = "" And sys3 = "" And sys4 = "" Then GoTo 3035

        ' Ceramic stone, both log-cabin lines and masonry sand follow the plain pattern, with
        ' matching Text36 and Text37 indexes 20, 11, 12 and 6.
        If Val(Form12.Text36(20).Text) <> 0 Then
            zne1 = Val(Form12.Text36(20).Text)
            zne = zne1 * Val(Form12.Text37(20).Text)
            Form5.t1.Text = Form5.t1.Text & " Камень керамический:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(20).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form12.Text36(11).Text) <> 0 Then
            zne1 = Val(Form12.Text36(11).Text)
            zne = zne1 * Val(Form12.Text37(11).Text)
            Form5.t1.Text = Form5.t1.Text & " Сруб обычный:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(11).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        If Val(Form12.Text36(12).Text) <> 0 Then
            zne1 = Val(Form12.Text36(12).Text)
            zne = zne1 * Val(Form12.Text37(12).Text)
            Form5.t1.Text = Form5.t1.Text & " Сруб из оцилиндрованного бревна:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(12).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form12.Text36(6).Text) <> 0 Then
            zne1 = Val(Form12.Text36(6).Text)
            zne = zne1 * Val(Form12.Text37(6).Text)
            Form5.t1.Text = Form5.t1.Text & " Песок для кладочного раствора и черновой штукатурки:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(6).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If dsys6 <> 1 Then GoTo 3035

        ' Sand for finishing plaster is a separate line from the masonry sand in Text36(6). Each
        ' has its own price, Text37(29) and Text37(6).
        If Val(Form12.Text36(29).Text) <> 0 Then
            zne1 = Val(Form12.Text36(29).Text)
            zne = zne1 * Val(Form12.Text37(29).Text)
            Form5.t1.Text = Form5.t1.Text & " Песок для чистовой штукатурки:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(29).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        'Kladka
        If Val(Form12.Text36(7).Text) <> 0 Then
            ' Cement follows the kilogram-to-tonne rule of the reinforcement line. 2500 kg at 8000
            ' руб/т gives 2.5 × 8000 = 20,000 руб.
            zne1 = Val(Form12.Text36(7).Text)
            zne = (zne1 / 1000) * Val(Form12.Text37(7).Text)
            Form5.t1.Text = Form5.t1.Text & " Цемент:......" & VB6.Format(zne1 / 1000, "0.0##") & "т * " & VB6.Format(Val(Form12.Text37(7).Text), "0") & "руб/т = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        sys9 = sys8

        ' Water is priced per м3, from Text36(8) at Text37(8).
        If Val(Form12.Text36(8).Text) <> 0 Then
            zne1 = Val(Form12.Text36(8).Text)
            zne = zne1 * Val(Form12.Text37(8).Text)
            Form5.t1.Text = Form5.t1.Text & " Вода:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(8).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form12.Text36(18).Text) <> 0 Then
            zne1 = Val(Form12.Text36(18).Text)
            zne = zne1 * Val(Form12.Text37(18).Text)
            Form5.t1.Text = Form5.t1.Text & " Утеплитель в наружных стенах:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(18).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form12.Text36(19).Text) <> 0 Then
            zne1 = Val(Form12.Text36(19).Text)
            zne = zne1 * Val(Form12.Text37(19).Text)
            Form5.t1.Text = Form5.t1.Text & " Утеплитель в перегородках:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form12.Text37(19).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Wall sandwich panels and plasterboard are measured in м2, so their lines print м2 and
        ' руб/м2. The arithmetic is still quantity times price.
        If Val(Form12.Text36(17).Text) <> 0 Then
            zne1 = Val(Form12.Text36(17).Text)
            zne = zne1 * Val(Form12.Text37(17).Text)
            Form5.t1.Text = Form5.t1.Text & " Сендвичпанель стеновая:......" & VB6.Format(zne1, "0.0##") & "м2 * " & VB6.Format(Val(Form12.Text37(17).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form12.Text36(23).Text) <> 0 Then
            zne1 = Val(Form12.Text36(23).Text)
            zne = zne1 * Val(Form12.Text37(23).Text)
            Form5.t1.Text = Form5.t1.Text & " Гипсокартон:......" & VB6.Format(zne1, "0.0##") & "м2 * " & VB6.Format(Val(Form12.Text37(23).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Unlike the other lines, the curtain-wall facade needs Check2(41) ticked and a strictly
        ' positive quantity. A negative entry is skipped here, whereas the lines tested with <> 0
        ' would subtract it.
        If Check2(41).CheckState = 1 And Val(Form12.Text36(21).Text) > 0 Then
            zne1 = Val(Form12.Text36(21).Text)
            zne = zne1 * Val(Form12.Text37(21).Text)
            Form5.t1.Text = Form5.t1.Text & " Навесной фасад:......" & VB6.Format(zne1, "0.0##") & "м2 * " & VB6.Format(Val(Form12.Text37(21).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Facade paint takes its quantity and price from Form14, whose price boxes are Text7
        ' rather than Text37.
        If Val(Form14.Text36(20).Text) <> 0 Then
            ' Kilograms of paint times the price per kilogram. 40 kg at 350 руб/кг gives 14,000
            ' руб.
            zne1 = Val(Form14.Text36(20).Text)
            zne = zne1 * Val(Form14.Text7(23).Text)
            Form5.t1.Text = Form5.t1.Text & " Краска фасадная:......" & VB6.Format(zne1, "0.0##") & "кг * " & VB6.Format(Val(Form14.Text7(23).Text), "0") & "руб/кг = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If dsys5 <> 5 Then GoTo 3035

        If Val(Form14.Text36(13).Text) + Val(Form14.Text36(18).Text) <> 0 Then
            ' Aerated blocks add Form14 Text36(13) and Text36(18) and price them at Form14
            ' Text7(19). Foam blocks below do the same with Text36(14) and Text36(19) at
            ' Text7(20).
            zne1 = Val(Form14.Text36(13).Text) + Val(Form14.Text36(18).Text)
            ' For example, 10 м3 plus 2.5 м3 at 4000 руб/м3 gives zne1 = 12.5 and zne = 50,000.
            zne = zne1 * Val(Form14.Text7(19).Text)
            Form5.t1.Text = Form5.t1.Text & " Блок газобетонный:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form14.Text7(19).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
		End If
		
        ' The dry glue for aerated blocks is read from Form12 again, Text36(9) priced at
        ' Text37(9), in kilograms. It is tested on its own, so it is written whether or not a
        ' block line was.
        If Val(Form12.Text36(9).Text) <> 0 Then
            zne1 = Val(Form12.Text36(9).Text)
            zne = zne1 * Val(Form12.Text37(9).Text)
            Form5.t1.Text = Form5.t1.Text & " Клей (сухой) для газобетонных блоков, кг:......" & VB6.Format(zne1, "0.0##") & "кг * " & VB6.Format(Val(Form12.Text37(9).Text), "0") & "руб/кг = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        If Val(Form14.Text36(14).Text) + Val(Form14.Text36(19).Text) <> 0 Then
            zne1 = Val(Form14.Text36(14).Text) + Val(Form14.Text36(19).Text)
            zne = zne1 * Val(Form14.Text7(20).Text)
            Form5.t1.Text = Form5.t1.Text & " Блок пенобетонный:......" & VB6.Format(zne1, "0.0##") & "м3 * " & VB6.Format(Val(Form14.Text7(20).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        ' Foam-block glue, like the aerated-block glue, is tested independently of the block line
        ' above it.
        If Val(Form12.Text36(10).Text) <> 0 Then
            zne1 = Val(Form12.Text36(10).Text)
            zne = zne1 * Val(Form12.Text37(10).Text)
            Form5.t1.Text = Form5.t1.Text & " Клей (сухой) для пенобетонных блоков:......" & VB6.Format(zne1, "0.0##") & "кг * " & VB6.Format(Val(Form12.Text37(10).Text), "0") & "руб/кг = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        'штукатурный раствор
        If Val(Form12.Text36(30).Text) <> 0 Then
            ' Plaster and filler dry mixes are in kilograms at a price per kilogram: Text36(30)
            ' with Text37(30), and Text36(31) with Text37(31).
            zne1 = Val(Form12.Text36(30).Text)
            zne = zne1 * Val(Form12.Text37(30).Text)
            Form5.t1.Text = Form5.t1.Text & " Сухая штукатурная смесь:......" & VB6.Format(zne1, "0.0##") & "кг * " & VB6.Format(Val(Form12.Text37(30).Text), "0") & "руб/кг = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		If Val(Form12.Text36(31).Text) <> 0 Then
            zne1 = Val(Form12.Text36(31).Text)
            zne = zne1 * Val(Form12.Text37(31).Text)
            Form5.t1.Text = Form5.t1.Text & " Сухая смесь для шпаклевания:......" & VB6.Format(zne1, "0.0##") & "кг * " & VB6.Format(Val(Form12.Text37(31).Text), "0") & "руб/кг = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        sys9 = sys8

        ' Rolled metal is the third kilogram-to-tonne line. 750 kg prints as 0.75 tonnes with
        ' "0.0##" and costs 0.75 × the price per tonne.
        If Val(Form12.Text36(5).Text) <> 0 Then
            zne1 = Val(Form12.Text36(5).Text)
            zne = (zne1 / 1000) * Val(Form12.Text37(5).Text)
            Form5.t1.Text = Form5.t1.Text & " Металлопрокат:......" & VB6.Format(zne1 / 1000, "0.0##") & "т * " & VB6.Format(Val(Form12.Text37(5).Text), "0") & "руб/т = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Text1(4).Text) <> 0 Then
            zne1 = Val(Text1(4).Text)
            ' The precast floor slab area comes from this form's Text1(4), not from Form12's
            ' quantity list, and prints rounded to whole square metres.
            zne = zne1 * Val(Form12.Text37(26).Text)
            ' The "0" format prints the area rounded to whole м2. So 12.6 м2 shows as 13 while the
            ' cost is computed from 12.6.
            Form5.t1.Text = Form5.t1.Text & " Плиты перекрытия ж/б сборные:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form12.Text37(26).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' The profiled deck also prints its area rounded with "0". Its quantity comes from Form12
        ' Text36(24), not from this form.
        If Val(Form12.Text36(24).Text) <> 0 Then
            zne1 = Val(Form12.Text36(24).Text)
            zne = zne1 * Val(Form12.Text37(24).Text)
            Form5.t1.Text = Form5.t1.Text & " Профлист в перекрытии:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form12.Text37(24).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Purlin volume comes from this form's Text1(31) and prints rounded to whole м3 with "0".
        If Val(Text1(31).Text) <> 0 Then
            zne1 = Val(Text1(31).Text)
            ' Purlins here and girders below share the same rate, Form12 Text37(27).
            zne = zne1 * Val(Form12.Text37(27).Text)
            Form5.t1.Text = Form5.t1.Text & " Прогоны ж/б сборные:......" & VB6.Format(zne1, "0") & "м3 * " & VB6.Format(Val(Form12.Text37(27).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        If Val(Text1(40).Text) <> 0 Then
            zne1 = Val(Text1(40).Text)
            zne = zne1 * Val(Form12.Text37(27).Text)
            Form5.t1.Text = Form5.t1.Text & " Ригели ж/б сборные:......" & VB6.Format(zne1, "0") & "м3 * " & VB6.Format(Val(Form12.Text37(27).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Lintels have their own rate, Text37(28), and print their volume with up to two decimals.
        ' Purlins and girders instead round to whole м3.
        If Val(Text1(36).Text) <> 0 Then
            zne1 = Val(Text1(36).Text)
            zne = zne1 * Val(Form12.Text37(28).Text)
            Form5.t1.Text = Form5.t1.Text & " Перемычки ж/б сборные:......" & VB6.Format(zne1, "0.0#") & "м3 * " & VB6.Format(Val(Form12.Text37(28).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Mounting foam is counted in litres and printed rounded to a whole litre.
        If Val(Form12.Text36(4).Text) <> 0 Then
            zne1 = Val(Form12.Text36(4).Text)
            zne = zne1 * Val(Form12.Text37(4).Text)
            Form5.t1.Text = Form5.t1.Text & " Пена монтажная:......" & VB6.Format(zne1, "0") & "л * " & VB6.Format(Val(Form12.Text37(4).Text), "0") & "руб/л = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Timber volume prints with "0.0#" and is priced per м3 at Text37(13).
        If Val(Form12.Text36(13).Text) <> 0 Then
            zne1 = Val(Form12.Text36(13).Text)
            zne = zne1 * Val(Form12.Text37(13).Text)
            Form5.t1.Text = Form5.t1.Text & " Пиломатериалы:......" & VB6.Format(zne1, "0.0#") & "м3 * " & VB6.Format(Val(Form12.Text37(13).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If dsys4 <> 4 Or (dsys7 <> 4 And Math.Abs(Minute(ttime) - Minute(TimeOfDay)) > 2) Then GoTo 3035

		' Проемы
        If Val(Text1(26).Text) <> 0 Then
            ' Window and door areas come from this form's Text1(26) and Text1(25), while their
            ' prices are Form14 Text7(0) and Text7(1).
            zne1 = Val(Text1(26).Text)
            zne = zne1 * Val(Form14.Text7(0).Text)
            Form5.t1.Text = Form5.t1.Text & " Блоки оконные:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(0).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Text1(25).Text) <> 0 Then
            zne1 = Val(Text1(25).Text)
            zne = zne1 * Val(Form14.Text7(1).Text)
            Form5.t1.Text = Form5.t1.Text & " Блоки дверные:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(1).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' From here the Form14 quantity index and price index differ: Text36(0) pairs with
        ' Text7(4), Text36(3) with Text7(5), and Text36(22) with Text7(25). Changing one box means
        ' keeping its partner in step.
        If Val(Form14.Text36(0).Text) <> 0 Then
            zne1 = Val(Form14.Text36(0).Text)
            zne = zne1 * Val(Form14.Text7(4).Text)
            Form5.t1.Text = Form5.t1.Text & " Пленка пароизоляционная:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(4).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        If Val(Form14.Text36(3).Text) <> 0 Then
            zne1 = Val(Form14.Text36(3).Text)
            zne = zne1 * Val(Form14.Text7(5).Text)
            Form5.t1.Text = Form5.t1.Text & " Пленка гидроизоляционная:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(5).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form14.Text36(22).Text) <> 0 Then
            zne1 = Val(Form14.Text36(22).Text)
            zne = zne1 * Val(Form14.Text7(25).Text)
            Form5.t1.Text = Form5.t1.Text & " Пленка ветрозащитная:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(25).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        sys9 = sys8
        If Val(Form14.Text36(1).Text) <> 0 Then
            ' Loft insulation volume prints rounded with "0", so 7.4 м3 shows as 7 but costs 7.4 ×
            ' Text7(2).
            zne1 = Val(Form14.Text36(1).Text)
            zne = zne1 * Val(Form14.Text7(2).Text)
            Form5.t1.Text = Form5.t1.Text & " Утеплитель (мансарда, чердак):......" & VB6.Format(zne1, "0") & "м3 * " & VB6.Format(Val(Form14.Text7(2).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        If Val(Form14.Text36(21).Text) <> 0 Then
            zne1 = Val(Form14.Text36(21).Text)
            zne = zne1 * Val(Form14.Text7(24).Text)
            Form5.t1.Text = Form5.t1.Text & " Утеплитель в плоской кровле:......" & VB6.Format(zne1, "0") & "м3 * " & VB6.Format(Val(Form14.Text7(24).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form14.Text36(2).Text) <> 0 Then
            zne1 = Val(Form14.Text36(2).Text)
            zne = zne1 * Val(Form14.Text7(3).Text)
            Form5.t1.Text = Form5.t1.Text & " Плита ДСП (зашивка мансарды):......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(3).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        ' The roof profiled sheet and the two prefabricated screeds pair Text36(4) to Text36(6)
        ' with Text7(6) to Text7(8).
        If Val(Form14.Text36(4).Text) <> 0 Then
            zne1 = Val(Form14.Text36(4).Text)
            zne = zne1 * Val(Form14.Text7(6).Text)
            Form5.t1.Text = Form5.t1.Text & " Профлист в кровле:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(6).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        If Val(Form14.Text36(5).Text) <> 0 Then
            zne1 = Val(Form14.Text36(5).Text)
            zne = zne1 * Val(Form14.Text7(7).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборная стяжка ЦСП в кровле:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(7).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        If Val(Form14.Text36(6).Text) <> 0 Then
            zne1 = Val(Form14.Text36(6).Text)
            zne = zne1 * Val(Form14.Text7(8).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборная стяжка ДСП в кровле:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(8).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        ' The foam-concrete screed is a volume, so its line reads м3 and руб/м3, while the
        ' neighbouring roof lines are areas.
        If Val(Form14.Text36(7).Text) <> 0 Then
            zne1 = Val(Form14.Text36(7).Text)
            zne = zne1 * Val(Form14.Text7(22).Text)
            Form5.t1.Text = Form5.t1.Text & " Пенобетон (стяжка в кровле):......" & VB6.Format(zne1, "0") & "м3 * " & VB6.Format(Val(Form14.Text7(22).Text), "0") & "руб/м3 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        If Val(Form14.Text36(8).Text) <> 0 Then
            zne1 = Val(Form14.Text36(8).Text)
            zne = zne1 * Val(Form14.Text7(9).Text)
            Form5.t1.Text = Form5.t1.Text & " Фанера (кровля):......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(9).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        ' Metal tile, soft tile, shaped elements and roof sandwich panels continue the offset
        ' pairing: Text36(9) to Text36(12) go with Text7(10), Text7(11), Text7(12) and Text7(18).
        If Val(Form14.Text36(9).Text) <> 0 Then
            zne1 = Val(Form14.Text36(9).Text)
            zne = zne1 * Val(Form14.Text7(10).Text)
            Form5.t1.Text = Form5.t1.Text & " Металлочерепица:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(10).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        If Val(Form14.Text36(10).Text) <> 0 Then
            zne1 = Val(Form14.Text36(10).Text)
            zne = zne1 * Val(Form14.Text7(11).Text)
            Form5.t1.Text = Form5.t1.Text & " Гибкая черепица:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(11).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        If Val(Form14.Text36(11).Text) <> 0 Then
            zne1 = Val(Form14.Text36(11).Text)
            zne = zne1 * Val(Form14.Text7(12).Text)
            Form5.t1.Text = Form5.t1.Text & " Фасонные элементы:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(12).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        If Val(Form14.Text36(12).Text) <> 0 Then
            zne1 = Val(Form14.Text36(12).Text)
            zne = zne1 * Val(Form14.Text7(18).Text)
            Form5.t1.Text = Form5.t1.Text & " Сендвичпанель кровельная:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(18).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' Rolled roofing pairs Form14 Text36(15) with Text7(21).
        If Val(Form14.Text36(15).Text) <> 0 Then
            zne1 = Val(Form14.Text36(15).Text)
            zne = zne1 * Val(Form14.Text7(21).Text)
            Form5.t1.Text = Form5.t1.Text & " Рулонный материал (кровля):......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(21).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
		End If
		
        sys9 = sys8
        ' Both stair options read the same quantity, Form15 Text1(11). Option1(1) prices it at
        ' Text7(14) and Option1(2) at Text7(15), and each line is added only when its own option
        ' is checked.
        If Form15.Option1(1).Checked = True And Val(Form15.Text1(11).Text) <> 0 Then
            ' Form15.Option1 is read directly, so its state at click time decides which stair
            ' price applies. With neither option checked, no line based on Text1(11) appears.
            zne1 = Val(Form15.Text1(11).Text)
            zne = zne1 * Val(Form14.Text7(14).Text)
            Form5.t1.Text = Form5.t1.Text & " Лестница эксклюзивная:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(14).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
		
        If dsyss <> Val(sys99) And dsyss + 1 <> Val(sys99) And dsyss - 1 <> Val(sys99) Then GoTo 3035
		
        If Form15.Option1(2).Checked = True And Val(Form15.Text1(11).Text) <> 0 Then
            zne1 = Val(Form15.Text1(11).Text)
            zne = zne1 * Val(Form14.Text7(15).Text)
            Form5.t1.Text = Form5.t1.Text & " Наличник по лестнице:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(15).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        ' Precast steps are counted in pieces (шт) at a price per piece from Form14 Text7(16).
        If Val(Form14.Text36(16).Text) <> 0 Then
            zne1 = Val(Form14.Text36(16).Text)
            zne = zne1 * Val(Form14.Text7(16).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборные ж/б ступени:......" & VB6.Format(zne1, "0") & "шт * " & VB6.Format(Val(Form14.Text7(16).Text), "0") & "руб/шт = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If
        ' Landing slabs are in м2, priced at Form14 Text7(17).
        If Val(Form14.Text36(17).Text) <> 0 Then
            zne1 = Val(Form14.Text36(17).Text)
            zne = zne1 * Val(Form14.Text7(17).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборные ж/б плиты лестничных площадок:......" & VB6.Format(zne1, "0") & "м2 * " & VB6.Format(Val(Form14.Text7(17).Text), "0") & "руб/м2 = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            t_m = t_m + zne
        End If

        ' "##,##0" rounds to whole roubles and groups thousands, so 1,234,567.4 prints as
        ' 1,234,567. The group separator shown follows the current culture.
        Form5.t1.Text = Form5.t1.Text & vbCrLf & " ИТОГО по материалам:......" & VB6.Format(t_m, "##,##0") & "руб" & vbCrLf
        Form5.t1.Text = Form5.t1.Text & "_____________________________________________________________" & vbCrLf
		
        'Прочие расходы
3010: 
        ' All other-expense lines read the final t_m. Moving any material line below this point
        ' would leave it out of the transport and waste figures.
        prr1 = 0

        ' prr1 was reset just above, so only the five lines below count toward the other-expenses
        ' subtotal.
        Form5.t1.Text = Form5.t1.Text & vbCrLf & "ПРОЧИЕ РАСХОДЫ :" & vbCrLf & vbCrLf
3015: 
        If Val(Form14.Text39(24).Text) <> 0 Then
            ' Waste removal is a percentage of the transport cost, not of the materials:
            ' Text39(24) percent of (Text39(26) percent of t_m). With t_m = 1,000,000, transport 5
            ' and waste 20 this gives 1,000,000 × 5/100 × 20/100 = 10,000 roubles. If Text39(26)
            ' is zero the line is still printed, with a cost of 0.
            zne = Val(Form14.Text39(24).Text) * t_m / 100 * Val(Form14.Text39(26).Text) / 100
            ' Printed with "0", the waste cost shows as whole roubles while prr1 keeps the
            ' fraction.
            Form5.t1.Text = Form5.t1.Text & " Вывоз мусора:......" & VB6.Format(zne, "0") & "руб" & vbCrLf
            prr1 = prr1 + zne
        End If
        If Val(Form14.Text39(25).Text) <> 0 Then
            ' The foreman's pay is a fixed sum in roubles, taken as entered. It is not a
            ' percentage like the transport and waste lines.
            zne = Val(Form14.Text39(25).Text)
            Form5.t1.Text = Form5.t1.Text & " Зарплата прораба:......" & VB6.Format(zne, "0") & "руб" & vbCrLf
            prr1 = prr1 + zne
        End If
        ' The test is on the transport percentage itself. If it is zero, no transport line is
        ' printed, yet the waste line above may still be printed with a cost of 0.
        If Val(Form14.Text39(26).Text) <> 0 Then
            ' Transport is Text39(26) percent of the finished materials subtotal, so it is 5
            ' percent of 1,000,000 = 50,000. This is why every material line must be added to t_m
            ' before this section runs.
            zne = Val(Form14.Text39(26).Text) * t_m / 100
            Form5.t1.Text = Form5.t1.Text & " Транспортные расходы:......" & VB6.Format(zne, "0") & "руб" & vbCrLf
            prr1 = prr1 + zne
        End If
        ' Electricity and the other expenses below are fixed sums, each added to prr1 as entered.
        If Val(Form14.Text39(27).Text) <> 0 Then
            zne = Val(Form14.Text39(27).Text)
            Form5.t1.Text = Form5.t1.Text & " Электроэнергия:......" & VB6.Format(zne, "0") & "руб" & vbCrLf
            prr1 = prr1 + zne
        End If
        If Val(Form14.Text39(28).Text) <> 0 Then
            zne = Val(Form14.Text39(28).Text)
            Form5.t1.Text = Form5.t1.Text & " Прочие расходы:......" & VB6.Format(zne, "0") & "руб" & vbCrLf
            prr1 = prr1 + zne
        End If
		
3017: 
        ' Rounded and grouped the same way as the materials total, so small fractions in prr1 do
        ' not show.
        Form5.t1.Text = Form5.t1.Text & vbCrLf & " ИТОГО по прочим расходам:......" & VB6.Format(prr1, "##,##0") & "руб" & vbCrLf
        Form5.t1.Text = Form5.t1.Text & "_____________________________________________________________" & vbCrLf

		' The labour subtotal printed below is whatever nsr holds after rabota returns. It is
		' zeroed here so a figure from an earlier click is not carried into this report.
		nsr = 0
		
		' Text appended to Form5.t1 between this header and the subtotal line lands in the labour
		' section. The order of header, call and subtotal must therefore be kept.
		Form5.t1.Text = Form5.t1.Text & vbCrLf & "РАБОТА :" & vbCrLf & vbCrLf
        Call rabota()
		
        ' Printed with "##,##0", the same rounding as the other subtotals.
        Form5.t1.Text = Form5.t1.Text & vbCrLf & " ИТОГО по работе:......" & VB6.Format(nsr, "##,##0") & "руб" & vbCrLf
        Form5.t1.Text = Form5.t1.Text & "_____________________________________________________________" & vbCrLf

        'Работа техники
        rt = 0
		
		' rt was reset just above, and only the crane and loader lines below add to it.
		Form5.t1.Text = Form5.t1.Text & vbCrLf & "РАБОТА техники:" & vbCrLf & vbCrLf
		
		'Work The Crane
        If Val(Form8.T11(0).Text) <> 0 Then
            zne1 = Val(Form8.T11(0).Text)
            ' Machinery cost is hours × hourly rate: the crane uses Form8 T11(0) at T1(27), the
            ' loader T11(1) at T1(28). For example, 8 h at 2500 руб/ч gives 20,000.
            zne = zne1 * Val(Form8.T1(27).Text)
            ' Hours print rounded with "0", so 7.4 h shows as 7 while the cost uses 7.4.
            Form5.t1.Text = Form5.t1.Text & " Работа крана:......" & VB6.Format(zne1, "0") & "ч * " & VB6.Format(Val(Form8.T1(27).Text), "0") & "руб/ч = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            rt = rt + zne
        End If
		
        sys9 = sys8
        If Val(Form8.T11(1).Text) <> 0 Then
            zne1 = Val(Form8.T11(1).Text)
            ' Loader cost is Form8 T11(1) hours at the T1(28) hourly rate, added to rt like the
            ' crane.
            zne = zne1 * Val(Form8.T1(28).Text)
            Form5.t1.Text = Form5.t1.Text & " Работа погрузчика:......" & VB6.Format(zne1, "0") & "ч * " & VB6.Format(Val(Form8.T1(28).Text), "0") & "руб/ч = " & VB6.Format(zne, "0.0#") & "руб" & vbCrLf
            rt = rt + zne
        End If

        ' The machinery subtotal is the fourth and last part of the grand total computed just
        ' below.
        Form5.t1.Text = Form5.t1.Text & vbCrLf & " ИТОГО по работе техники:......" & VB6.Format(rt, "##,##0") & "руб" & vbCrLf
        Form5.t1.Text = Form5.t1.Text & "_____________________________________________________________" & vbCrLf
		
3065: 
        ' The four subtotals are added, divided by 1000, and formatted with "##,##0", which rounds
        ' to whole thousands: 1,234,567 roubles prints as 1,235.
        Form5.t1.Text = Form5.t1.Text & vbCrLf & " ИТОГО:                       " & VB6.Format((t_m + nsr + rt + prr1) / 1000, "##,##0") & " тыс.руб" & vbCrLf

        ' Label52 gets the same rounded thousands as the last report line, without the unit text.
        Label52.Text = VB6.Format((t_m + nsr + rt + prr1) / 1000, "##,##0")
3080: 
		
	End Sub
End Class
