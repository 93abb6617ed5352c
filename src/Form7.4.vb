' Reacts to a change in any box of the Check2 control array and keeps the form's Text1 quantity
' fields in step with the boxes. It first recomputes derived fields through jumps between
' index-specific blocks. It then fills or zeroes the default value paired with each option box,
' keeps three groups of boxes to at most one checked, and clears the field paired with a cleared
' box. Programmatic CheckState changes raise the same event, so unchecking a sibling re-enters
' this handler for that sibling before the current call continues. For a fixed set of indexes it
' ends by calling rb and ra, recalculating Text1(31) and Text1(32) from Text1(4) and Text1(5) when
' Check2(24) is checked, and calling rm; other indexes return earlier.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form
	
	Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        ' Returns at once while IsActivated is false, so neither user nor programmatic changes
        ' cause any recalculation then.
        If Not IsActivated Then Exit Sub
        ' Check2 is a compatibility control array whose boxes share this handler; GetIndex maps
        ' the box that raised the event to its array index, and that index selects every branch
        ' below.
        Dim Index As Short = Check2.GetIndex(eventSender)
		Dim rez As Single
		' FreeFile returns the lowest unused file number, so it is 2 only when file number 1 is
		' open and 2 is free; in that state nothing is handled.
		If FreeFile = 2 Then Exit Sub
		' inx3 = 1 suppresses all handling, including the recursive calls raised by the sibling
		' unchecks below.
		If inx3 = 1 Then Exit Sub
		
		sys9 = sys8
        ' Unchecking 36 zeroes Text1(41) and falls through; the later Index = 37 test then fails,
        ' so Text1(41) stays 0. Checking 36 jumps to son to recompute it.
        If Index = 36 Then
            If Check2(36).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(41).Text = "0"
            If Check2(36).CheckState = System.Windows.Forms.CheckState.Checked Then GoTo son
        End If
        ' Box 38 selects the factor that son uses for Text1(41). Checking it goes through oboz
        ' first, so Text1(43) is refreshed before son runs. Unchecking it zeroes Text1(43) and
        ' jumps straight to son, so Text1(41) is recomputed with the 0.04 factor.
        If Index = 38 Then
            If Check2(38).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(43).Text = "0"
            If Check2(38).CheckState = System.Windows.Forms.CheckState.Checked Then GoTo oboz
            If Check2(38).CheckState = System.Windows.Forms.CheckState.Unchecked Then GoTo son
        End If
        If Index = 39 Then
oboz:
            ' This block is reached for index 39 or by the jump from 38. Text1(43) becomes ten
            ' times Text1(46)+Text1(44) only when 39 and 38 are both checked; for example 3 and 2
            ' give 50, shown as '50.0'. Unchecking 39 leaves Text1(43) as it was, and control then
            ' always continues into son.
            If Check2(39).CheckState = System.Windows.Forms.CheckState.Checked And Check2(38).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(43).Text = VB6.Format(Val(Text1(46).Text) * 10 + Val(Text1(44).Text) * 10, "0.0#")
            GoTo son
        End If
        If Index = 37 Then
