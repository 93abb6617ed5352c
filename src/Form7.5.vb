' Handles a form's controls for entering construction quantities, going by its hint texts. Two
' check boxes either lock a Text1 field to a fixed value or unlock it and reset it to 0, then call
' ra. Dozens of small buttons show an information box explaining what to enter. A few buttons
' switch to other forms. Almost every path ends by copying sys8 into sys9, so any interaction,
' even reading a hint, refreshes that shared value. The check-box handlers do nothing while
' IsActivated is false. Buttons that open another form disable this one instead of showing the
' other form modally.
Option Strict Off
Option Explicit On
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on Check23_CheckStateChanged can bind to it.
    ''' </summary>
    Public WithEvents Check23 As System.Windows.Forms.CheckBox


    ''' <summary>
    ''' Switches Text1(2) between a locked fixed value of 1.58 and an editable field reset to 0,
    ''' then calls ra in both cases so it runs against the new text.
    ''' </summary>
    Private Sub Check23_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check23.CheckStateChanged
        ' While IsActivated is false, state changes leave the field, ra and sys9 untouched.
        If Not IsActivated Then Return
        ' FreeFile returns the next unused file number, so 2 means number 1 is taken and 2 is
        ' free. In that case the whole handler is skipped, including the sys9 copy.
        If FreeFile() = 2 Then Exit Sub
        ' Copied before the branch, so it happens on both check and uncheck, unlike Check3 where
        ' only the checked path copies.
        sys9 = sys8
        If Check23.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' ReadOnly only blocks typing; the next line can still set the text from code.
            Text1(2).ReadOnly = True
            Text1(2).Text = "1.58"
            ra()
        Else
            ' Unchecking does not restore what the user typed before. For example, typing 2.0,
            ' checking (giving 1.58) and then unchecking leaves 0, not 2.0.
            Text1(2).ReadOnly = False
            Text1(2).Text = "0"
            ra()
        End If
    End Sub

    ''' <summary>
    ''' Same lock-and-reset pattern as Check23, applied to Text1(51) with 17.8. There is no FreeFile
    ''' guard here.
    ''' </summary>
    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        If Not IsActivated Then Return
        If Check3.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(51).ReadOnly = True
            Text1(51).Text = "17.8"
            ra()
            ' Here sys9 is copied after ra runs, and only on the checked path.
            sys9 = sys8
        Else
            ' The unchecked path resets the field to 0 and calls ra but leaves sys9 unchanged.
            Text1(51).ReadOnly = False
            Text1(51).Text = "0"
            ra()
        End If
    End Sub

    ''' <summary>
    ''' Hint pattern used by most buttons below. MsgBox is modal and Information + OkOnly gives an
    ''' info icon with a single OK button. The sys9 copy on the next line runs only after the user
    ''' dismisses the box.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        MsgBox("Задайте толщину бетонной плиты, устраиваемой по грунту (засыпке)", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub

    Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        MsgBox("Задайте общую площадь монолитной плиты перекрытия и ее толщину. При использовании профлиста укажите среднюю толщину плиты с учетом рисунка гофра профлиста", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    ''' <summary>
    ''' The hint means values of 250, 380, 510 mm and so on. Command24 shows the identical text, so
    ''' edit both together.
    ''' </summary>
    Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        MsgBox("Начиная от 250мм кратно 130мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    ''' <summary>
    ''' Command23 and Command27 show the same text.
    ''' </summary>
    Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
        MsgBox("Как правило 120мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
        MsgBox("Толщина панели зависит от теплотехники, сортамента изготовителя, нагрузки на панель", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click
        ' Command25 shows the same text.
        MsgBox("Как правило кратно 200мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
        ' The stated rule is one-side area minus door openings, with the same area used for every
        ' selected material. Command16 and Command17 phrase the same rule for inner and outer
        ' walls.
        MsgBox("Задайте общую площадь (по одной стороне) перегородок с вычетом площади дверных проемов. Для каждого выбранного материала принимается заданная площадь.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click
        MsgBox("Задайте общую площадь (по одной стороне) внутрених стен с вычетом площади дверных проемов. Для каждого выбранного материала принимается заданная площадь.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
        MsgBox("Задайте общую площадь (по одной стороне) наружных стен с вычетом площади оконых и дверных проемов. Для каждого выбранного материала принимается заданная площадь.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click
        ' Command21 and Command30 show the same text.
        MsgBox("Как правило по расчету", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command19.Click
        ' Command20, Command31 and Command32 show the same text.
        MsgBox("Толщина стены зависит от теплотехники, сортамента изготовителя, нагрузки", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        MsgBox("Выберите пункт, если отсыпка выполняется скальным грунтом", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click
        MsgBox("Толщина стены зависит от теплотехники, сортамента изготовителя, нагрузки", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click
        MsgBox("Как правило по расчету", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click
        MsgBox("Толщина панели зависит от теплотехники, сортамента изготовителя, нагрузки на панель", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command23.Click
        MsgBox("Как правило 120мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command24.Click
        MsgBox("Начиная от 250мм кратно 130мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
        MsgBox("Как правило кратно 200мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command26.Click
        ' The only hint here offering two alternative sizes.
        MsgBox("Как правило 90 или 100мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command27.Click
        MsgBox("Как правило 120мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command28.Click
        MsgBox("Задайте общий объем сборных железобетонных прогонов", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
        MsgBox("Задайте общий вес металлических балок", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        MsgBox("Задайте среднюю толщину отсыпки под плитой", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command30.Click
        MsgBox("Как правило по расчету", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command31.Click
        MsgBox("Толщина стены зависит от теплотехники, сортамента изготовителя, нагрузки", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command32.Click
        MsgBox("Толщина стены зависит от теплотехники, сортамента изготовителя, нагрузки", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command33.Click
        ' The doubling the text describes is not performed here. Per the text, 50 m2 of partitions
        ' would count as 100 m2 of plasterboard.
        MsgBox("Выберите данную опцию, если перегородки выполняются из гипсокартона, при подсчете расхода гипсокартона его площадь будет автоматически увеличена в 2 раза.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command34.Click
        ' Per the text, 120 m2 of floor is 20 blocks of 6 m2. That gives 1200 kg of metal for
        ' precast, 2400 kg for monolithic over profiled sheet, or 4 m3 of purlins.
        MsgBox("При автоматическом подсчете приниматся на каждые 6м2 перекрытия 60кг металла для сборного перекрытия, 120кг для монолитного по профлисту или 0.2м3 прогонов для сборного перекрытия", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command35.Click
        MsgBox("Задайте общую площадь дверных проемов", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command36.Click
        MsgBox("Задайте общую площадь оконных проемов", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command37_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command37.Click
        ' Show is modeless, so the next line disables this form to stop input to it while Form13
        ' is open.
        Form13.Show()
        ' Nothing in this file sets Enabled back to True; that must happen when the opened form
        ' finishes.
        Me.Enabled = False
        sys9 = sys8

    End Sub
    Private Sub Command38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command38.Click
        MsgBox("Задайте строительный объем надземной части здания", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command39.Click
        MsgBox("Задайте общий вес металлических балок", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        MsgBox("Выберите пункт, если отсыпка выполняется щебнем", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command40.Click
        ' The assumed average sizes are windows 1.5x1.5 m and doors 1x2.1 m, applied only to 120
        ' mm facing brick. Command41 uses the same sizes for precast lintels.
        MsgBox("Задайте общий расход металлических перемычек. При автоматическом подсчете расход определяется как для среднего размера окон 1.5х1.5м, дверей 1х2.1м только для кладки из лицевого кирпича 120мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command41.Click
        MsgBox("Задайте общий расход сборных ж/б перемычек. При автоматическом подсчете расход определяется как для среднего размера окон 1.5х1.5м, дверей 1х2.1м и средней толщине стен, перегородок", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command42.Click
        MsgBox("Задайте объем бетона на ригели", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command43.Click
        MsgBox("Задайте общий вес металлических колонн", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command44.Click
        MsgBox("Задайте объем бетона на колонны", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command45_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command45.Click
        MsgBox("Задайте объем кирпичной кладки колонн", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command46_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command46.Click
        MsgBox("Выберите пункт, если монолитная плита заливается по несъемной опалубке - профлисту", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command47_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command47.Click
        MsgBox("Задайте объем сборных ж/б ригелей. ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command48_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command48.Click
        MsgBox("Задайте общий объем пиломатериалов на стропила и обрешетку", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command49_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command49.Click
        ' Per the text, 150 m2 of roof gives 6 m3 of timber.
        MsgBox("При автоматическом подсчете деревянных стропил и обрешетки принимается расход 0.04м3 на 1м2 кровли (мансарды и скатной)", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        MsgBox("Выберите пункт, если отсыпка выполняется местным грунтом с уплотнением", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command50_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command50.Click
        MsgBox("Задайте общий вес металлоконструкций на стропила ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command51_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command51.Click
        ' Per the text, 150 m2 of roof gives 1500 kg of steel plus 3 m3 of timber battens.
        MsgBox("При автоматическом подсчете металлических стропил принимается расход металла 10кг на 1м2 кровли (мансарды и скатной). Обрешетка принимается деревянная - расход 0.02м3 на 1м2 кровли (мансарды и скатной).", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command52_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command52.Click
        MsgBox("Задайте толщину цементно-песчаной штукатурки с наружной стороны стены", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command53_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command53.Click
        MsgBox("Задайте общую площадь наружных стен и крыши мансарды", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub

    Private Sub Command54_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command54.Click
        ' Command55 shows identical text.
        MsgBox("Задайте общую площадь кровли с учетом уклона", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub

    Private Sub Command55_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command55.Click
        MsgBox("Задайте общую площадь кровли с учетом уклона", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub

    Private Sub Command56_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command56.Click
        ' Hiding rather than closing keeps this form instance and its entered values for when it
        ' is shown again.
        Me.Visible = False
        Form1.Visible = True
        ' Copied before Activate, so the value is already set when Form1 receives focus.
        sys9 = sys8
        Form1.Activate()

    End Sub
    Private Sub Command57_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command57.Click
        MsgBox("Задайте толщину утеплителя в плоской кровле, в скатной кровле - случай холодного чердака (утеплитель по конструкциям покрытия)", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command58_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command58.Click
        MsgBox("Задайте толщину утеплителя в наружных конструкциях мансарды", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub

    Private Sub Command59_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command59.Click
        ' Same open-and-disable pattern as Command37, for Form8.
        Form8.Show()
        Me.Enabled = False
        sys9 = sys8

    End Sub
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        ' The automatic mode the text refers to is a bottom mesh of 5Вр1 bars at a 200x200 mm
        ' pitch.
        MsgBox("Задайте расход арматуры на 1м2 плиты, если плита армируется. При включении функции АВТО армирование принимается нижней сеткой 5Вр1 с шагом 200х200мм", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8

    End Sub
    Private Sub Command60_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command60.Click
        MsgBox("Задайте общую площадь бетонной плиты, устраиваемой по грунту (засыпке)", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command61_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command61.Click
        ' Per the text, 2 m3 of brick columns gives 11.2 kg, 2 m3 of monolithic columns 120 kg,
        ' and 2 m3 of beams 240 kg.
        MsgBox("При автоматическом учете арматуры принимается на 1м3 кирпичной кладки колонн 5.6кг, на 1м3 монолитной колонны 60кг и на 1м3 монолитных ригелей 120кг ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command62_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command62.Click
        ' Same open-and-disable pattern, for Form12.
        Form12.Show()
        Me.Enabled = False
        sys9 = sys8
    End Sub

    Private Sub Command63_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command63.Click
        ' Runs the Command64 click handler directly, as if that button were pressed, so its work
        ' finishes before Form5 opens. The sender passed is Command64 itself with fresh empty
        ' event args.
        Call Command64_Click(Command64, New System.EventArgs())
        Form5.Show()
        Me.Enabled = False
        sys9 = sys8

    End Sub

End Class
