' Builds a text cost estimate for construction works. For each work item, rabota reads a quantity
' from controls on this form or on Form10 through Form14 and a unit rate from Form8. Where the
' quantity is nonzero, it appends the line "name......qty unit * rate руб/unit = cost руб" plus
' CRLF to Form5.t1.Text and adds the cost to nsr. Some quantities are taken as typed; others are
' scaled by fixed factors, a wall thickness, or a checkbox or option state. All other forms are
' reached through their default instances, so they must already hold their values when rabota
' runs.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Works through the items in a fixed order, so the order of lines in Form5.t1 follows the
	''' order of the blocks below. It never clears Form5.t1.Text or resets nsr, so calling it twice
	''' appends every line again and adds every cost again. Val returns 0 for empty or non-numeric
	''' text and reads only a leading number with a period as decimal separator, so a blank field
	''' simply drops its item.
	''' </summary>
	Private Sub rabota()
		' All four are Single, so quantities and costs carry only about seven significant digits.
		' kolkar is the printed quantity, st its cost, kol1 a derived quantity and gk a partition
		' thickness.
		Dim gk, kol1, st, kolkar As Single
		' Two volumes are added and charged at rate T1(0). Example: 10 and 5 give 15 m3; at rate
		' 300 the line reads "15м3 * 300руб/м3 = 4500.0руб" and nsr grows by 4500.
		If Val(Form12.Text36(0).Text) + Val(Form12.Text36(1).Text) <> 0 Then
            kolkar = Val(Form12.Text36(0).Text) + Val(Form12.Text36(1).Text)
            st = kolkar * Val(Form8.T1(0).Text)
            Form5.t1.Text = Form5.t1.Text & " Отсыпка скалой,щебнем:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(0).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Only counted when Option1(2) is checked. VB's And does not short-circuit, so the product
		' is still evaluated when the option is off. The product of the two fields is divided by
		' 1000, e.g. 200 * 500 / 1000 = 100 m3.
		If Option1(2).Checked = True And Val(Text1(0).Text) * Val(Text1(3).Text) / 1000 <> 0 Then
            kolkar = Val(Text1(0).Text) * Val(Text1(3).Text) / 1000
            st = kolkar * Val(Form8.T1(1).Text)
            Form5.t1.Text = Form5.t1.Text & " Отсыпка грунтом с уплотнением:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(1).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' The same /1000 scaling as above, using Text1(0) with Text1(1) instead of Text1(3).
		If Val(Text1(0).Text) * Val(Text1(1).Text) / 1000 <> 0 Then
            kolkar = Val(Text1(0).Text) * Val(Text1(1).Text) / 1000
            st = kolkar * Val(Form8.T1(2).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройсво ж/б плиты по грунту:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(2).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
        sys9 = sys8
		' The piece count is derived from two fields and is not rounded. Example: 72 / 1.2 / 6 =
		' 10 plus 6 / 0.5 / 6 / 0.2 = 10 gives 20 pieces. The format "0" rounds only the printed
		' quantity; st uses the fractional count.
		kol1 = Val(Text1(4).Text) / (1.2) / 6
		kol1 = kol1 + Val(Text1(31).Text) / 0.5 / 6 / 0.2
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(3).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж плит, прогонов:......" & VB6.Format(kolkar, "0") & "шт * " & VB6.Format(Val(Form8.T1(3).Text), "0") & "руб/шт = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Example: 6 / 0.5 / 6 / 0.2 = 10 pieces at rate T1(23).
		kol1 = Val(Text1(40).Text) / (0.5) / 6 / 0.2
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(23).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж ригелей сборных ж/б каркаса:......" & VB6.Format(kolkar, "0") & "шт * " & VB6.Format(Val(Form8.T1(23).Text), "0") & "руб/шт = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Example: 400 * 250 / 1000 = 100 m3 at rate T1(6).
		If Val(Text1(5).Text) * Val(Text1(52).Text) / 1000 <> 0 Then
            kolkar = Val(Text1(5).Text) * Val(Text1(52).Text) / 1000
            st = kolkar * Val(Form8.T1(6).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройсво монолитной ж/б плиты перекрытия:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(6).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Form12.Text36(5).Text) <> 0 Then
            ' The field is divided by 1000 to give the tonnes shown on the line. Example: 2400
            ' gives 2.4 t, printed as "2" by format "0", while the cost still uses 2.4.
            kolkar = Val(Form12.Text36(5).Text) / 1000
            st = kolkar * Val(Form8.T1(8).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж металлоконструкций:......" & VB6.Format(kolkar, "0") & "т * " & VB6.Format(Val(Form8.T1(8).Text), "0") & "руб/т = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' This volume is both charged here and subtracted from the brick masonry volume further
		' down, so the two items do not count it twice.
		If Val(Text1(38).Text) <> 0 Then
            kolkar = Val(Text1(38).Text)
            st = kolkar * Val(Form8.T1(20).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройство кирпичных колонн:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(20).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Text1(37).Text) <> 0 Then
            kolkar = Val(Text1(37).Text)
            st = kolkar * Val(Form8.T1(21).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройство монолитных ж/б колонн:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(21).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Text1(39).Text) <> 0 Then
            kolkar = Val(Text1(39).Text)
            st = kolkar * Val(Form8.T1(22).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройство монолитных ж/б ригелей:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(22).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Example: 0.396 / 0.22 = 1.8, / 1.5 = 1.2, / 0.12 = 10 pieces at rate T1(10).
		kol1 = Val(Text1(36).Text) / (0.22) / 1.5 / 0.12
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(10).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж сборных ж/б перемычек:......" & VB6.Format(kolkar, "0") & "шт * " & VB6.Format(Val(Form8.T1(10).Text), "0") & "руб/шт = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Dividing by 0.85 scales the field up. Example: 17 / 0.85 = 20 m3.
		kol1 = Val(Form12.Text36(14).Text) / (0.85)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(9).Text)
            Form5.t1.Text = Form5.t1.Text & " Кладка стен из шлакоблока:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(9).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
        sys9 = sys8
		' The brick column volume Text1(38) is deducted, and the item is written only when the
		' result is positive. Example: 17 / 0.85 = 20, minus 5 leaves 15 m3; a column volume of 20
		' or more removes the line entirely.
		kol1 = Val(Form12.Text36(15).Text) / (0.85) - Val(Text1(38).Text)
		If kol1 > 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(7).Text)
            Form5.t1.Text = Form5.t1.Text & " Кладка стен из кирпича:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(7).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' The factor here is 0.97. Example: 9.7 / 0.97 = 10 m3.
		kol1 = Val(Form14.Text36(13).Text) / (0.97)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(11).Text)
            Form5.t1.Text = Form5.t1.Text & " Кладка стен из газобетонных блоков:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(11).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		kol1 = Val(Form14.Text36(14).Text) / (0.97)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(12).Text)
            Form5.t1.Text = Form5.t1.Text & " Кладка стен из пенобетонных блоков:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(12).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		kol1 = Val(Form12.Text36(20).Text) / (0.85)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(32).Text)
            Form5.t1.Text = Form5.t1.Text & " Кладка стен из камня керамического:......" & VB6.Format(kolkar, "0") & "м3 * " & VB6.Format(Val(Form8.T1(32).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Quantities from here on print with one decimal ("0.0"). This item and the next share
		' rate T1(31).
		kol1 = Val(Form12.Text36(11).Text)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(31).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборка обычного сруба:......" & VB6.Format(kolkar, "0.0") & "м3 * " & VB6.Format(Val(Form8.T1(31).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		kol1 = Val(Form12.Text36(12).Text)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(31).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборка сруба из оцилиндрованного бревна:......" & VB6.Format(kolkar, "0.0") & "м3 * " & VB6.Format(Val(Form8.T1(31).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' This item and the next share rate T1(30) and are in m2.
		kol1 = Val(Form13.Text1(13).Text)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(30).Text)
            Form5.t1.Text = Form5.t1.Text & " Сборка деревянных стен (каркас с обшивкой):......" & VB6.Format(kolkar, "0.0") & "м2 * " & VB6.Format(Val(Form8.T1(30).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		kol1 = Val(Form13.Text1(12).Text)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(30).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройство деревянных перекрытий:......" & VB6.Format(kolkar, "0.0") & "м2 * " & VB6.Format(Val(Form8.T1(30).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Counted only when Check2(42) is ticked (CheckState 1). Evaluation runs left to right.
		' Example: 100 * 300 / 1000 = 30, * 400 = 12000, / 1000 = 12 m3, printed "12.0" by "0.0#".
		If Check2(42).CheckState = 1 Then
            kol1 = Val(Form10.Text1(9).Text) * Val(Form10.Text1(10).Text) / 1000 * Val(Form10.Text1(11).Text) / 1000
		Else
            kol1 = 0
		End If
		
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(29).Text)
            Form5.t1.Text = Form5.t1.Text & " Устройство монолитного пояса:......" & VB6.Format(kolkar, "0.0#") & "м3 * " & VB6.Format(Val(Form8.T1(29).Text), "0") & "руб/м3 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' Unlike the masonry items above, the unit printed here is m2, although the same 0.85
		' factor is applied.
		kol1 = Val(Form12.Text36(16).Text) / (0.85)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(13).Text)
            Form5.t1.Text = Form5.t1.Text & " Облицовка из лицевого кирпича:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(13).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
        sys9 = sys8
		' Form14.Text36(12) feeds this line and also the sandwich-panel roof line further down,
		' which charges it at T1(35).
		kol1 = Val(Form12.Text36(17).Text) + Val(Form14.Text36(12).Text)
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(14).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж сендвичпанели:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(14).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' The area Text1(11) is shared by plastering here and facade painting below, and each is
		' switched by its own checkbox. With both ticked, the same area is charged at T1(15) and
		' at T1(36).
		If Check2(40).CheckState = 1 Then
            kol1 = Val(Text1(11).Text)
		Else
            kol1 = 0
		End If
		
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(15).Text)
            Form5.t1.Text = Form5.t1.Text & " Штукатурка наружных стен:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(15).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Check2(46).CheckState = 1 Then
            kol1 = Val(Text1(11).Text)
		Else
            kol1 = 0
		End If
		
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(36).Text)
            Form5.t1.Text = Form5.t1.Text & " Покраска фасада:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(36).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
        ' The item is taken only when Check2(41) is ticked.
        If Check2(41).CheckState = 1 Then
            kol1 = Val(Form12.Text36(21).Text)
		Else
            kol1 = 0
		End If
		
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(37).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж навесного фасада:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(37).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' kol1 is reset so that either part can contribute alone. Each division runs only when its
		' divisor is positive, which avoids division by zero. Example: 5 / 100 * 1000 = 50 m2.
		kol1 = 0
		If Val(Text1(15).Text) > 0 Then
            kol1 = Val(Form12.Text36(18).Text) / Val(Text1(15).Text) * 1000
		End If
		If Val(Text1(27).Text) > 0 Then
            kol1 = kol1 + Val(Form12.Text36(19).Text) / Val(Text1(27).Text) * 1000
		End If
		
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(17).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж утеплителя в стенах и перегородках:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(17).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' A zero or blank thickness falls back to 120. After the division by 1000 below, this
		' keeps the area division from hitting zero.
		If Val(Text1(24).Text) <> 0 Then
            gk = Val(Text1(24).Text)
		Else
            gk = 120
		End If
		
        gk = gk / 1000
        ' Example: 10.2 / 0.85 = 12, then / 0.12 = 100 m2 of partition.
        kol1 = Val(Form12.Text36(25).Text) / (0.85) / gk
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(18).Text)
            Form5.t1.Text = Form5.t1.Text & " Перегородки из полнотелого кирпича:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(18).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		' The default here is 90, giving gk = 0.09. Example: 8.1 / 0.9 = 9, then / 0.09 = 100 m2.
		If Val(Text1(23).Text) <> 0 Then
            gk = Val(Text1(23).Text)
		Else
            gk = 90
		End If
		
        gk = gk / 1000
		kol1 = Val(Form12.Text36(22).Text) / (0.9) / gk
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(16).Text)
            Form5.t1.Text = Form5.t1.Text & " Перегородки из шлакоблока:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(16).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		' The default is 90 and the factor is 0.97. Example: 8.73 / 0.97 = 9, then / 0.09 = 100
		' m2.
		If Val(Text1(28).Text) <> 0 Then
            gk = Val(Text1(28).Text)
		Else
            gk = 90
		End If
		
		gk = gk / 1000
		kol1 = Val(Form14.Text36(18).Text) / (0.97) / gk
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(33).Text)
            Form5.t1.Text = Form5.t1.Text & " Перегородки из газобетонных блоков:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(33).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		' Same scheme as the previous block, with its own thickness field Text1(29). It is charged
		' at the same rate, T1(33).
		If Val(Text1(29).Text) <> 0 Then
            gk = Val(Text1(29).Text)
		Else
            gk = 90
		End If
		
        gk = gk / 1000
        kol1 = Val(Form14.Text36(19).Text) / (0.97) / gk
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(33).Text)
            Form5.t1.Text = Form5.t1.Text & " Перегородки из пенобетонных блоков:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(33).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' The area Text1(9) counts only when Check2(21) is ticked.
		If Check2(21).CheckState = 1 Then
            kol1 = Val(Text1(9).Text)
		Else
            kol1 = 0
		End If
		
		If kol1 <> 0 Then
            kolkar = kol1
            st = kolkar * Val(Form8.T1(19).Text)
            Form5.t1.Text = Form5.t1.Text & " Перегородки из гипсокартона:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(19).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Text1(26).Text) <> 0 Then
            kolkar = Val(Text1(26).Text)
            st = kolkar * Val(Form8.T1(5).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж окон:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(5).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Text1(25).Text) <> 0 Then
            kolkar = Val(Text1(25).Text)
            st = kolkar * Val(Form8.T1(4).Text)
            Form5.t1.Text = Form5.t1.Text & " Монтаж дверей:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(4).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
        sys9 = sys8
		If Val(Text1(46).Text) <> 0 Then
            kolkar = Val(Text1(46).Text)
            st = kolkar * Val(Form8.T1(25).Text)
            Form5.t1.Text = Form5.t1.Text & " Мансарда под 'ключ':......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(25).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Text1(44).Text) <> 0 Then
            kolkar = Val(Text1(44).Text)
            st = kolkar * Val(Form8.T1(24).Text)
            Form5.t1.Text = Form5.t1.Text & " Скатная крыша под 'ключ':......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(24).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		' This block and the next are mutually exclusive on Form14.Text36(4). Unlike the other
		' items, this one has no nonzero check on its quantity, so when Text1(45) is 0 it still
		' appends a line with zero cost.
		If Val(Form14.Text36(4).Text) = 0 And Not Option1(6).Checked Then
            kolkar = Val(Text1(45).Text)
            st = kolkar * Val(Form8.T1(26).Text)
            Form5.t1.Text = Form5.t1.Text & " Плоская кровля по плите под 'ключ':......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(26).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Form14.Text36(4).Text) <> 0 Then
            ' Example: 110 / 1.1 = 100 m2 at rate T1(34).
            kolkar = Val(Form14.Text36(4).Text) / (1.1)
            st = kolkar * Val(Form8.T1(34).Text)
            Form5.t1.Text = Form5.t1.Text & " Плоская крыша по профлисту 'ключ':......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(34).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
		If Val(Form14.Text36(12).Text) <> 0 Then
            kolkar = Val(Form14.Text36(12).Text)
            st = kolkar * Val(Form8.T1(35).Text)
            Form5.t1.Text = Form5.t1.Text & " Плоская крыша из сендвичпанели под 'ключ':......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.T1(35).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
		End If
		
        ' The finishing items take their rates from Form8.Text1 rather than T1, at the same index
        ' as the Form11 field they pair with, e.g. Form11.Text1(8) with Form8.Text1(8).
        If Val(Form11.Text1(8).Text) <> 0 Then
            kolkar = Val(Form11.Text1(8).Text)
            st = kolkar * Val(Form8.Text1(8).Text)
            Form5.t1.Text = Form5.t1.Text & " Черновая штукатурка стен:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.Text1(8).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
        End If
        If Val(Form11.Text1(3).Text) <> 0 Then
            kolkar = Val(Form11.Text1(3).Text)
            st = kolkar * Val(Form8.Text1(3).Text)
            Form5.t1.Text = Form5.t1.Text & " Облицовка стен гипсокартоном:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.Text1(3).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
        End If
        If Val(Form11.Text1(2).Text) <> 0 Then
            kolkar = Val(Form11.Text1(2).Text)
            st = kolkar * Val(Form8.Text1(2).Text)
            Form5.t1.Text = Form5.t1.Text & " Гипсокартон на клей:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.Text1(2).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
        End If
        If Val(Form11.Text1(0).Text) <> 0 Then
            kolkar = Val(Form11.Text1(0).Text)
            st = kolkar * Val(Form8.Text1(0).Text)
            Form5.t1.Text = Form5.t1.Text & " Чистовая штукатурка стен:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.Text1(0).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
        End If
        sys9 = sys8
        ' This is the last item. nsr holds the running total of every line appended above.
        If Val(Form11.Text1(1).Text) <> 0 Then
            kolkar = Val(Form11.Text1(1).Text)
            st = kolkar * Val(Form8.Text1(1).Text)
            Form5.t1.Text = Form5.t1.Text & " Шпаклевание стен:......" & VB6.Format(kolkar, "0") & "м2 * " & VB6.Format(Val(Form8.Text1(1).Text), "0") & "руб/м2 = " & VB6.Format(st, "0.0#") & "руб" & Chr(13) + Chr(10)
            nsr += st
        End If
        
    End Sub
End Class
