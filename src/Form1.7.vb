' Saves the state of this form and of Form2, Form7, Form8 and Form10 to Form15 into a file the
' user picks, then refreshes the view. Values go out one per line through the sequential-file
' WriteLine on file number 1. Control runs from the save dialog, through one long fixed sequence
' of writes, to the block at L0. That block also runs after a write error or after an error while
' the dialog is shown, while cancelling or an empty name returns before any state changes. The
' file has no field names, so each value is known only by its position, and one control array's
' entries can sit far apart in it.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads ity, sys8 and many controls. Sets sys9 and ity1, shows the chosen path on this form
    ''' and on Form7, and in one branch puts ity back after the refresh.
    ''' </summary>
    Private Sub Command59_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command59.Click
        ' Both dialogs get the same title and the same filter. The .rss pattern comes first, so it
        ' is the default choice, and the second entry shows all files.
        getfileOpen.Title = "Cохранение файла"
        getfileSave.Title = "Cохранение файла"
        getfileOpen.Filter = "Фаилы (*.rss)|*.rss|Все файлы (*.*)|*.*"
        getfileSave.Filter = "Фаилы (*.rss)|*.rss|Все файлы (*.*)|*.*"
' Until the file is opened, an error goes to L2. That skips the message and the close and resumes
' straight at the refresh.
On Error GoTo L2
        If getfileSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' The chosen path is copied into the open dialog and read back from it below, so after a
        ' save both dialogs hold the same name.
        getfileOpen.FileName = getfileSave.FileName
' A file that cannot be opened for writing goes to L1 as a failed write does (see below).
On Error GoTo L1
        Dim i, j, k As Short
        Dim FileName As String = getfileOpen.FileName
        ' An empty name leaves without touching the labels, sys9 or the frames.
        If FileName = "" Then Exit Sub
        Label47.Text = "Файл: " + FileName
        Form7.Label55.Text = "Файл: " + FileName
        ' sys9 takes sys8 only once a name is accepted, so cancelling leaves it as it was. The
        ' copy comes before the file opens, so it stands even if the writes then fail.
        sys9 = sys8
        ' Output mode creates the file or empties an existing one first, so the file holds only
        ' what this run writes.
        FileOpen(1, FileName, OpenMode.Output)
        ' These frames are enabled every time the file opens, whether or not the writes then
        ' succeed.
        Frame9.Enabled = True : Frame10.Enabled = True : Frame11.Enabled = True
        Frame12.Enabled = True : Frame13.Enabled = True
