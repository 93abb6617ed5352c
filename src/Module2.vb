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
	' formwork is 40 mm boards on both sides, as the foundation's (Form2.2.vb, row 6).
	Public Sub rpilom()
		Dim v As Double = T(41)
		If Val(Form13.Text1(5).Text) > 0 Then v = v + Val(Form13.Text1(13).Text) * (Val(Form13.Text1(7).Text) * Val(Form13.Text1(1).Text) / Val(Form13.Text1(5).Text) + Val(Form13.Text1(6).Text) + Val(Form13.Text1(8).Text)) / 1000
		If Val(Form13.Text1(9).Text) > 0 Then v = v + Val(Form13.Text1(12).Text) * (Val(Form13.Text1(11).Text) * Val(Form13.Text1(10).Text) / Val(Form13.Text1(9).Text) + Val(Form13.Text1(4).Text) + Val(Form13.Text1(0).Text)) / 1000
		If Ch(42) Then v = v + Val(Form10.Text1(9).Text) * Val(Form10.Text1(10).Text) / 1000 * 2 * 0.04
		Z(13, v)
	End Sub

	' No rate of foam per window or door is given anywhere in the code, so none is counted.
	Public Sub pm()
		Z(4, 0)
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

	' No rate of glue per m3 of blocks is given anywhere in the code, so none is counted.
	Public Sub gazobetkl()
		Z(9, 0)
	End Sub

	Public Sub penobetkl()
		Z(10, 0)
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

	' No rate of dry plaster mix or putty mix per m2 is given anywhere in the code, so none is counted.
	Public Sub smesi()
		Z(30, 0)
	End Sub

	Public Sub shpaklsm()
		Z(31, 0)
	End Sub
End Module
