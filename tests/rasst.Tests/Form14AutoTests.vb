Imports rasst.My

Public Class Form14AutoTests
    ' Raises the form's Activated event, which sets its "ready" flag as activation does, also for a
    ' form that a test uses without showing it.
    Private Shared Sub Activated(ByVal f As Form)
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
    End Sub

    ' Form7 open and ready, its roof, walls and floor inputs as the tests need them.
    Private Shared Function OpenForm7() As rasst.Form7
        Dim f7 = UI.Form7Shown()
        f7.Option1(3).Checked = True
        f7.Option1(5).Checked = True
        f7.Option1(8).Checked = True
        For Each i As Short In New Short() {31, 36, 40, 30, 8, 12, 13, 14, 16, 17, 53, 22, 21, 19, 7, 20, 6, 23, 24, 27, 28, 29}
            f7.Text1(i).Text = "0"
        Next
        f7.Text1(46).Text = "100"
        f7.Text1(44).Text = "60"
        f7.Text1(45).Text = "80"
        f7.Text1(48).Text = "200"
        f7.Text1(49).Text = "150"
        Return f7
    End Function

    Private Shared Sub Calculate(ByVal f7 As rasst.Form7)
        UI.Licensed(Sub() f7.Command64.PerformClick())
    End Sub

    ' The «Авто» boxes a test ticks are unticked again, so other tests' inputs stay as typed.
    Private Shared Sub UntickAuto()
        Dim i As Short
        For i = 0 To 22
            MyProject.Forms.Form14.Check37(i).CheckState = CheckState.Unchecked
        Next
        MyProject.Forms.Form14.Check36(25).CheckState = CheckState.Unchecked
        For i = 0 To 4
            MyProject.Forms.Form11.Check23(i).CheckState = CheckState.Unchecked
        Next
        MyProject.Forms.Form8.Ch1(34).CheckState = CheckState.Unchecked
        MyProject.Forms.Form8.Ch1(35).CheckState = CheckState.Unchecked
    End Sub

    <Fact>
    Public Sub RoofStairsFinishingMachineryAndOtherCostsAreFilledAndPriced()
        UI.Run(Sub()
                   Try
                       Dim f7 = OpenForm7()

                       ' Machinery: both hours on «Авто», rates typed.
                       f7.Command59.PerformClick()
                       Dim f8 = MyProject.Forms.Form8
                       f8.Ch1(34).CheckState = CheckState.Checked
                       f8.Ch1(35).CheckState = CheckState.Checked
                       f8.T1(27).Text = "1500"
                       f8.T1(28).Text = "1000"
                       f8.Text1(8).Text = "100"
                       f8.Close()

                       ' Materials and other costs (Form12 → Form14): the «Авто» boxes ticked, prices typed.
                       f7.Command62.PerformClick()
                       Dim f12 = MyProject.Forms.Form12
                       f12.Command3.PerformClick()
                       Dim f14 = MyProject.Forms.Form14
                       Activated(f14)
                       For Each i As Short In New Short() {0, 1, 4, 9, 16, 17, 21}
                           f14.Check37(i).CheckState = CheckState.Checked
                       Next
                       f14.Check36(25).CheckState = CheckState.Checked
                       f14.Text7(10).Text = "230"
                       f14.Text7(16).Text = "500"
                       f14.Text39(24).Text = "0"
                       f14.Text39(26).Text = "0"
                       f14.Close()
                       f12.Close()

                       ' Walls: slag external, brick internal, plasterboard partitions; 72 m2 precast slabs.
                       f7.Text1(11).Text = "200"
                       f7.Text1(10).Text = "60"
                       f7.Text1(9).Text = "40"
                       f7.Text1(8).Text = "400"
                       f7.Text1(21).Text = "250"
                       f7.Check2(21).CheckState = CheckState.Checked
                       f7.Text1(4).Text = "72"
                       f7.Text2.Text = "500"

                       ' Stairs: precast steps on metal stringers.
                       f7.Command72.PerformClick()
                       Dim f15 = MyProject.Forms.Form15
                       Activated(f15)
                       f15.Option1(3).Checked = True
                       f15.Text1(11).Text = "20"
                       f15.Text1(0).Text = "1.2"
                       f15.Close()

                       ' Interior finishing: rough and finish plaster, putty and framed plasterboard, each on «Авто».
                       f7.Command67.PerformClick()
                       Dim f11 = MyProject.Forms.Form11
                       Activated(f11)
                       For Each n As Short In New Short() {0, 1, 2, 4}
                           f11.Check2(n).CheckState = CheckState.Checked
                           f11.Check23(n).CheckState = CheckState.Checked
                       Next
                       f11.Close()

                       ' Vapour film: (mansard 100 + 80% of pitched 60 + flat 80) * 1.05 = 228 * 1.05
                       Assert.Equal("239.4", f14.Text36(0).Text)
                       ' Insulation: (100 * 150 + 0.8 * 60 * 200) / 1000; flat roof 80 * 200 / 1000
                       Assert.Equal("24.6", f14.Text36(1).Text)
                       Assert.Equal("16.0", f14.Text36(21).Text)
                       ' Profiled sheet (flat roof on profiled sheet): 80 * 1.1
                       Assert.Equal("88.0", f14.Text36(4).Text)
                       ' Metal tiles: (60 + 100) * 1.15
                       Assert.Equal("184.0", f14.Text36(9).Text)
                       ' Landings: 20 * 0.25; steps: 75% of 20 m2 in 1.2 m x 0.3 m steps, 41.7 rounded up
                       Assert.Equal("5.0", f14.Text36(17).Text)
                       Assert.Equal("42.0", f14.Text36(16).Text)
                       ' Rough plaster: slag walls 200 + both sides of brick internal walls 2 * 60;
                       ' plasterboard partitions are not plastered
                       Assert.Equal("320.0", f11.Text1(8).Text)
                       ' Finish plaster: the internal walls once, 200 + 60
                       Assert.Equal("260.0", f11.Text1(0).Text)
                       ' Putty: 200 + 2 * 60 + 2 * 40
                       Assert.Equal("400.0", f11.Text1(1).Text)
                       ' Framed plasterboard: 200 + 2 * 60, plasterboard partitions left out
                       Assert.Equal("320.0", f11.Text1(3).Text)
                       ' Crane: 72 / 1.2 / 6 = 10 slabs at 15 min
                       Assert.Equal("2.5", f8.T11(0).Text)
                       ' Foreman: 60000 per 1000 m3 * 500 / 1000
                       Assert.Equal("30000", f14.Text39(25).Text)

                       Calculate(f7)
                       Dim t = MyProject.Forms.Form5.t1.Text
                       Dim total = f7.Label52.Text
                       ' 184 * 230 = 42320; 320 * 100 = 32000; 2.5 * 1500 = 3750
                       Assert.Contains(" Металлочерепица:......184м2 * 230руб/м2 = 42320.0руб", t)
                       Assert.Contains(" Черновая штукатурка стен:......320м2 * 100руб/м2 = 32000.0руб", t)
                       Assert.Contains(" Зарплата прораба:......30000руб", t)
                       Assert.Contains(" Сборные ж/б ступени:......42шт * 500руб/шт = 21000.0руб", t)
                       Assert.Contains(" Работа крана:......3ч * 1500руб/ч = 3750.0руб", t)
                       ' Dearer tiles add 184 * 1000 = 184,000 roubles, 184 thousand, to the total.
                       f14.Text7(10).Text = "1230"
                       Calculate(f7)
                       Assert.Equal(Val(total.Replace(",", "")) + 184, Val(f7.Label52.Text.Replace(",", "")))
                       f7.Command56.PerformClick()
                   Finally
                       UntickAuto()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUntickedAutoBoxKeepsTheTypedValue()
        UI.Run(Sub()
                   Try
                       Dim f7 = OpenForm7()
                       Dim f14 = MyProject.Forms.Form14
                       Activated(f14)
                       f14.Check37(9).CheckState = CheckState.Checked
                       f14.Check37(9).CheckState = CheckState.Unchecked
                       f14.Text36(9).Text = "123"
                       Dim f11 = MyProject.Forms.Form11
                       UI.Opens(f11, f7.Command67)
                       f11.Check2(0).CheckState = CheckState.Checked
                       f11.Check23(0).CheckState = CheckState.Unchecked
                       ' Typed into the emptied box, its tick on, as a user types it.
                       f11.Text1(8).Text = ""
                       f11.Text1(8).Focus()
                       SendKeys.SendWait("77")
                       Application.DoEvents()
                       f11.Close()

                       f7.Text1(44).Text = "90"
                       f7.Text1(11).Text = "250"

                       Assert.Equal("123", f14.Text36(9).Text)
                       Assert.Equal("77", f11.Text1(8).Text)
                   Finally
                       UntickAuto()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AFlatRoofOfSandwichPanelsTakesNoProfiledSheetRollsOrVapourFilm()
        UI.Run(Sub()
                   Try
                       Dim f7 = OpenForm7()
                       Dim f14 = MyProject.Forms.Form14
                       Activated(f14)
                       For Each i As Short In New Short() {0, 4, 12, 15}
                           f14.Check37(i).CheckState = CheckState.Checked
                       Next

                       f7.Option1(6).Checked = True

                       ' Panels take the flat roof's 80 m2; the vapour film only (100 + 0.8 * 60) * 1.05
                       Assert.Equal("80.0", f14.Text36(12).Text)
                       Assert.Equal("0.0", f14.Text36(4).Text)
                       Assert.Equal("0.0", f14.Text36(15).Text)
                       Assert.Equal("155.4", f14.Text36(0).Text)
                       f7.Option1(5).Checked = True
                       ' Back on profiled sheet: rolls 80 * 1.05 in 2 layers, no panels
                       Assert.Equal("168.0", f14.Text36(15).Text)
                       Assert.Equal("0.0", f14.Text36(12).Text)
                   Finally
                       UntickAuto()
                   End Try
               End Sub)
    End Sub
End Class