son:
            ' Text1(41) is recomputed only when 37 and 36 are both checked, otherwise it keeps its
            ' value. The factor is 0.02 with 38 checked and 0.04 without it, so Text1(46)=3 and
            ' Text1(44)=2 give '0.1' or '0.2'.
            If Check2(37).CheckState = System.Windows.Forms.CheckState.Checked And Check2(36).CheckState = System.Windows.Forms.CheckState.Checked Then
                If Check2(38).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(41).Text = VB6.Format(Val(Text1(46).Text) * 0.04 + Val(Text1(44).Text) * 0.04, "0.0#")
                If Check2(38).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(41).Text = VB6.Format(Val(Text1(46).Text) * 0.02 + Val(Text1(44).Text) * 0.02, "0.0#")
            End If
        End If
        ' Each option box in this set is paired with one Text1 field (0 with 8, 1 with 12, 7 with
        ' 6, 44 with 53 and so on). Every pair is swept, not just the one that changed. The first
        ' pass zeroes the field of each unchecked box; the second fills a fixed default into the
        ' field of each checked box that reads 0, so a value typed for a checked box survives. Box
        ' 43's field Text1(50) is zeroed here but gets no default.
        If (Index >= 0 And Index <= 15) Or (Index >= 18 And Index <= 21) Or Index = 40 Or Index = 43 Or Index = 44 Then
            ' For these indexes inx1 = 1 ends the whole handler, so the exclusion groups and the
            ' tail are skipped as well.
            If inx1 = 1 Then Exit Sub
            If Val(Text1(8).Text) > 0 And Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(8).Text = "0"
            If Val(Text1(12).Text) > 0 And Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(12).Text = "0"
            If Val(Text1(13).Text) > 0 And Check2(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(13).Text = "0"
            If Val(Text1(14).Text) > 0 And Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(14).Text = "0"
            If Val(Text1(15).Text) > 0 And Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(15).Text = "0"
            If Val(Text1(16).Text) > 0 And Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(16).Text = "0"
            If Val(Text1(17).Text) > 0 And Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(17).Text = "0"
            If Val(Text1(42).Text) > 0 And Check2(40).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(42).Text = "0"
            If Val(Text1(53).Text) > 0 And Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(53).Text = "0"
            If Val(Text1(22).Text) > 0 And Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(22).Text = "0"
            If Val(Text1(21).Text) > 0 And Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(21).Text = "0"
            If Val(Text1(7).Text) > 0 And Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(7).Text = "0"
            If Val(Text1(19).Text) > 0 And Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(19).Text = "0"
            If Val(Text1(18).Text) > 0 And Check2(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(18).Text = "0"
            If Val(Text1(20).Text) > 0 And Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(20).Text = "0"
            If Val(Text1(6).Text) > 0 And Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(6).Text = "0"
            If Val(Text1(23).Text) > 0 And Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(23).Text = "0"
            If Val(Text1(24).Text) > 0 And Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(24).Text = "0"
            If Val(Text1(27).Text) > 0 And Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(27).Text = "0"
            If Val(Text1(28).Text) > 0 And Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(28).Text = "0"
            If Val(Text1(29).Text) > 0 And Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(29).Text = "0"
            If Val(Text1(30).Text) > 0 And Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(30).Text = "0"
            If Val(Text1(50).Text) > 0 And Check2(43).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(50).Text = "0"
            ' A default goes in only when the field reads 0. Val returns 0 for empty or
            ' non-numeric text, so such text is replaced too.
            If Val(Text1(8).Text) = 0 And Check2(0).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(8).Text = "400"
            If Val(Text1(12).Text) = 0 And Check2(1).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(12).Text = "380"
            If Val(Text1(13).Text) = 0 And Check2(2).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(13).Text = "120"
            If Val(Text1(14).Text) = 0 And Check2(3).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(14).Text = "100"
            If Val(Text1(15).Text) = 0 And Check2(4).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(15).Text = "100"
            If Val(Text1(16).Text) = 0 And Check2(5).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(16).Text = "500"
            If Val(Text1(17).Text) = 0 And Check2(6).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(17).Text = "500"
            If Val(Text1(42).Text) = 0 And Check2(40).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(42).Text = "20"
            If Val(Text1(53).Text) = 0 And Check2(44).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(53).Text = "510"
            If Val(Text1(22).Text) = 0 And Check2(13).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(22).Text = "400"
            If Val(Text1(21).Text) = 0 And Check2(12).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(21).Text = "250"
            If Val(Text1(7).Text) = 0 And Check2(11).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(7).Text = "400"
            If Val(Text1(19).Text) = 0 And Check2(10).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(19).Text = "100"
            If Val(Text1(18).Text) = 0 And Check2(9).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(18).Text = "50"
            If Val(Text1(20).Text) = 0 And Check2(8).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(20).Text = "400"
            If Val(Text1(6).Text) = 0 And Check2(7).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(6).Text = "380"
            If Val(Text1(23).Text) = 0 And Check2(14).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(23).Text = "90"
            If Val(Text1(24).Text) = 0 And Check2(15).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(24).Text = "120"
            If Val(Text1(27).Text) = 0 And Check2(18).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(27).Text = "50"
            If Val(Text1(28).Text) = 0 And Check2(19).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(28).Text = "100"
            If Val(Text1(29).Text) = 0 And Check2(20).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(29).Text = "100"
            If Val(Text1(30).Text) = 0 And Check2(21).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(30).Text = "24"
        End If
        ' Boxes 0, 1, 3, 5, 6 and 44 form one group: checking one unchecks the other five, and
        ' unchecking one leaves the rest alone. Each forced uncheck raises CheckStateChanged
        ' again, so this handler runs for that sibling and its sweep zeroes the sibling's field.
        ' That nested call finishes before this one goes on. Boxes 2 and 4 get defaults above but
        ' are not in this group.
        If Index = 0 And Check2(0).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 1 And Check2(1).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 3 And Check2(3).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Warns that wall painting (box 46) is chosen together with sandwich walls (box 3). It
            ' only informs and changes no state. The next statement gives the same warning from
            ' the other side, when 46 is checked while 3 already is.
            If Check2(46).CheckState = System.Windows.Forms.CheckState.Checked Then MsgBox("При использовании сендвича вами выбрана покраска стен !", MsgBoxStyle.Information, "Исходные данные")
        End If
        If Index = 46 And Check2(3).CheckState = System.Windows.Forms.CheckState.Checked And Check2(46).CheckState = System.Windows.Forms.CheckState.Checked Then MsgBox("При использовании сендвича вами выбрана покраска стен !", MsgBoxStyle.Information, "Исходные данные")

        If Index = 5 And Check2(5).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 6 And Check2(6).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(44).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 44 And Check2(44).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(6).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' Boxes 7, 8, 10, 11, 12 and 13 form a second exclusive group, handled the same way as the
        ' first, including the re-entrant zeroing of each unchecked sibling's field.
        If Index = 13 And Check2(13).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 12 And Check2(12).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 10 And Check2(10).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 11 And Check2(11).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 8 And Check2(8).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 7 And Check2(7).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(12).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(10).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(11).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(8).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(13).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        sys9 = sys8
        ' Boxes 14, 15, 18, 19, 20 and 21 form a third exclusive group; boxes 16 and 17 are
        ' outside it.
        If Index = 14 And Check2(14).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 15 And Check2(15).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If Index = 18 And Check2(18).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 19 And Check2(19).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 20 And Check2(20).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(21).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 21 And Check2(21).CheckState = System.Windows.Forms.CheckState.Checked Then
            Check2(15).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(18).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(19).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(20).CheckState = System.Windows.Forms.CheckState.Unchecked : Check2(14).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' Unchecking 29 zeroes Text1(36), so the test below fails and nothing is recomputed;
        ' checking 29 jumps to verh. The Or would also jump for a positive Text1(36), but after an
        ' uncheck that field is already 0.
        If Index = 29 Then
            If Check2(29).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(36).Text = "0"
            If Val(Text1(36).Text) > 0 Or Check2(29).CheckState = System.Windows.Forms.CheckState.Checked Then GoTo verh
        End If
        If Index = 28 Then
            If Check2(28).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(35).Text = "0"
            ' Same pattern for 28: unchecking zeroes Text1(35), checking jumps to dno.
            If Val(Text1(35).Text) > 0 Or Check2(28).CheckState = System.Windows.Forms.CheckState.Checked Then GoTo dno
        End If
        ' Box 25 recomputes Text1(36) only while 29 is checked; verh is also entered by the jump
        ' from 29.
        If Index = 25 And Check2(29).CheckState = System.Windows.Forms.CheckState.Checked Then
verh:
            ' Without box 25 checked, or with Text1(11) and Text1(10) both 0, Text1(36) keeps its
            ' old value. With non-negative fields this guard keeps the shared divisor
            ' Text1(11)+Text1(10)+Text1(9) above zero.
            If Check2(25).CheckState = System.Windows.Forms.CheckState.Checked And Val(Text1(11).Text) + Val(Text1(10).Text) > 0 Then
                Dim kol As Single
                ' kol is the Text1(11)-weighted part of the first option sum (fields 8, 12, 16,
                ' 17, 53) over the total of the three weights, divided by 1000. With Text1(11)=1,
                ' Text1(10)=Text1(9)=0 and only Text1(8)=400 set, kol = 400/1000/1 = 0.4.
                kol = Val(Text1(11).Text) * (Val(Text1(8).Text) + Val(Text1(12).Text) + Val(Text1(16).Text) + Val(Text1(17).Text) + Val(Text1(53).Text)) / 1000 / (Val(Text1(11).Text) + Val(Text1(10).Text) + Val(Text1(9).Text))
                Dim kol2 As Single
                ' kol2 weights three option sums by Text1(11), Text1(10) and Text1(9) in turn over
                ' the same divisor; in the example above it is also 0.4.
                kol2 = (Val(Text1(11).Text) * (Val(Text1(8).Text) + Val(Text1(12).Text) + Val(Text1(16).Text) + Val(Text1(17).Text) + Val(Text1(53).Text)) + Val(Text1(10).Text) * (Val(Text1(22).Text) + Val(Text1(21).Text) + Val(Text1(7).Text) + Val(Text1(20).Text) + Val(Text1(6).Text)) + Val(Text1(9).Text) * (Val(Text1(23).Text) + Val(Text1(24).Text) + Val(Text1(28).Text) + Val(Text1(29).Text))) / 1000 / (Val(Text1(11).Text) + Val(Text1(10).Text) + Val(Text1(9).Text))
                ' Continuing the example with Text1(26)=9 and Text1(25)=10: 9/1.5/1.5 = 4, and
                ' 4*0.4*2*0.22 = 0.704; 10/2*0.4*1.5*0.22 = 0.66. So rez = 1.364, shown as '1.36'
                ' because '0.0#' keeps one or two decimals.
                rez = Val(Text1(26).Text) / 1.5 / 1.5 * kol * 2 * 0.22 + Val(Text1(25).Text) / 2 * kol2 * 1.5 * 0.22
                Text1(36).Text = VB6.Format(rez, "0.0#")
            End If
        End If

        sys9 = sys8
        ' Box 26 recomputes Text1(35) only while 28 is checked; dno is also entered by the jump
        ' from 28.
        If Index = 26 And Check2(28).CheckState = System.Windows.Forms.CheckState.Checked Then
dno:
            ' When 26 is unchecked Text1(35) is left as it was. When 26 is checked the result also
            ' depends on box 2, and an unchecked 2 gives 0. With Text1(26)=9 and Text1(25)=8,
            ' 9/2.25*2*12.25 = 98 and 8/2*12.25 = 49, so Text1(35) becomes '147.0'.
            If Check2(26).CheckState = System.Windows.Forms.CheckState.Checked Then
                If Check2(2).CheckState = System.Windows.Forms.CheckState.Checked Then
                    rez = Val(Text1(26).Text) / 1.5 / 1.5 * 2 * 12.25 + Val(Text1(25).Text) / 2 * 12.25
                Else
                    rez = 0
                End If
                Text1(35).Text = VB6.Format(rez, "0.0")
            End If
        End If

        ' Boxes 46 and 41 hand off to other routines. Both indexes then reach the Else below and
        ' return before the tail.
        If Index = 46 Then Call kraskaf()
        If Index = 41 Then
            Call fasad()
            Call plenkav()
        End If

        ' Each branch zeroes the field paired with its box when that box is unchecked; checking
        ' keeps the field. These indexes and 24 fall through to the shared tail after End If,
        ' while every other index returns in the Else.
        If Index = 33 Then
            If Check2(33).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(38).Text = "0"
        ElseIf Index = 32 Then
            If Check2(32).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(37).Text = "0"
        ElseIf Index = 27 Then
            If Check2(27).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(33).Text = "0"
        ElseIf Index = 31 Then
            If Check2(31).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(34).Text = "0"
        ElseIf Index = 35 Then
            If Check2(35).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(40).Text = "0"
        ElseIf Index = 30 Then
            If Check2(30).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(39).Text = "0"
        ElseIf Index = 16 Then
            If Check2(16).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(4).Text = "0"
        ElseIf Index = 17 Then
            If Check2(17).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(5).Text = "0"
            ' Box 17 runs rb and ra here, then re-enters this handler as if box 34 had changed, so
            ' the Form12 update is redone with the current Text1(5). That nested call also runs
            ' the tail, and the tail runs again when this call reaches it.
            Call rb()
            Call ra()
            Check2_CheckStateChanged(Check2(34), New System.EventArgs())
        ElseIf Index = 22 Then
            If Check2(22).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(31).Text = "0"
        ElseIf Index = 23 Then
            If Check2(23).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(32).Text = "0"
        ElseIf Index = 34 Then
            ' Form12's Text36(24) is written only when Form12's Check37(24) is checked. It becomes
            ' 0 when box 34 is unchecked, otherwise Text1(5) plus 10 percent rounded to a whole
            ' number; for example 10 gives '11'.
            If Form12.Check37(24).CheckState = System.Windows.Forms.CheckState.Checked Then
                If Check2(34).CheckState = System.Windows.Forms.CheckState.Unchecked Then
                    Form12.Text36(24).Text = "0"
                Else
                    Form12.Text36(24).Text = VB6.Format(Val(Text1(5).Text) * 1.1, "0")
                End If
            End If
        Else
            sys9 = sys8
            ' Index 24 is the one case outside the branches above that still reaches the tail.
            If Index <> 24 Then Exit Sub
        End If
        ' rb and ra run before the Check2(24) test, so they run for every index that gets here,
        ' even when 24 is unchecked.
        Call rb()
        Call ra()
        If Check2(24).CheckState = System.Windows.Forms.CheckState.Unchecked Then Exit Sub
        ' Text1(31) follows Text1(4) when 16 and 22 are checked (for example 30*0.2/6 = 1) and is
        ' 0 when 16 is unchecked; with 22 unchecked it is left alone. Setting an already checked
        ' box to Checked changes nothing, so no event is raised.
        If Check2(16).CheckState = System.Windows.Forms.CheckState.Checked And Check2(22).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(31).Text = VB6.Format(Val(Text1(4).Text) * 0.2 / 6, "0") : Check2(22).CheckState = System.Windows.Forms.CheckState.Checked
        If Check2(16).CheckState = System.Windows.Forms.CheckState.Unchecked And Check2(22).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(31).Text = "0" : Check2(22).CheckState = System.Windows.Forms.CheckState.Checked
        ' With 23 checked, Text1(32) takes one of four formulas chosen by 22 and 34. Both checked
        ' gives Text1(5)*20; only 34 gives Text1(5)*20 + Text1(4)*10; only 22 gives Text1(5)*10;
        ' neither gives Text1(5)*10 + Text1(4)*10. For Text1(5)=3 and Text1(4)=6 these are 60,
        ' 120, 30 and 90. With 23 unchecked Text1(32) is untouched.
        If Check2(23).CheckState = System.Windows.Forms.CheckState.Checked And Check2(22).CheckState = System.Windows.Forms.CheckState.Checked And Check2(34).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(32).Text = VB6.Format(Val(Text1(5).Text) * 120 / 6, "0") : Check2(23).CheckState = System.Windows.Forms.CheckState.Checked
        If Check2(23).CheckState = System.Windows.Forms.CheckState.Checked And Check2(22).CheckState = System.Windows.Forms.CheckState.Unchecked And Check2(34).CheckState = System.Windows.Forms.CheckState.Checked Then Text1(32).Text = VB6.Format(Val(Text1(5).Text) * 120 / 6 + Val(Text1(4).Text) * 60 / 6, "0") : Check2(23).CheckState = System.Windows.Forms.CheckState.Checked
        If Check2(23).CheckState = System.Windows.Forms.CheckState.Checked And Check2(22).CheckState = System.Windows.Forms.CheckState.Checked And Check2(34).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(32).Text = VB6.Format(Val(Text1(5).Text) * 60 / 6, "0") : Check2(23).CheckState = System.Windows.Forms.CheckState.Checked
        If Check2(23).CheckState = System.Windows.Forms.CheckState.Checked And Check2(22).CheckState = System.Windows.Forms.CheckState.Unchecked And Check2(34).CheckState = System.Windows.Forms.CheckState.Unchecked Then Text1(32).Text = VB6.Format(Val(Text1(5).Text) * 60 / 6 + Val(Text1(4).Text) * 60 / 6, "0") : Check2(23).CheckState = System.Windows.Forms.CheckState.Checked
        ' Box 24 is already checked here, since an unchecked 24 returned above, so this raises no
        ' further event.
        Check2(24).CheckState = System.Windows.Forms.CheckState.Checked

        ' rm runs only when box 24 is checked, after Text1(31) and Text1(32) have been updated.
        Call rm()
    End Sub
End Class
