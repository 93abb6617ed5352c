Imports rasst.My

' The zero cycle (Form1) from the program's start in demo mode, inputs under the demo caps:
' the calculation ("Расчет", "Отчет") and the forms that feed it or that it opens.
' City prices (Form3's designer values): work Text5 350 руб/м3, Text1 150 руб/м2, Text2 100 руб/м2,
' Text3 2100 руб/м3, Text4 300 руб/шт, Text10 100 руб/м2, Text11 200 руб/м2; machines Text8 crane,
' Text7 pile driver, Text6 loader 1500 руб/ч; Text27(0..18) materials and other costs.
Public Class Form1Tests
    ' Ticks "Авто" boxes afresh, so that each one's handler fills its field now.
    Private Shared Sub Auto(ByVal ParamArray boxes() As CheckBox)
        ' Each box is first unticked and then ticked. A WinForms CheckBox raises no state-change
        ' event when it is set to the state it already has. Without the Unchecked step, a box left
        ' ticked by an earlier test would not run its handler, and its field would keep a stale
        ' value.
        For Each box In boxes
            box.CheckState = CheckState.Unchecked
            box.CheckState = CheckState.Checked
        Next
    End Sub

    ' Opens the materials form as the user does ("Материалы и дополнительные затраты"), ticks the
    ' given "Авто" boxes there and closes it.
    Private Shared Sub AutoMaterials(ByVal f As rasst.Form1, ByVal ParamArray indexes() As Integer)
        ' The forms come from MyProject.Forms, which all tests share. So whatever a previous test
        ' left on Form2 is still there unless it is ticked afresh here.
        Dim f2 = MyProject.Forms.Form2
        UI.Opens(f2, f.Command33)
        ' Each index is passed through Auto, so every listed Check36 box refills its Text36
        ' quantity or price now, before Form2 closes.
        For Each i In indexes
            Auto(f2.Check36(i))
        Next
        f2.Close()
    End Sub

    ' A strip 10 m long, 400 mm wide and 500 mm high, with no cushion.
    Private Shared Sub Strip(ByVal f As rasst.Form1)
        ' These values drive every worked figure below. Text5 is the length in m, Combo1 the width
        ' in mm and Combo2 the height in mm. Text32 at 0 means there is no cushion, which bypasses
        ' the rule that a cushion must be wider than the strip.
        f.Text5.Text = "10"
        f.Combo1.Text = "400"
        f.Combo2.Text = "500"
        f.Text32.Text = "0"
    End Sub

    <Fact>
    Public Sub StripOfBlocksIsPricedFromTheCityPrice()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   ' Clicking Image1 picks the strip of FBS blocks. Image2, Image3 and Image4 pick
                   ' the other foundation types in the tests below, and Image1 later switches back
                   ' to this one.
                   UI.Click(f.Image1)
                   f.Option3.Checked = True
                   ' With Check1 off, the earthworks total stays at 0.0, as asserted below. The
                   ' bored-pile test turns it on to get the drilling line.
                   f.Check1.CheckState = CheckState.Unchecked
                   Strip(f)
                   ' Every Form1 «Авто» box is ticked afresh. Quantities, hours and rates are then
                   ' derived from the strip above and the city price, not from values an earlier
                   ' test left on the shared form.
                   Auto(f.Check2, f.Check5, f.Check15, f.Check16, f.Check17, f.Check24, f.Check25, f.Check26,
                        f.Check11, f.Check12, f.Check13, f.Check14, f.Check18, f.Check19, f.Check20, f.Check21, f.Check22, f.Check23)
                   ' Enumerable.Range(0, 30) yields indexes 0 to 29, so every Check36 box on Form2
                   ' fills its own value.
                   AutoMaterials(f, Enumerable.Range(0, 30).ToArray())
                   ' Answer collects the text of each message box shown during the press. An empty
                   ' result means the inputs passed every check and no warning came up. The
                   ' cushion test below shows the opposite case.
                   Assert.Empty(MessageBoxes.Answer(Sub() UI.Press(f.Command39)))
                   ' Strip of FBS blocks, L = 10 m, 400 x 500 mm, no cushion, no earthworks.
                   ' Materials (Form2.2.vb cases 0, 7, 8, 9): щебень 10·(0.4+0.2)·0.1 = 0.6 → 1 м3 · 450 = 450;
                   '   ФБС 10·0.4·0.5·0.966 = 1.93 → 2 м3 · 3300 = 6600; рулон 10·0.5·1.05 = 5.25 → 5 м2 · 86
                   '   = 430; битум 10·0.5·2·1.25 = 12.5 → 13 кг · 15 = 195; total 7675.
                   ' Work (Form1.4.vb:171-205): excavation 0.5·(0.4+1+0.5)·10 = 9.5 → 10 м3, by hand 5 % → 1 м3
                   '   · 350 = 350; sole 10·0.4 = 4 м2, compaction · 150 = 600, preparation · 100 = 400;
                   '   monolith 0; mounting 2/2.4/0.36 = 2.31 шт · 300 = 694; обмазка 13/1.25 = 10.4 м2 · 100
                   '   = 1040; наплавляемая 5 м2 · 200 = 1000; total 4084.
                   ' Machines: crane 10000·400·500/600/2400/600·0.25 = 0.58 → 1 ч, loader 10/10 = 1 ч, pile
                   '   driver 0 ч; 2 · 1500 = 3000.
                   ' Other (Form2.2.vb cases 23-28, Form1.4.vb:228-264): dewatering 10000·10/50 = 2000, waste
                   '   5 %·5 % of 7675 = 19, foreman 20000·10/50 = 4000, transport 5 % of 7675 = 384, power
                   '   1000·10/50 = 200, other 5000·10/50 = 1000; total 7603.
                   ' Total 7675 + 4084 + 3000 + 7603 = 22362 руб = 22 тыс.руб.
                   Dim report = MyProject.Forms.Form5.t1.Text
                   ' Quantities appear rounded to whole units, for example 1.93 → 2 м3, and sums
                   ' use thousand separators ("6,600"). The "____" after the bitumen line proves
                   ' it is the last material, so no other Form2 material slipped into the list.
                   Assert.Contains(" Материалы:" & vbNewLine & vbNewLine &
                                   " Щебень........................................1(м3) - 450 руб" & vbNewLine &
                                   " Блоки ФБС.................................2(м3) - 6,600 руб" & vbNewLine &
                                   " Рулон. гидроизоляция..............5(м2) - 430 руб" & vbNewLine &
                                   " Битум.......................................13(кг) - 195 руб" & vbNewLine & "____", report)
                   Assert.Contains(" Монтаж сборных элементов............2(шт) - 694 руб", report)
                   Assert.Contains(" Транспортные расходы.............384 руб", report)
                   ' Totals are shown in thousands with uneven decimals: 7675 → 7.68, 4084 → 4.08,
                   ' 3000 → 3.0, 7603 → 7.6. All five lines must match in this order.
                   Assert.Contains(" ВСЕГО:" & vbNewLine &
                                   " Земляные работы ..............0.0 тыс.руб" & vbNewLine &
                                   " Материалы ............................7.68 тыс.руб" & vbNewLine &
                                   " Работа ....................................4.08 тыс.руб" & vbNewLine &
                                   " Машины и механизмы ............3.0 тыс.руб" & vbNewLine &
                                   " Прочие расходы ...................7.6 тыс.руб", report)
                   ' The grand total 22362 is shown as 22 both in the report and in Label43, so
                   ' the two must agree.
                   Assert.Contains(" ИТОГО:                       22 тыс.руб", report)
                   Assert.Equal("22", f.Label43.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The cushion is 400 mm, exactly the strip's width. Equal widths are rejected just like
    ''' narrower ones, which makes this the boundary case.
    ''' </summary>
    <Fact>
    Public Sub CushionNotWiderThanTheStripGivesNoReport()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   UI.Click(f.Image1)
                   Strip(f)
                   f.Text32.Text = "400"
                   ' The report text is emptied first. The final check can then prove nothing was
                   ' written, and not merely that Form5 stayed hidden.
                   MyProject.Forms.Form5.t1.Text = ""
                   Dim shown = MessageBoxes.Answer(Sub() UI.Press(f.Command57))
                   Assert.Equal({"Исходные данные: Ширина подушки должна быть больше ширины ленты!"}, shown)
                   Assert.False(MyProject.Forms.Form5.Visible)
                   Assert.Equal("", MyProject.Forms.Form5.t1.Text)
                   ' After the warning, Form1 stays enabled and the user stays on it. A report
                   ' that does open disables Form1, as the next test shows.
                   Assert.True(f.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheReportEnablesForm1Again()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   UI.Click(f.Image1)
                   Strip(f)
                   Dim f5 = MyProject.Forms.Form5
                   UI.Opens(f5, f.Command57)
                   Assert.True(f5.Visible)
                   ' The report always begins with an empty line before its heading, so StartsWith
                   ' must include vbNewLine.
                   Assert.StartsWith(vbNewLine & " РАСЧЕТ СТОИМОСТИ СТРОИТЕЛЬСТВА НУЛЕВОГО ЦИКЛА", f5.t1.Text)
                   ' While the report is open, Form1 is disabled. Closing Form5 is the only step
                   ' here that enables it again.
                   Assert.False(f.Enabled)
                   f5.Close()
                   Assert.False(f5.Visible)
                   Assert.True(f.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CityPriceOpensForMagnitogorskAndReturns()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   ' FindStringExact returns -1 when the city is missing, and that would clear the
                   ' selection. The test therefore relies on the city being in Combo4's list.
                   f.Combo4.SelectedIndex = f.Combo4.FindStringExact("Магнитогорск")
                   Dim f3 = MyProject.Forms.Form3
                   UI.Opens(f3, f.Command35)
                   Assert.True(f3.Visible)
                   Assert.False(f.Enabled)
                   f3.Close()
                   Assert.True(f.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MaterialsFormTakesItsAutoValuesFromForm1AndTheCityPrice()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   ' Image5 selects the monolithic strip whose concrete the later comment works
                   ' out.
                   UI.Click(f.Image5)
                   Strip(f)
                   Dim f2 = MyProject.Forms.Form2
                   UI.Opens(f2, f.Command33)
                   Assert.True(f2.Visible)
                   Assert.False(f.Enabled)
                   ' The expected text includes its leading space, so any change to how this value
                   ' is formatted breaks the assertion.
                   Assert.Equal(" 2", f.Text29.Text)
                   Auto(f2.Check36(1), f2.Check36(11), f2.Check36(23))
                   ' Monolithic strip: concrete 10·0.4·0.5 = 2 м3 at the city's 2300 руб/м3 (Form3.Text27(1));
                   ' dewatering 10000 руб per 50 m of strip: 10000·10/50 = 2000.
                   Assert.Equal("2", f2.Text36(1).Text)
                   Assert.Equal("2300", f2.Text36(11).Text)
                   Assert.Equal("2000", f2.Text36(23).Text)
                   ' A quantity typed with a decimal comma gets a dot, and the digits after it stay in place.
                   f2.Check36(1).CheckState = CheckState.Unchecked
                   ' Focus and SelectAll make the SendKeys text replace the old "2" in this box.
                   ' DoEvents lets the key messages be handled before the value is read.
                   f2.Text36(1).Focus()
                   f2.Text36(1).SelectAll()
                   SendKeys.SendWait("2,5")
                   Application.DoEvents()
                   Assert.Equal("2.5", f2.Text36(1).Text)
                   ' The tick is turned back on, leaving Form2 in «Авто» for the tests that
                   ' follow.
                   f2.Check36(1).CheckState = CheckState.Checked
                   f2.Close()
                   Assert.False(f2.Visible)
                   Assert.True(f.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompanyPriceTypedIntoForm4ReachesForm1AndTheReport()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   UI.Click(f.Image1)
                   Strip(f)
                   ' With these three boxes off, their fields keep whatever they already hold,
                   ' while the quantities below are typed by hand.
                   f.Check24.CheckState = CheckState.Unchecked
                   f.Check25.CheckState = CheckState.Unchecked
                   f.Check26.CheckState = CheckState.Unchecked
                   ' Typed quantities: 1 м3 of hand excavation, 4 м2 of compaction and 4 м2 of
                   ' preparation, matching the 100·1, 10·4 and 20·4 in the report check.
                   f.Text30.Text = "1"
                   f.Text31.Text = "4"
                   f.Text33.Text = "4"
                   Dim f2 = MyProject.Forms.Form2
                   ' These Form2 boxes are unticked so the typed quantities stand. Bitumen of 10
                   ' kg gives 10/1.25 = 8 м2 of coating, and 5 м2 is the fused roll.
                   For Each i In {1, 7, 8, 9, 29}
                       f2.Check36(i).CheckState = CheckState.Unchecked
                   Next
                   f2.Text36(1).Text = "2"
                   f2.Text36(7).Text = "0"
                   f2.Text36(29).Text = "2"
                   f2.Text36(9).Text = "10"
                   f2.Text36(8).Text = "5"
                   ' These rate boxes are ticked afresh so they hold the city price before the
                   ' company's rates replace them.
                   Auto(f.Check11, f.Check18, f.Check19, f.Check20, f.Check21, f.Check22, f.Check23)
                   f.Combo5.SelectedIndex = f.Combo5.FindStringExact("СтройПример")
                   Dim f4 = MyProject.Forms.Form4
                   UI.Opens(f4, f.Command19)
                   Assert.True(f4.Visible)
                   Assert.False(f.Enabled)
                   ' Form4's Text28 down to Text22 land in Form1's fields of the same numbers,
                   ' checked one by one in reverse order below.
                   f4.Text28.Text = "100"
                   f4.Text27.Text = "10"
                   f4.Text26.Text = "20"
                   f4.Text25.Text = "1000"
                   f4.Text24.Text = "500"
                   f4.Text23.Text = "50"
                   f4.Text22.Text = "30"
                   ' Pressing Command13 hides Form4 and enables Form1 again, but it does not yet
                   ' copy the rates.
                   UI.Press(f4.Command13)
                   Assert.False(f4.Visible)
                   Assert.True(f.Enabled)
                   ' Command8 copies the company rates into Form1 and unticks all seven «Авто»
                   ' boxes, so the calculation prices with the typed rates instead of refilling
                   ' the city price.
                   UI.Press(f.Command8)
                   Assert.Equal({"30", "50", "500", "1000", "20", "10", "100"}, {f.Text22.Text, f.Text23.Text, f.Text24.Text, f.Text25.Text, f.Text26.Text, f.Text27.Text, f.Text28.Text})
                   Assert.All({f.Check11, f.Check18, f.Check19, f.Check20, f.Check21, f.Check22, f.Check23}, Sub(c) Assert.Equal(CheckState.Unchecked, c.CheckState))
                   UI.Press(f.Command39)
                   ' The company's rates times the quantities typed above: 100·1 = 100; 10·4 = 40; 20·4 = 80;
                   ' 1000·2 = 2000; 500·(0/2.4/0.36 + 2 cushions) = 1000; 50·10/1.25 = 400; 30·5 = 150; 3770.
                   Assert.Contains(" Работа:" & vbNewLine & vbNewLine &
                                   " Разраб. грунта вручную ...................1(м3) - 100 руб" & vbNewLine &
                                   " Уплотнение грунта............................4(м2) - 40 руб" & vbNewLine &
                                   " Устройство подготовки......................4(м2) - 80 руб" & vbNewLine &
                                   " Устройство ж/б монолита..................2(м3) - 2,000 руб" & vbNewLine &
                                   " Монтаж сборных элементов............2(шт) - 1,000 руб" & vbNewLine &
                                   " Обмазка битумом..............................8(м2) - 400 руб" & vbNewLine &
                                   " Наплавляемая гидроизоляция.........5(м2) - 150 руб" & vbNewLine, MyProject.Forms.Form5.t1.Text)
                   ' The work sum 3770 is shown in thousands as 3.77.
                   Assert.Contains(" Работа ....................................3.77 тыс.руб", MyProject.Forms.Form5.t1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AuthorsWindowOpensBesideForm1()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   Dim f6 = MyProject.Forms.Form6
                   ' The authors' window is the only window in these tests that leaves Form1
                   ' enabled while it is open.
                   UI.Opens(f6, f.Command40)
                   Assert.True(f6.Visible)
                   Assert.True(f.Enabled)
                   UI.Press(f6.Command1)
                   Assert.False(f6.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboveGroundPartOpensAndReturns()
        UI.Run(Sub()
                   ' Form7Shown leaves Form7 visible and Form1 hidden. Command56 reverses both.
                   Dim f7 = UI.Form7Shown()
                   Dim f = MyProject.Forms.Form1
                   Assert.True(f7.Visible)
                   Assert.False(f.Visible)
                   UI.Press(f7.Command56)
                   Assert.False(f7.Visible)
                   Assert.True(f.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DrivenPilesTakeThePileDriverFromTheCityPrice()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   UI.Click(f.Image1)
                   UI.Click(f.Image2)
                   ' Picking driven piles sets Option2, enables Text20 for the pile-driver rate
                   ' and disables Text13.
                   Assert.True(f.Option2.Checked)
                   Assert.True(f.Text20.Enabled)
                   Assert.False(f.Text13.Enabled)
                   Strip(f)
                   ' Check29 fills the pile count and Check16 the hours. Check13 pulls the
                   ' pile-driver rate from the city price into Text20.
                   Auto(f.Check29, f.Check16, f.Check13)
                   ' Piles 10/2 + 1 = 6, one hour each, pile driver at the city's 1500 руб/ч (Form3.Text7).
                   Assert.Equal("1500", f.Text20.Text)
                   Assert.Equal("6", f.Text16.Text)
                   ' Only the piles box on Form2 is ticked afresh, so the pile price comes from
                   ' the city price.
                   AutoMaterials(f, 16)
                   UI.Press(f.Command39)
                   ' Piles 6 · 6000 (Form3.Text27(6)) = 36000; pile driver 6 · 1500 = 9000.
                   Assert.Contains(" Сваи.............................................6(шт) - 36,000 руб", MyProject.Forms.Form5.t1.Text)
                   Assert.Contains(" Копер................6(ч) - 9,000 руб", MyProject.Forms.Form5.t1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BoredPilesAddDrillingToTheEarthworks()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   UI.Click(f.Image1)
                   UI.Click(f.Image3)
                   Assert.True(f.Option1.Checked)
                   ' Ticking Check1 here, unlike in the strip test, lets the drilling appear among
                   ' the earthworks.
                   f.Check1.CheckState = CheckState.Checked
                   Strip(f)
                   Auto(f.Check29, f.Check8)
                   UI.Press(f.Command39)
                   ' Bored piles 10/2 + 1 = 6 at the city's drilling 600 руб (Form3.Text13): 3600.
                   Assert.Contains(" Работа бурмашины ..............3,600 руб", MyProject.Forms.Form5.t1.Text)
                   ' Bored piles are drilled, not bought, so the report has no piles line.
                   Assert.DoesNotContain("Сваи", MyProject.Forms.Form5.t1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BeamsArePricedAndMountedOnlyUnderIsolatedFoundations()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   UI.Click(f.Image1)
                   UI.Click(f.Image4)
                   Strip(f)
                   ' Text1 is the number of isolated foundations. One beam goes under each, which
                   ' yields the 4 beams below.
                   f.Text1.Text = "4"
                   Auto(f.Check32)
                   AutoMaterials(f, 7, 17, 29)
                   UI.Press(f.Command39)
                   ' One beam per foundation: 4 · 6000 (Form3.Text27(7)) = 24000, and 4 elements to mount.
                   Assert.Contains(" Фундам. балки ........................4(шт) - 24,000 руб", MyProject.Forms.Form5.t1.Text)
                   ' Only the count is matched, because the mounting price is not the point of
                   ' this check.
                   Assert.Contains(" Монтаж сборных элементов............4(шт)", MyProject.Forms.Form5.t1.Text)
                   ' Back to the strip of blocks: the 4 beams stay in Text8 but no longer count; the FBS
                   ' blocks 10·0.4·0.5·0.966 = 1.93 → 2 м3 are 2/2.4/0.36 = 2.31 → 2 elements.
                   UI.Click(f.Image1)
                   UI.Press(f.Command39)
                   Assert.DoesNotContain("Фундам. балки", MyProject.Forms.Form5.t1.Text)
                   Assert.Contains(" Монтаж сборных элементов............2(шт)", MyProject.Forms.Form5.t1.Text)
               End Sub)
    End Sub
End Class
