Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module Module2
	' AUTO quantities of the above-ground materials (Form12.Text36). Each routine writes its field only
	' while that field's «Авто» box Form12.Check37(i) is ticked. Form7.Text1: (11), (10), (9) areas of
	' external walls, internal walls, partitions, m2; the thicknesses are in mm. The masonry shares
	' 0.85 (0.9 for slag partitions) are the ones rabota divides by (Form7.8.vb), the rest is mortar.

	Private Function T(ByVal i As Short) As Double
		Return Val(Form7.Text1(i).Text)
	End Function

	Private Function Ch(ByVal i As Short) As Boolean
		Return Form7.Check2(i).CheckState = System.Windows.Forms.CheckState.Checked
	End Function

	Private Sub Z(ByVal i As Short, ByVal x As Double)
		If Form12.Check37(i).CheckState = System.Windows.Forms.CheckState.Checked Then Form12.Text36(i).Text = VB6.Format(x, "0.0#")
	End Sub

	' Masonry volumes, m3: slag block, solid brick (with the brick columns Text1(38)), facing brick,
	' ceramic stone walls; slag block and brick partitions.
	Private Function Shl() As Double
		Return (T(11) * T(8) + T(10) * T(22)) / 1000
	End Function

	Private Function Kir() As Double
		Return (T(11) * T(12) + T(10) * T(21)) / 1000 + T(38)
	End Function

	Private Function Kik() As Double
		Return (T(11) * T(53) + T(10) * T(6)) / 1000
	End Function

	' Mortar, m3: the joints of the masonry, the rough plaster (Form11, 2 cm) and the external
	' cement-sand plaster Text1(42).
	Private Function Rastvor() As Double
		Dim v As Double = (Shl() + Kir() + T(11) * T(13) / 1000 + Kik() + T(9) * T(24) / 1000) * 0.15 + T(9) * T(23) / 1000 * 0.1 + Val(Form11.Text1(8).Text) * 0.02
		If Ch(40) Then v = v + T(11) * T(42) / 1000
		Return v
	End Function

	' Finish plaster (Form11, 5 mm), m3, unless it is done with dry mixes.
	Private Function Chist() As Double
		If Form11.Check2(5).CheckState = System.Windows.Forms.CheckState.Checked Then Return 0
		Return Val(Form11.Text1(0).Text) * 0.005
	End Function

	Public Sub rb()
		Dim v As Double = T(0) * T(1) / 1000 + T(5) * T(52) / 1000 + T(37) + T(39)
		If Ch(42) Then v = v + Val(Form10.Text1(9).Text) * Val(Form10.Text1(10).Text) / 1000 * Val(Form10.Text1(11).Text) / 1000
		Z(2, v)
	End Sub

	Public Sub ra()
		Dim v As Double = T(0) * T(2) + T(5) * T(51) + T(47)
		If Ch(42) Then v = v + Val(Form10.Text1(9).Text) * Val(Form10.Text1(2).Text)
		Z(3, v)
	End Sub

	' Beams, lintels and rafters in kg; girders Text1(33) and columns Text1(34) in t.
	Public Sub rm()
		Z(5, T(32) + T(35) + T(43) + (T(33) + T(34)) * 1000)
	End Sub

	' Rafters and battens Text1(41). Form13 frame walls (area 13) and floors (area 12): studs and
	' joists width x depth per spacing, and the boards by their thickness, all in mm. The belt's
	' formwork is 40 mm boards on both sides, as the foundation's (Form2.2.vb, row 6). A mansard
	' lined with boards (Option1(7)) takes 25 mm boards over its area.
	Public Sub rpilom()
		Dim v As Double = T(41)
		If Form7.Option1(7).Checked Then v = v + T(46) * 0.025
		If Val(Form13.Text1(5).Text) > 0 Then v = v + Val(Form13.Text1(13).Text) * (Val(Form13.Text1(7).Text) * Val(Form13.Text1(1).Text) / Val(Form13.Text1(5).Text) + Val(Form13.Text1(6).Text) + Val(Form13.Text1(8).Text)) / 1000
		If Val(Form13.Text1(9).Text) > 0 Then v = v + Val(Form13.Text1(12).Text) * (Val(Form13.Text1(11).Text) * Val(Form13.Text1(10).Text) / Val(Form13.Text1(9).Text) + Val(Form13.Text1(4).Text) + Val(Form13.Text1(0).Text)) / 1000
		If Ch(42) Then v = v + Val(Form10.Text1(9).Text) * Val(Form10.Text1(10).Text) / 1000 * 2 * 0.04
		Z(13, v)
	End Sub

	' One 0.75 l can of foam per window or door block, the blocks counted as the lintels count them
	' (Form7.4.vb): windows Text1(26) of 2.25 m2, doors Text1(25) of 2 m2.
	Public Sub pm()
		Z(4, (T(26) / 2.25 + T(25) / 2) * 0.75)
	End Sub

	' Sand and cement per m3 of mortar as for the foundation's mortar (Form2.2.vb, rows 2 and 3):
	' 1000/2400 m3 and 300/1100 t.
	Public Sub pesok()
		Z(6, Rastvor() * 1000 / 2400)
	End Sub

	Public Sub pesok1()
		Z(29, Chist() * 1000 / 2400)
	End Sub

	Public Sub cement()
		Z(7, (Rastvor() + Chist()) * 300 / 1100 * 1000)
	End Sub

	' 25 kg of dry glue per m3 of blocks (Form14's wall and partition block volumes).
	Public Sub gazobetkl()
		Z(9, (Val(Form14.Text36(13).Text) + Val(Form14.Text36(18).Text)) * 25)
	End Sub

	Public Sub penobetkl()
		Z(10, (Val(Form14.Text36(14).Text) + Val(Form14.Text36(19).Text)) * 25)
	End Sub

	' Log walls (Form13, diameter D mm) on the external and internal walls.
	Public Sub srub()
		Z(11, (T(11) + T(10)) * Val(Form13.Text1(2).Text) / 1000)
		Z(12, (T(11) + T(10)) * Val(Form13.Text1(3).Text) / 1000)
	End Sub

	Public Sub rshl()
		Z(14, Shl() * 0.85)
	End Sub

	Public Sub rshlp()
		Z(22, T(9) * T(23) / 1000 * 0.9)
	End Sub

	Public Sub rkir()
		Z(15, Kir() * 0.85)
		Z(25, T(9) * T(24) / 1000 * 0.85)
	End Sub

	Public Sub rkib()
		Z(16, T(11) * T(13) / 1000 * 0.85)
	End Sub

	Public Sub panel()
		Dim s As Double = 0
		If Ch(3) Then s = T(11)
		If Ch(10) Then s = s + T(10)
		Z(17, s)
	End Sub

	Public Sub uteplsten()
		Z(18, T(11) * T(15) / 1000)
	End Sub

	Public Sub uteplstenv()
		Z(19, T(9) * T(27) / 1000)
	End Sub

	Public Sub rkik()
		Z(20, Kik() * 0.85)
	End Sub

	Public Sub fasad()
		If Ch(41) Then Z(21, T(11)) Else Z(21, 0)
	End Sub

	' Plasterboard partitions count twice (Command33), the mansard lining when it is plasterboard, and
	' Form11's glued and framed plasterboard areas.
	Public Sub gipsa()
		Dim s As Double = Val(Form11.Text1(2).Text) + Val(Form11.Text1(3).Text)
		If Ch(21) Then s = s + 2 * T(9)
		If Form7.Option1(8).Checked Then s = s + T(46)
		Z(23, s)
	End Sub

	' Finish plaster done with dry mixes (Form11.Check2(5)): 1.5 kg per m2 per mm, 5 mm thick.
	' Putty: 1.2 kg per m2.
	Public Sub smesi()
		If Form11.Check2(5).CheckState = System.Windows.Forms.CheckState.Checked Then Z(30, Val(Form11.Text1(0).Text) * 5 * 1.5) Else Z(30, 0)
	End Sub

	Public Sub shpaklsm()
		Z(31, Val(Form11.Text1(1).Text) * 1.2)
	End Sub

	' AUTO quantities of the roof, stairs, facade, gas and foam blocks (Form14.Text36), of the interior
	' finishing (Form11.Text1), of the machinery hours (Form8.T11) and of the other costs
	' (Form14.Text39). Each routine writes its field only while that field's «Авто» box is ticked.
	' Form7.Text1: (11), (10), (9) external walls, internal walls, partitions, m2; (44) pitched roof,
	' (45) flat roof, (46) mansard, m2; (48) roof and (49) mansard insulation, mm. Form7.Text2: volume, m3.

	Private Sub Kr(ByVal i As Short, ByVal x As Double)
		If Form14.Check37(i).CheckState = System.Windows.Forms.CheckState.Checked Then Form14.Text36(i).Text = VB6.Format(x, "0.0#")
	End Sub

	' Form14 help texts (Form14.3.vb): films take 5% overlap; a pitched roof (cold attic) counts 80%.
	Public Sub plenka()
		Dim s As Double = T(46) + 0.8 * T(44)
		' «по площади плоской кровли (без панелей), мансарды»
		If Not Form7.Option1(6).Checked Then s = s + T(45)
		Kr(0, s * 1.05)
	End Sub

	Public Sub plenka1()
		Kr(3, (T(46) + 0.8 * T(44)) * 1.05)
	End Sub

	Public Sub plenkav()
		If Ch(41) Then Kr(22, T(11) * 1.05) Else Kr(22, 0)
	End Sub

	Public Sub uteplkr()
		Kr(1, (T(46) * T(49) + 0.8 * T(44) * T(48)) / 1000)
		Kr(21, T(45) * T(48) / 1000)
	End Sub

	Public Sub dsp()
		If Form7.Option1(9).Checked Then Kr(2, T(46)) Else Kr(2, 0)
	End Sub

	' Flat roof base: Option1(5) профлист, (6) сендвичпанель, (10) плита.
	Public Sub proflist()
		If Form7.Option1(5).Checked Then Kr(4, T(45) * 1.1) Else Kr(4, 0)
	End Sub

	Public Sub csp()
		If Form7.Option1(5).Checked Then Kr(5, T(45)) Else Kr(5, 0)
	End Sub

	Public Sub dsp1()
		If Form7.Option1(5).Checked Then Kr(6, T(45)) Else Kr(6, 0)
	End Sub

	Public Sub penobeton()
		If Form7.Option1(10).Checked Then Kr(7, T(45) * 0.1) Else Kr(7, 0)
	End Sub

	Public Sub sendvichkrov()
		If Form7.Option1(6).Checked Then Kr(12, T(45)) Else Kr(12, 0)
	End Sub

	Public Sub rulonka()
		If Form7.Option1(6).Checked Then Kr(15, 0) Else Kr(15, T(45) * 1.05 * 2)
	End Sub

	' Tiles: Option1(3) металлочерепица, (4) гибкая черепица.
	Public Sub fanera()
		If Form7.Option1(4).Checked Then Kr(8, T(44) + T(46)) Else Kr(8, 0)
	End Sub

	Public Sub metalcher()
		If Form7.Option1(3).Checked Then Kr(9, (T(44) + T(46)) * 1.15) Else Kr(9, 0)
	End Sub

	Public Sub gibcher()
		If Form7.Option1(4).Checked Then Kr(10, T(44) + T(46)) Else Kr(10, 0)
	End Sub

	' 0.2 m2 for every 6 m2 of sandwich wall panels. The 400 mm strip along 3/4 of the flat roof's
	' perimeter is left out: no input gives the perimeter.
	Public Sub fason()
		Dim s As Double = 0
		If Ch(3) Then s = T(11) / 6 * 0.2
		Kr(11, s)
	End Sub

	' Block volume is the masonry volume times 0.97, which rabota divides back out (Form7.8.vb).
	Public Sub gazobet()
		Kr(13, (T(11) * T(16) + T(10) * T(7)) / 1000 * 0.97)
		Kr(18, T(9) * T(28) / 1000 * 0.97)
	End Sub

	Public Sub penobet()
		Kr(14, (T(11) * T(17) + T(10) * T(20)) / 1000 * 0.97)
		Kr(19, T(9) * T(29) / 1000 * 0.97)
	End Sub

	Public Sub kraskaf()
		If Ch(46) Then Kr(20, T(11) * 0.3) Else Kr(20, 0)
	End Sub

	' Stairs (Form15): only «Сборные ж/б ступени по метал. косоурам». Flights are 75% of the stair
	' area and landings 25%. Each step is as long as the flight width Text1(0), with a 0.3 m tread.
	Public Sub stupen()
		If Form15.Option1(3).Checked And Val(Form15.Text1(0).Text) > 0 Then Kr(16, -Int(-0.75 * Val(Form15.Text1(11).Text) / (Val(Form15.Text1(0).Text) * 0.3))) Else Kr(16, 0)
	End Sub

	Public Sub plitalest()
		If Form15.Option1(3).Checked Then Kr(17, Val(Form15.Text1(11).Text) * 0.25) Else Kr(17, 0)
	End Sub

	' Interior finishing (Form11): Check2(n) ticks the finish, Check23(n) is its «Авто» box,
	' Text1(k) its area. Partitions count on both sides, internal walls as each help says.
	Private Sub Ot(ByVal n As Short, ByVal k As Short, ByVal x As Double)
		If Form11.Check23(n).CheckState = System.Windows.Forms.CheckState.Checked And Form11.Check2(n).CheckState = System.Windows.Forms.CheckState.Checked Then Form11.Text1(k).Text = VB6.Format(x, "0.0#")
	End Sub

	' Plaster only on slag block, brick and ceramic stone; the internal walls' area taken k times.
	Private Function Shtuk(ByVal k As Short) As Double
		Dim s As Double = 0
		If Ch(0) Or Ch(1) Or Ch(44) Then s = T(11)
		If Ch(13) Or Ch(12) Or Ch(7) Then s = s + k * T(10)
		If Ch(14) Or Ch(15) Then s = s + 2 * T(9)
		Return s
	End Function

	Public Sub shersht()
		Ot(0, 8, Shtuk(2))
	End Sub

	Public Sub chissht()
		Ot(1, 0, Shtuk(1))
	End Sub

	Public Sub shpakl()
		Ot(2, 1, T(11) + 2 * T(10) + 2 * T(9))
	End Sub

	' Plasterboard partitions (Form7.Check2(21)) are left out.
	Public Sub gipsnakl()
		If Ch(21) Then Ot(3, 2, T(11) + 2 * T(10)) Else Ot(3, 2, T(11) + 2 * T(10) + 2 * T(9))
	End Sub

	Public Sub gipsnakar()
		If Ch(21) Then Ot(4, 3, T(11) + 2 * T(10)) Else Ot(4, 3, T(11) + 2 * T(10) + 2 * T(9))
	End Sub

	' Crane: 15 minutes per precast element (Form1's rule), the pieces counted as rabota counts
	' them: slabs 1.2x6 m, purlins and girders 0.5x6x0.2 m, lintels 0.22x1.5x0.12 m.
	Public Sub rabota_krana()
		If Form8.Ch1(34).CheckState <> System.Windows.Forms.CheckState.Checked Then Exit Sub
		Form8.T11(0).Text = VB6.Format((T(4) / 1.2 / 6 + (T(31) + T(40)) / 0.5 / 6 / 0.2 + T(36) / 0.22 / 1.5 / 0.12) * 0.25, "0.0#")
	End Sub

	' Loader: only the building volume calls it, and no rate of hours per m3 is given anywhere, so
	' none is counted.
	Public Sub rabota_pogruz()
		If Form8.Ch1(35).CheckState <> System.Windows.Forms.CheckState.Checked Then Exit Sub
		Form8.T11(1).Text = "0"
	End Sub

	' Other costs: Form17's rate per 1000 m3 of the building volume, in roubles.
	Private Sub Pr(ByVal i As Short)
		If Form14.Check36(i).CheckState = System.Windows.Forms.CheckState.Checked Then Form14.Text39(i).Text = VB6.Format(Val(Form17.Text39(i).Text) * Val(Form7.Text2.Text) / 1000, "0")
	End Sub

	Public Sub zarplata()
		Pr(25)
	End Sub

	Public Sub elektro()
		Pr(27)
	End Sub

	Public Sub prochee()
		Pr(28)
	End Sub
End Module
