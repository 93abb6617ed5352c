Imports rasst.My

' Form7, the above-ground part, opened as Form1's Command20 opens it (Form7.Show()), with its input
' windows Form8 (labour rates) and Form12 (materials).
Public Class Form7Tests
    <Fact>
    Public Sub Command64ReportsMaterialsLabourAndTotalFromTheInputs()
        UI.Run(Sub()
                   ' Form7Shown goes through StartedInDemoMode, so the program is in demo mode
                   ' from here on, and Command64 can only run inside UI.Licensed further down.
                   Dim f7 = UI.Form7Shown()
                   Dim f8 = MyProject.Forms.Form8
                   Dim f12 = MyProject.Forms.Form12
                   ' This must come before the values typed below, because it also clears
                   ' Form7.Text1 and unticks Check2(40).
                   EmptyQuantities()
                   ' Walls: 100 m2 of external walls, plastered; floor: 72 m2 of precast slabs; roof: 120 m2 pitched.
                   f7.Text1(11).Text = "100"
                   ' Ticking Check2(40) adds the plastering line, which takes its area from
                   ' Text1(11): 100 m2 × 280 = 28000.
                   f7.Check2(40).CheckState = CheckState.Checked
                   ' The 72 m2 here feeds two report lines: the precast slabs material (72 × 1300)
                   ' and the slab mounting labour (72 / 1.2 / 6 = 10 pieces).
                   f7.Text1(4).Text = "72"
                   f7.Text1(44).Text = "120"
                   ' Materials: 8,5 m3 of slag block, both prices from the city price (Авто).
                   f7.Command62.PerformClick()
                   ' Index 14 is the slag block quantity. It is typed with a comma, yet the report
                   ' prints it as 8.5.
                   f12.Text36(14).Text = "8,5"
                   ' A ticked Check38 fills its price from the city price and locks the field, as
                   ' TickedPriceTakesTheCityPriceAndUntickedIsTyped shows. Box 14 gives the 2500
                   ' for slag block and box 26 gives the 1300 for slabs.
                   f12.Check38(14).CheckState = CheckState.Checked
                   f12.Check38(26).CheckState = CheckState.Checked
                   f12.Command5.PerformClick()
                   ' Labour: two rates typed, two from the city price (Авто).
                   f7.Command59.PerformClick()
                   ' These two ticked boxes give the rates that are not typed: 300 per slab for
                   ' mounting and 500 per m2 for the roof.
                   f8.Ch1(3).CheckState = CheckState.Checked
                   f8.Ch1(24).CheckState = CheckState.Checked
                   ' T1(9) is the masonry rate, 1450 per m3; T1(15) below is the plastering rate,
                   ' 280 per m2.
                   f8.T1(9).Text = "1450"
                   f8.T1(15).Text = "280"
                   f8.Command4.PerformClick()
                   ' Demo mode refuses Command64, as the next test shows, so it runs here with a
                   ' registered copy's state. Demo mode comes back even if the click throws.
                   UI.Licensed(Sub() f7.Command64.PerformClick())
                   ' Command64 writes its whole report into Form5's t1, one line per priced item.
                   Dim report = MyProject.Forms.Form5.t1.Text
                   ' 8.5 × 2500 = 21250; 72 × 1300 = 93600
                   Assert.Contains(" Шлакоблок (стены):......8.5м3 * 2500руб/м3 = 21250.0руб", report)
                   Assert.Contains(" Плиты перекрытия ж/б сборные:......72м2 * 1300руб/м2 = 93600.0руб", report)
                   ' 72 / 1.2 / 6 = 10 slabs × 300; 8.5 / 0.85 = 10 m3 × 1450; 100 × 280; 120 × 500
                   Assert.Contains(" Монтаж плит, прогонов:......10шт * 300руб/шт = 3000.0руб", report)
                   Assert.Contains(" Кладка стен из шлакоблока:......10м3 * 1450руб/м3 = 14500.0руб", report)
                   Assert.Contains(" Штукатурка наружных стен:......100м2 * 280руб/м2 = 28000.0руб", report)
                   Assert.Contains(" Скатная крыша под 'ключ':......120м2 * 500руб/м2 = 60000.0руб", report)
                   ' (21250 + 93600 + 3000 + 14500 + 28000 + 60000) / 1000 = 220.35 thousand
                   Assert.Equal("220", f7.Label52.Text)
                   f7.Command56.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub Command64RefusesInDemoMode()
        UI.Run(Sub()
                   Dim f7 = UI.Form7Shown()
                   ' The label is preset so that the "0" asserted below shows the refusal clearing
                   ' an old total.
                   f7.Label52.Text = "220"
                   ' No answers are given, so every message box gets OK. The list holds only the
                   ' messages shown during this click.
                   Dim shown = MessageBoxes.Answer(Sub() f7.Command64.PerformClick())
                   Assert.Equal({"Деморежим: Расчет стоимости строительства надземной части здания в деморежиме не доступен."}, shown)
                   Assert.Equal("0", f7.Label52.Text)
                   f7.Command56.PerformClick()
               End Sub)
    End Sub

    ''' <summary>
    ''' Neither Form1 nor Form7 is shown here; Form12 is the default instance, created when
    ''' MyProject.Forms first returns it.
    ''' </summary>
    <Fact>
    Public Sub TickedPriceTakesTheCityPriceAndUntickedIsTyped()
        UI.Run(Sub()
                   Dim f12 = MyProject.Forms.Form12
                   f12.Check38(3).CheckState = CheckState.Checked
                   ' Form16.Text37(3), the city price of rebar, руб/т
                   Assert.Equal("30000", f12.Text37(3).Text)
                   Assert.True(f12.Text37(3).ReadOnly)
                   f12.Check38(3).CheckState = CheckState.Unchecked
                   ' Unticking does not restore an earlier typed value; it puts "0" and unlocks
                   ' the field for typing.
                   Assert.Equal("0", f12.Text37(3).Text)
                   Assert.False(f12.Text37(3).ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub LabourAutoBoxesPairWithTheirFieldsInTheFileOrder()
        UI.Run(Sub()
                   Dim f8 = MyProject.Forms.Form8
                   ' The boxes' indices differ from the fields they fill, so each assert names the
                   ' field's own index, never the box's.
                   Dim boxes() As Short = {32, 33, 34, 40, 41, 44}
                   For Each i In boxes
                       f8.Ch1(i).CheckState = CheckState.Checked
                   Next
                   ' Form16: T1(33) 150, T1(34) 600, Text1(8) 150, T1(32) 1500, T1(37) 450; Ch1(34) locks the crane hours
                   Assert.Equal("150", f8.T1(33).Text)
                   Assert.Equal("600", f8.T1(34).Text)
                   Assert.True(f8.T11(0).ReadOnly)
                   Assert.Equal("150", f8.Text1(8).Text)
                   Assert.Equal("1500", f8.T1(32).Text)
                   Assert.Equal("450", f8.T1(37).Text)
                   For Each i In boxes
                       f8.Ch1(i).CheckState = CheckState.Unchecked
                   Next
                   ' Of the fields, only T1(37) is checked for being unlocked again after all six
                   ' boxes are unticked.
                   Assert.False(f8.T1(37).ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingForm8OrForm12ReEnablesForm7()
        UI.Run(Sub()
                   Dim f7 = UI.Form7Shown()
                   f7.Command59.PerformClick()
                   ' While Form8 or Form12 is open, Form7 stays disabled. Closing either one
                   ' enables Form7 again.
                   Assert.False(f7.Enabled)
                   MyProject.Forms.Form8.Close()
                   Assert.False(MyProject.Forms.Form8.Visible)
                   Assert.True(f7.Enabled)
                   ' Form12 is opened only after Form8 is closed, which shows that the re-enabled
                   ' Form7 can open its next input window.
                   f7.Command62.PerformClick()
                   Assert.False(f7.Enabled)
                   ' Form14 opens from Form12 and gives it back when closed.
                   MyProject.Forms.Form12.Command3.PerformClick()
                   Assert.False(MyProject.Forms.Form12.Enabled)
                   MyProject.Forms.Form14.Close()
                   Assert.True(MyProject.Forms.Form12.Enabled)
                   ' Form12 is closed only after Form14 has enabled it again, so the same pattern
                   ' is checked one level deeper.
                   MyProject.Forms.Form12.Close()
                   Assert.False(MyProject.Forms.Form12.Visible)
                   Assert.True(f7.Enabled)
                   f7.Command56.PerformClick()
               End Sub)
    End Sub

    ' Command64 reads every quantity on these forms; those a test does not set are emptied, so the
    ' total holds only its own lines.
    Private Shared Sub EmptyQuantities()
        Dim i As Short
        For i = 0 To 54
            MyProject.Forms.Form7.Text1(i).Text = ""
        Next
        ' The Short i from above is reused. These five boxes are the Check2 options that Command64
        ' would otherwise add lines for.
        For Each i In New Short() {21, 40, 41, 42, 46}
            MyProject.Forms.Form7.Check2(i).CheckState = CheckState.Unchecked
        Next
        For i = 0 To 31
            ' Text36(26) to Text36(28) keep their text, and 29 to 31 are emptied: for i = 26, 27
            ' and 28 both tests are false.
            If i < 26 Or i > 28 Then MyProject.Forms.Form12.Text36(i).Text = ""
        Next
        For i = 0 To 22
            MyProject.Forms.Form14.Text36(i).Text = ""
        Next
        For i = 24 To 28
            MyProject.Forms.Form14.Text39(i).Text = ""
        Next
        For Each i In New Short() {0, 1, 2, 3, 8}
            ' Only these five Form11 fields are emptied; the other Text1 entries on Form11 keep
            ' their values.
            MyProject.Forms.Form11.Text1(i).Text = ""
        Next
        MyProject.Forms.Form13.Text1(12).Text = ""
        MyProject.Forms.Form13.Text1(13).Text = ""
        MyProject.Forms.Form15.Text1(11).Text = ""
        ' T11(0) is the crane hours field that Ch1(34) locks in
        ' LabourAutoBoxesPairWithTheirFieldsInTheFileOrder.
        MyProject.Forms.Form8.T11(0).Text = ""
        MyProject.Forms.Form8.T11(1).Text = ""
    End Sub
End Class