' From here any write error jumps to L1, shows a message, closes the file and resumes at L0, so
' the view is refreshed even after a failed save.
On Error GoTo L1
        ' Each WriteLine call ends its own line, with strings written quoted and Boolean values as
        ' #TRUE# or #FALSE#. Anything reading this back must take the same types in exactly this
        ' order. ity leads, ahead of this form's 29 texts (Text1 to Text28, then Text32).
        WriteLine(1, ity) : WriteLine(1, Text1.Text)
        WriteLine(1, Text2.Text) : WriteLine(1, Text3.Text)
        WriteLine(1, Text4.Text) : WriteLine(1, Text5.Text)
        WriteLine(1, Text6.Text) : WriteLine(1, Text7.Text)
        WriteLine(1, Text8.Text) : WriteLine(1, Text9.Text)
        WriteLine(1, Text10.Text) : WriteLine(1, Text11.Text)
        WriteLine(1, Text12.Text) : WriteLine(1, Text13.Text)
        WriteLine(1, Text14.Text) : WriteLine(1, Text15.Text)
        WriteLine(1, Text16.Text) : WriteLine(1, Text17.Text)
        WriteLine(1, Text18.Text) : WriteLine(1, Text19.Text)
        WriteLine(1, Text20.Text) : WriteLine(1, Text21.Text)
        WriteLine(1, Text22.Text) : WriteLine(1, Text23.Text)
        WriteLine(1, Text24.Text) : WriteLine(1, Text25.Text)
        WriteLine(1, Text26.Text) : WriteLine(1, Text27.Text)
        WriteLine(1, Text28.Text) : WriteLine(1, Text32.Text)
        ' Enabled flags follow in the same control order as the texts, with Text32 last.
        WriteLine(1, Text1.Enabled) : WriteLine(1, Text2.Enabled)
        WriteLine(1, Text3.Enabled) : WriteLine(1, Text4.Enabled)
        WriteLine(1, Text5.Enabled) : WriteLine(1, Text6.Enabled)
        WriteLine(1, Text7.Enabled) : WriteLine(1, Text8.Enabled)
        WriteLine(1, Text9.Enabled) : WriteLine(1, Text10.Enabled)
        WriteLine(1, Text11.Enabled) : WriteLine(1, Text12.Enabled)
        WriteLine(1, Text13.Enabled) : WriteLine(1, Text14.Enabled)
        WriteLine(1, Text15.Enabled) : WriteLine(1, Text16.Enabled)
        WriteLine(1, Text17.Enabled) : WriteLine(1, Text18.Enabled)
        WriteLine(1, Text19.Enabled) : WriteLine(1, Text20.Enabled)
        WriteLine(1, Text21.Enabled) : WriteLine(1, Text22.Enabled)
        WriteLine(1, Text23.Enabled) : WriteLine(1, Text24.Enabled)
        WriteLine(1, Text25.Enabled) : WriteLine(1, Text26.Enabled)
        WriteLine(1, Text27.Enabled) : WriteLine(1, Text28.Enabled)
        WriteLine(1, Text32.Enabled)
        ' The label flags cover Label1 to Label40, then Label43 and Label44, 42 values in all.
        WriteLine(1, Label1.Enabled) : WriteLine(1, Label2.Enabled)
        WriteLine(1, Label3.Enabled) : WriteLine(1, Label4.Enabled)
        WriteLine(1, Label5.Enabled) : WriteLine(1, Label6.Enabled)
        WriteLine(1, Label7.Enabled) : WriteLine(1, Label8.Enabled)
        WriteLine(1, Label9.Enabled) : WriteLine(1, Label10.Enabled)
        WriteLine(1, Label11.Enabled) : WriteLine(1, Label12.Enabled)
        WriteLine(1, Label13.Enabled) : WriteLine(1, Label14.Enabled)
        WriteLine(1, Label15.Enabled) : WriteLine(1, Label16.Enabled)
        WriteLine(1, Label17.Enabled) : WriteLine(1, Label18.Enabled)
        WriteLine(1, Label19.Enabled) : WriteLine(1, Label20.Enabled)
        WriteLine(1, Label21.Enabled) : WriteLine(1, Label22.Enabled)
        WriteLine(1, Label23.Enabled) : WriteLine(1, Label24.Enabled)
        WriteLine(1, Label25.Enabled) : WriteLine(1, Label26.Enabled)
        WriteLine(1, Label27.Enabled) : WriteLine(1, Label28.Enabled)
        WriteLine(1, Label29.Enabled) : WriteLine(1, Label30.Enabled)
        WriteLine(1, Label31.Enabled) : WriteLine(1, Label32.Enabled)
        WriteLine(1, Label33.Enabled) : WriteLine(1, Label34.Enabled)
        WriteLine(1, Label35.Enabled) : WriteLine(1, Label36.Enabled)
        WriteLine(1, Label37.Enabled) : WriteLine(1, Label38.Enabled)
        WriteLine(1, Label39.Enabled) : WriteLine(1, Label40.Enabled)
        WriteLine(1, Label43.Enabled) : WriteLine(1, Label44.Enabled)
        ' Check states run from Check1 to Check23, then Check29 to Check32, 27 values. Check24 to
        ' Check26 are written later, after the Form2 block.
        WriteLine(1, Check1.CheckState) : WriteLine(1, Check2.CheckState)
        WriteLine(1, Check3.CheckState) : WriteLine(1, Check4.CheckState)
        WriteLine(1, Check5.CheckState) : WriteLine(1, Check6.CheckState)
        WriteLine(1, Check7.CheckState) : WriteLine(1, Check8.CheckState)
        WriteLine(1, Check9.CheckState) : WriteLine(1, Check10.CheckState)
        WriteLine(1, Check11.CheckState) : WriteLine(1, Check12.CheckState)
        WriteLine(1, Check13.CheckState) : WriteLine(1, Check14.CheckState)
        WriteLine(1, Check15.CheckState) : WriteLine(1, Check16.CheckState)
        WriteLine(1, Check17.CheckState) : WriteLine(1, Check18.CheckState)
        WriteLine(1, Check19.CheckState) : WriteLine(1, Check20.CheckState)
        WriteLine(1, Check21.CheckState) : WriteLine(1, Check22.CheckState)
        WriteLine(1, Check23.CheckState) : WriteLine(1, Check29.CheckState)
        WriteLine(1, Check30.CheckState) : WriteLine(1, Check31.CheckState)
        WriteLine(1, Check32.CheckState)
        WriteLine(1, Command5.Enabled) : WriteLine(1, Command13.Enabled)
        WriteLine(1, Command16.Enabled)
        ' The four option states come first, then the same four options' enabled flags.
        WriteLine(1, Option1.Checked) : WriteLine(1, Option2.Checked)
        WriteLine(1, Option3.Checked) : WriteLine(1, Option4.Checked)
        WriteLine(1, Option1.Enabled) : WriteLine(1, Option2.Enabled)
        WriteLine(1, Option3.Enabled) : WriteLine(1, Option4.Enabled)
        ' Only the text of these three combos is kept, not their lists.
        WriteLine(1, Combo1.Text) : WriteLine(1, Combo2.Text) : WriteLine(1, Combo3.Text)
        ' Each list combo is written as item count, then selected index, then its items. For
        ' example, Combo4 with three items and the second one selected gives 3, 1 and three
        ' strings. An empty list gives 0 and -1, and no items follow because the loop does not
        ' run.
        WriteLine(1, Combo4.Items.Count) : WriteLine(1, Combo4.SelectedIndex)
        ' j is Short, so the bound is converted to Short, and a list longer than 32767 items
        ' raises an overflow that goes to L1.
        For j = 1 To Combo4.Items.Count
            WriteLine(1, VB6.GetItemString(Combo4, j - 1))
        Next j
        WriteLine(1, Combo5.Items.Count) : WriteLine(1, Combo5.SelectedIndex)
        For j = 1 To Combo5.Items.Count
            WriteLine(1, VB6.GetItemString(Combo5, j - 1))
        Next j

        WriteLine(1, Combo13.Items.Count) : WriteLine(1, Combo13.SelectedIndex)
        For j = 1 To Combo13.Items.Count
            WriteLine(1, VB6.GetItemString(Combo13, j - 1))
        Next j

        ' The six combos' enabled flags come after all three lists, not next to each list.
        WriteLine(1, Combo1.Enabled) : WriteLine(1, Combo2.Enabled)
        WriteLine(1, Combo3.Enabled) : WriteLine(1, Combo4.Enabled)
        WriteLine(1, Combo5.Enabled) : WriteLine(1, Combo13.Enabled)
        'Форма2
        For i = 0 To 28
            ' Form2's Text36 and Check36 entries 0 to 28 are written as text-then-state pairs, 58
            ' values.
            WriteLine(1, Form2.Text36(i).Text)
            WriteLine(1, Form2.Check36(i).CheckState)
        Next i
        ' Form2's twelve Combo1 lists use the same count, index and items layout as the combos
        ' above.
        For i = 0 To 11
            WriteLine(1, Form2.Combo1(i).Items.Count)
            WriteLine(1, Form2.Combo1(i).SelectedIndex)
            For j = 1 To Form2.Combo1(i).Items.Count
                WriteLine(1, VB6.GetItemString(Form2.Combo1(i), j - 1))
            Next j
        Next i
        ' Entry 29 of Form2's pair arrays is placed after the lists, not with entries 0 to 28.
        For i = 29 To 29
            WriteLine(1, Form2.Text36(i).Text)
            WriteLine(1, Form2.Check36(i).CheckState)
        Next i
        ' These Form1 fields sit inside the Form2 section of the file, after Form2's data.
        WriteLine(1, Text30.Text) : WriteLine(1, Text31.Text)
        WriteLine(1, Check24.CheckState) : WriteLine(1, Check25.CheckState)
        WriteLine(1, Text33.Text) : WriteLine(1, Check26.CheckState)
        'Форма7
        For i = 0 To 51
            ' Form7's Text1 entries 0 to 51 are written here, and entries 52 to 54 further down.
            WriteLine(1, Form7.Text1(i).Text)
        Next i
        For i = 0 To 9
            WriteLine(1, Form7.Option1(i).Checked)
        Next i
        WriteLine(1, Form7.Check1.CheckState) : WriteLine(1, Form7.Check3.CheckState)
        WriteLine(1, Form7.Check23.CheckState)
        ' Form7's Check2 entries 0 to 43 are written here, and 44, 45 and 46 further down.
        For i = 0 To 43
            WriteLine(1, Form7.Check2(i).CheckState)
        Next i
        'Форма8
        For i = 0 To 40
            ' Form8's Ch1 entries 0 to 40 are written here. Entries 41 to 44 follow later, each
            ' next to a T1 entry.
            WriteLine(1, Form8.Ch1(i).CheckState)
        Next i
        For i = 0 To 34
            ' Setting i to 33 when it reaches 32 writes T1 entries 0 to 31, 33 and 34, which is 34
            ' values. T1(32) is written later, next to Ch1(41).
            If i = 32 Then i = 33
            WriteLine(1, Form8.T1(i).Text)
        Next i
        WriteLine(1, Form8.T11(0).Text) : WriteLine(1, Form8.T11(1).Text)
        WriteLine(1, Form8.Text1(0).Text)
        WriteLine(1, Form8.Text1(1).Text)
        WriteLine(1, Form8.Text1(2).Text)
        WriteLine(1, Form8.Text1(3).Text)
        WriteLine(1, Form8.Text1(8).Text)
        'Форма10
        WriteLine(1, Form10.Text1(2).Text)
        WriteLine(1, Form10.Text1(9).Text)
        WriteLine(1, Form10.Text1(10).Text)
        WriteLine(1, Form10.Text1(11).Text)
        WriteLine(1, Form10.Check23.CheckState)
        'Форма11
        WriteLine(1, Form11.Text1(0).Text)
        WriteLine(1, Form11.Text1(1).Text)
        WriteLine(1, Form11.Text1(2).Text)
        WriteLine(1, Form11.Text1(3).Text)
        WriteLine(1, Form11.Text1(8).Text)
        WriteLine(1, Form11.Check2(0).CheckState)
        WriteLine(1, Form11.Check2(1).CheckState)
        WriteLine(1, Form11.Check2(2).CheckState)
        WriteLine(1, Form11.Check2(3).CheckState)
        WriteLine(1, Form11.Check2(4).CheckState)
        WriteLine(1, Form11.Check2(5).CheckState)
        WriteLine(1, Form11.Check23(0).CheckState)
        WriteLine(1, Form11.Check23(1).CheckState)
        WriteLine(1, Form11.Check23(2).CheckState)
        WriteLine(1, Form11.Check23(3).CheckState)
        WriteLine(1, Form11.Check23(4).CheckState)

        'Форма12
        For i = 0 To 31
            ' Jumping i moves the loop on: 20 becomes 21, and 25 becomes 29, after which Next
            ' carries on at 30. That writes pairs 0 to 19, 21 to 24 and 29 to 31, 27 pairs in all.
            ' Pair 20 comes later, and Text36(25) with Check37(25) later still.
            If i = 20 Then i = 21
            If i = 25 Then i = 29
            WriteLine(1, Form12.Text36(i).Text)
            WriteLine(1, Form12.Check37(i).CheckState)
        Next i

        For i = 0 To 31
            ' Only 20 and 25 are skipped here, giving 0 to 19, 21 to 24 and 26 to 31, which is 30
            ' pairs. Pair 20 comes later.
            If i = 20 Then i = 21
            If i = 25 Then i = 26
            WriteLine(1, Form12.Text37(i).Text)
            WriteLine(1, Form12.Check38(i).CheckState)
        Next i
        'Форма13
        WriteLine(1, Form13.Text1(1).Text)
        WriteLine(1, Form13.Text1(2).Text)
        WriteLine(1, Form13.Text1(3).Text)
        WriteLine(1, Form13.Check2(3).CheckState)
        WriteLine(1, Form13.Check2(4).CheckState)
        WriteLine(1, Form13.Check2(5).CheckState)
        'Форма14
        For i = 0 To 11
            ' Form14's Text36 pairs with Check37, and Text7 pairs with Check36, each written text
            ' first.
            WriteLine(1, Form14.Text36(i).Text)
            WriteLine(1, Form14.Check37(i).CheckState)
        Next i
        For i = 0 To 17
            WriteLine(1, Form14.Text7(i).Text)
            WriteLine(1, Form14.Check36(i).CheckState)
        Next i
        ' Text39 entries 24 to 28 pair with Check36 of the same indexes. Later, Check36 entries 19
        ' to 23 pair with Text7 entries 19 to 23, and Check36 entries 29 and 30 pair with Text7
        ' entries 24 and 25.
        For i = 24 To 28
            WriteLine(1, Form14.Text39(i).Text)
            WriteLine(1, Form14.Check36(i).CheckState)
        Next i
        'Форма15
        WriteLine(1, Form15.Text1(11).Text)
        WriteLine(1, Form15.Option1(0).Checked)
        WriteLine(1, Form15.Option1(1).Checked)
        WriteLine(1, Form15.Option1(2).Checked)
        WriteLine(1, Form15.Option1(3).Checked)
        'Форма7
        WriteLine(1, Form7.Text1(52).Text)
        ' These single writes extend arrays past the ends of their loops, and each one has a fixed
        ' place in the file.
        WriteLine(1, Form7.Check2(44).CheckState)
        WriteLine(1, Form7.Text1(53).Text)
        'Форма8
        WriteLine(1, Form8.T1(32).Text)
        WriteLine(1, Form8.Ch1(41).CheckState)
        'Форма12
        WriteLine(1, Form12.Text36(20).Text)
        WriteLine(1, Form12.Check37(20).CheckState)
        WriteLine(1, Form12.Text37(20).Text)
        WriteLine(1, Form12.Check38(20).CheckState)

        WriteLine(1, Form7.Check2(45).CheckState)
        WriteLine(1, Form7.Text1(54).Text)
        WriteLine(1, Form8.T1(35).Text)
        WriteLine(1, Form8.Ch1(42).CheckState)
        'Форма14
        WriteLine(1, Form14.Text36(12).Text)
        WriteLine(1, Form14.Check37(12).CheckState)
        WriteLine(1, Form14.Text7(18).Text)
        WriteLine(1, Form14.Check36(18).CheckState)
        ' From here Form14 pairs are written state first and then text, the reverse of the loops
        ' above.
        WriteLine(1, Form14.Check37(13).CheckState)
        WriteLine(1, Form14.Text36(13).Text)
        WriteLine(1, Form14.Check37(14).CheckState)
        WriteLine(1, Form14.Text36(14).Text)
        WriteLine(1, Form14.Check36(19).CheckState)
        WriteLine(1, Form14.Text7(19).Text)
        WriteLine(1, Form14.Check36(20).CheckState)
        WriteLine(1, Form14.Text7(20).Text)
        'Форма7
        For i = 0 To 53
            ' Read-only flags follow, starting with Form7's Text1 entries 0 to 53.
            WriteLine(1, Form7.Text1(i).ReadOnly)
        Next i
        'Форма12
        For i = 0 To 31
            ' Only 25 to 28 are skipped here, and 20 is included. That writes 0 to 24 and 29 to
            ' 31, 28 values, and Text36(25)'s flag comes later with its text.
            If i = 25 Then i = 29
            WriteLine(1, Form12.Text36(i).ReadOnly)
        Next i
        For i = 0 To 31
            ' Only 25 is skipped, so entries 0 to 24 and 26 to 31 are written, 31 values.
            If i = 25 Then i = 26
            WriteLine(1, Form12.Text37(i).ReadOnly)
        Next i
        'Форма14
        For i = 0 To 14
            ' These Form14 flags cover Text36 entries 0 to 14 and Text7 entries 0 to 20, including
            ' the single writes above. Later entries carry their flag right after their text.
            WriteLine(1, Form14.Text36(i).ReadOnly)
        Next i
        For i = 0 To 20
            WriteLine(1, Form14.Text7(i).ReadOnly)
        Next i
        For i = 24 To 28
            WriteLine(1, Form14.Text39(i).ReadOnly)
        Next i
        'Форма11
        WriteLine(1, Form11.Text1(0).ReadOnly)
        WriteLine(1, Form11.Text1(1).ReadOnly)
        WriteLine(1, Form11.Text1(2).ReadOnly)
        WriteLine(1, Form11.Text1(3).ReadOnly)
        WriteLine(1, Form11.Text1(8).ReadOnly)


        WriteLine(1, Form14.Check36(21).CheckState)
        WriteLine(1, Form14.Text7(21).Text)
        WriteLine(1, Form14.Check37(15).CheckState)
        WriteLine(1, Form14.Text36(15).Text)
        WriteLine(1, Form14.Text36(15).ReadOnly)
        WriteLine(1, Form14.Text7(21).ReadOnly)

        WriteLine(1, Form14.Check36(22).CheckState)
        WriteLine(1, Form14.Text7(22).Text)
        WriteLine(1, Form14.Text7(22).ReadOnly)

        WriteLine(1, Form14.Check37(16).CheckState)
        WriteLine(1, Form14.Text36(16).Text)
        WriteLine(1, Form14.Text36(16).ReadOnly)
        WriteLine(1, Form14.Check37(17).CheckState)
        WriteLine(1, Form14.Text36(17).Text)
        WriteLine(1, Form14.Text36(17).ReadOnly)
        ' Form15's Text1(0) and Form7's Text2 sit between Form14 entries.
        WriteLine(1, Form15.Text1(0).Text)
        WriteLine(1, Form7.Text2.Text)


        WriteLine(1, Form12.Check37(25).CheckState)
        WriteLine(1, Form12.Text36(25).Text)
        WriteLine(1, Form12.Text36(25).ReadOnly)

        WriteLine(1, Form14.Check37(18).CheckState)
        WriteLine(1, Form14.Text36(18).Text)
        WriteLine(1, Form14.Text36(18).ReadOnly)
        WriteLine(1, Form14.Check37(19).CheckState)
        WriteLine(1, Form14.Text36(19).Text)
        WriteLine(1, Form14.Text36(19).ReadOnly)
        ' Form7's Option1(10) is written here, apart from options 0 to 9.
        WriteLine(1, Form7.Option1(10).Checked)
        WriteLine(1, Form14.Check37(20).CheckState)
        WriteLine(1, Form14.Text36(20).Text)
        WriteLine(1, Form14.Text36(20).ReadOnly)

        WriteLine(1, Form14.Check36(23).CheckState)
        WriteLine(1, Form14.Text7(23).Text)
        WriteLine(1, Form14.Text7(23).ReadOnly)


        WriteLine(1, Form8.T1(36).Text)
        WriteLine(1, Form8.Ch1(43).CheckState)
        WriteLine(1, Form14.Check37(21).CheckState)
        WriteLine(1, Form14.Text36(21).Text)
        WriteLine(1, Form14.Text36(21).ReadOnly)
        WriteLine(1, Form14.Check36(29).CheckState)
        WriteLine(1, Form14.Text7(24).Text)
        WriteLine(1, Form14.Text7(24).ReadOnly)
        WriteLine(1, Form7.Check2(46).CheckState)

        WriteLine(1, Form8.T1(37).Text)
        WriteLine(1, Form8.Ch1(44).CheckState)
        WriteLine(1, Form14.Check37(22).CheckState)
        WriteLine(1, Form14.Text36(22).Text)
        WriteLine(1, Form14.Text36(22).ReadOnly)
        WriteLine(1, Form14.Check36(30).CheckState)
        WriteLine(1, Form14.Text7(25).Text)
        WriteLine(1, Form14.Text7(25).ReadOnly)

        ' Form13's Text1 entries 1 to 3 were written in its earlier block. Here it gets Check1,
        ' Check3, Check4 entries 0 to 9, and Text1 entries 0 and 4 to 13.
        WriteLine(1, Form13.Check1.CheckState)
        WriteLine(1, Form13.Check3.CheckState)
        For i = 0 To 9
            WriteLine(1, Form13.Check4(i).CheckState)
        Next i
        WriteLine(1, Form13.Text1(0).Text)
        For i = 4 To 13
            WriteLine(1, Form13.Text1(i).Text)
        Next i
        ' The file is closed here on success, or at L1 after a write error. An error that reaches
        ' L2 happens before the file is opened.
        FileClose(1)
' The refresh is reached after success, after L1, and from L2.
L0:
98:     k = ity
        ' k holds ity from before the refresh. When ity is 1, Image5_Click runs before
        ' Image1_Click, and ity is not put back.
        If ity = 1 Then
            Image5_Click(Image5, New System.EventArgs())
            Image1_Click(Image1, New System.EventArgs())
        Else
            ' In this branch, ity1 gets ity as Image1_Click leaves it. Then ity goes back to its
            ' earlier value, and itt runs with that value.
            Image1_Click(Image1, New System.EventArgs())
            ity1 = ity
            ity = k
            itt()
        End If
        Exit Sub
' After the message the file is closed, and execution falls through into L2's Resume.
L1:     MsgBox("Ошибка записи файла", MsgBoxStyle.Critical, "Сохранение данных")
        FileClose(1)
' Resume ends error-handling mode before jumping to L0. Falling in from L1 is how the write-error
' path reaches the refresh.
L2:
988:    Resume L0
    End Sub

End Class
