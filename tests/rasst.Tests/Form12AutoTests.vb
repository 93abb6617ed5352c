Imports rasst.My

' Form7's inputs fill Form12's AUTO quantities (Module2), and Command64 prices them.
Public Class Form12AutoTests
    ' Form7 shown and ready, every Form7 input and Form11 area at 0, no belt, and every price, rate
    ' and other cost at 0, so that the report holds only what a test sets.
    Private Shared Sub Start()
        Dim f7 = UI.Form7Shown()
        For i As Short = 0 To 54
            f7.Text1(i).Text = "0"
        Next
        f7.Check2(42).CheckState = CheckState.Unchecked
        For Each i As Short In {0, 1, 2, 3, 8}
            MyProject.Forms.Form11.Text1(i).Text = "0"
        Next
        For i As Short = 0 To 31
            If i <> 25 Then MyProject.Forms.Form12.Text37(i).Text = "0"
        Next
        For i As Short = 0 To 37
            MyProject.Forms.Form8.T1(i).Text = "0"
        Next
        For i As Short = 0 To 28
            If i < 26 Then MyProject.Forms.Form14.Text7(i).Text = "0"
            If i > 23 Then MyProject.Forms.Form14.Text39(i).Text = "0"
        Next
    End Sub

    ' Runs the test on the UI thread, then unticks Form12's «Авто» boxes for the other tests.
    Private Shared Sub Run(ByVal action As Action)
        UI.Run(Sub()
                   Try
                       action()
                   Finally
                       For i As Short = 0 To 31
                           If i < 26 Or i > 28 Then MyProject.Forms.Form12.Check37(i).CheckState = CheckState.Unchecked
                       Next
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub EnteredBuildingFillsTheAutoQuantitiesAndTheReportPricesThem()
        Run(Sub()
                Start()
                Dim f7 = MyProject.Forms.Form7
                Dim f12 = MyProject.Forms.Form12
                For Each i As Short In {2, 3, 6, 7, 14, 15, 16, 18, 20, 22}
                    f12.Check37(i).CheckState = CheckState.Checked
                Next
                f7.Text1(11).Text = "100"  ' external walls, m2
                f7.Text1(10).Text = "50"   ' internal walls
                f7.Text1(9).Text = "40"    ' partitions
                f7.Text1(8).Text = "400"   ' external slag block, mm
                f7.Text1(13).Text = "120"  ' facing brick
                f7.Text1(15).Text = "100"  ' insulation
                f7.Text1(21).Text = "250"  ' internal solid brick
                f7.Text1(6).Text = "380"   ' internal ceramic stone
                f7.Text1(23).Text = "100"  ' slag block partitions
                f7.Text1(5).Text = "50"    ' monolithic floor, m2
                f7.Text1(52).Text = "200"  ' its thickness, mm
                f7.Text1(51).Text = "17.8" ' its rebar, kg/m2
                f7.Text1(37).Text = "2"    ' monolithic columns, m3
                f7.Text1(38).Text = "1.5"  ' brick columns, m3

                ' 50 * 200 / 1000 + 2 = 12 m3
                Assert.Equal("12.0", f12.Text36(2).Text)
                ' 50 * 17.8 = 890 kg
                Assert.Equal("890.0", f12.Text36(3).Text)
                ' 100 * 400 / 1000 * 0.85 = 34
                Assert.Equal("34.0", f12.Text36(14).Text)
                ' (50 * 250 / 1000 + 1.5) * 0.85 = 11.9
                Assert.Equal("11.9", f12.Text36(15).Text)
                ' 100 * 120 / 1000 * 0.85 = 10.2
                Assert.Equal("10.2", f12.Text36(16).Text)
                ' 100 * 100 / 1000 = 10
                Assert.Equal("10.0", f12.Text36(18).Text)
                ' 50 * 380 / 1000 * 0.85 = 16.15
                Assert.Equal("16.15", f12.Text36(20).Text)
                ' 40 * 100 / 1000 * 0.9 = 3.6
                Assert.Equal("3.6", f12.Text36(22).Text)
                ' Mortar: the masonry's joints (40 + 14 + 12 + 19) * 0.15 + 4 * 0.1 = 13.15 m3; sand
                ' 13.15 * 1000 / 2400 = 5.479 m3; cement 13.15 * 300 / 1100 = 3.58636 t
                Assert.Equal("5.48", f12.Text36(6).Text)
                Assert.Equal("3586.36", f12.Text36(7).Text)

                f12.Text37(2).Text = "5000"
                f12.Text37(3).Text = "60000"
                f12.Text37(14).Text = "4000"
                f12.Text37(15).Text = "10000"
                MyProject.Forms.Form8.T1(9).Text = "1000"
                UI.Licensed(Sub() f7.Command64.PerformClick())

                Dim t = MyProject.Forms.Form5.t1.Text
                Assert.Contains(" Бетон:......12.0м3 * 5000руб/м3 = 60000.0руб", t)
                Assert.Contains(" Арматура:......0.89т * 60000руб/т = 53400.0руб", t)
                Assert.Contains(" Шлакоблок (стены):......34.0м3 * 4000руб/м3 = 136000.0руб", t)
                Assert.Contains(" Кирпич полнотелый:......11.9м3 * 10000руб/м3 = 119000.0руб", t)
                ' The masonry rabota recovers is the one entered: 34 / 0.85 = 100 * 0.4 = 40 m3.
                Assert.Contains(" Кладка стен из шлакоблока:......40м3 * 1000руб/м3 = 40000.0руб", t)
                ' 60000 + 53400 + 136000 + 119000 + 40000 = 408400 roubles
                Assert.Equal("408", f7.Label52.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub UntickedAutoKeepsTheTypedQuantity()
        Run(Sub()
                Start()
                Dim f12 = MyProject.Forms.Form12
                f12.Check37(2).CheckState = CheckState.Unchecked
                f12.Text36(2).Text = "7.5"
                MyProject.Forms.Form7.Text1(5).Text = "50"
                MyProject.Forms.Form7.Text1(52).Text = "200"
                Assert.Equal("7.5", f12.Text36(2).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BeltConcreteAndRebarCountOnlyWithTheBelt()
        Run(Sub()
                Start()
                Dim f7 = MyProject.Forms.Form7
                Dim f12 = MyProject.Forms.Form12
                f12.Check37(2).CheckState = CheckState.Checked
                f12.Check37(3).CheckState = CheckState.Checked
                Dim f10 = MyProject.Forms.Form10
                f10.Text1(9).Text = "20"   ' belt length, m
                f10.Text1(10).Text = "300" ' height, mm
                f10.Text1(11).Text = "250" ' width, mm
                f10.Text1(2).Text = "4"    ' rebar, kg/m
                f7.Text1(5).Text = "50"
                f7.Text1(52).Text = "200"
                ' 50 * 200 / 1000 = 10 m3, no belt
                Assert.Equal("10.0", f12.Text36(2).Text)
                Assert.Equal("0.0", f12.Text36(3).Text)
                ' Ticking the belt runs no rb (the Check2 handler's final Else), the next edit does.
                f7.Check2(42).CheckState = CheckState.Checked
                f7.Text1(52).Text = "200.0"
                ' 10 + 20 * 0.3 * 0.25 = 11.5 m3; 20 * 4 = 80 kg
                Assert.Equal("11.5", f12.Text36(2).Text)
                Assert.Equal("80.0", f12.Text36(3).Text)
                f7.Check2(42).CheckState = CheckState.Unchecked
            End Sub)
    End Sub

    <Fact>
    Public Sub OpeningsBlocksMixesAndBoardLiningFillTheirAutoQuantitiesAndTheReportPricesThem()
        Run(Sub()
                Start()
                Dim f7 = MyProject.Forms.Form7
                Dim f12 = MyProject.Forms.Form12
                For Each i As Short In {4, 9, 10, 13, 30, 31}
                    f12.Check37(i).CheckState = CheckState.Checked
                Next
                ' Foam: (90 m2 of windows / 2.25 + 40 m2 of doors / 2) blocks * 0.75 l
                f7.Text1(26).Text = "90"
                f7.Text1(25).Text = "40"
                Assert.Equal("45.0", f12.Text36(4).Text)
                ' Mansard lined with boards: 100 m2 * 0.025 m3
                f7.Option1(7).Checked = True
                f7.Text1(46).Text = "100"
                Assert.Equal("2.5", f12.Text36(13).Text)

                ' Block glue: 25 kg per m3 of Form14's wall and partition blocks.
                f7.Command62.PerformClick()
                f12.Command3.PerformClick()
                Dim f14 = MyProject.Forms.Form14
                UI.Activated(f14)
                f14.Text36(13).Text = "4"
                f14.Text36(18).Text = "2"
                f14.Text36(14).Text = "3"
                f14.Text36(19).Text = "1"
                Assert.Equal("150.0", f12.Text36(9).Text)
                Assert.Equal("100.0", f12.Text36(10).Text)
                f14.Close()
                f12.Close()

                ' Finish plaster of dry mix: 100 m2 * 5 mm * 1.5 kg; putty mix: 200 m2 * 1.2 kg.
                f7.Command67.PerformClick()
                Dim f11 = MyProject.Forms.Form11
                UI.Activated(f11)
                f11.Check2(5).CheckState = CheckState.Checked
                f11.Text1(0).Text = "100"
                f11.Text1(1).Text = "200"
                Assert.Equal("750.0", f12.Text36(30).Text)
                Assert.Equal("240.0", f12.Text36(31).Text)
                f11.Close()

                f12.Text37(4).Text = "300"
                f12.Text37(9).Text = "20"
                f12.Text37(10).Text = "25"
                f12.Text37(30).Text = "10"
                f12.Text37(31).Text = "15"
                UI.Licensed(Sub() f7.Command64.PerformClick())
                Dim t = MyProject.Forms.Form5.t1.Text
                Assert.Contains(" Пена монтажная:......45л * 300руб/л = 13500.0руб", t)
                Assert.Contains(" Клей (сухой) для газобетонных блоков, кг:......150.0кг * 20руб/кг = 3000.0руб", t)
                Assert.Contains(" Клей (сухой) для пенобетонных блоков:......100.0кг * 25руб/кг = 2500.0руб", t)
                Assert.Contains(" Сухая штукатурная смесь:......750.0кг * 10руб/кг = 7500.0руб", t)
                Assert.Contains(" Сухая смесь для шпаклевания:......240.0кг * 15руб/кг = 3600.0руб", t)

                ' Finish plaster of sand and cement takes no dry mix.
                f11.Check2(5).CheckState = CheckState.Unchecked
                Assert.Equal("0.0", f12.Text36(30).Text)
            End Sub)
    End Sub
End Class
