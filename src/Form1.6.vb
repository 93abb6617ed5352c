' Loads a saved .rss calculation file into this form and the companion forms Form2, Form7, Form8
' and Form10 through Form15, so the whole set of inputs is restored in one step. A single click
' handler reads every value in turn from file number 1 with Input and writes it straight into a
' control's Text, Enabled, Checked, CheckState, ReadOnly or combo item list. The file has no field
' names, so the order of the reads is the file layout. The method also resets the ity/ity1 pair
' and calls itt when the stored value differs, and points the save dialog at the opened file.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every later read depends on the ones before it: inserting, removing or reordering a single
    ''' Input shifts all following values onto the wrong controls. Any change here must match the
    ''' order in which the file is written.
    ''' </summary>
    Private Sub Command58_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command58.Click
        ' ff is an untyped Object, so each value is converted at its target with CStr, CBool or
        ' CShort. ie holds the file's leading value, compared later with ity. ic and id hold the
        ' counts in the block that is read and discarded. ss carries a combo's selected index as
        ' text.
        Dim i, ic, id, ie As Short, ff As Object, ss As String
        getfileOpen.Title = "Открытие файла"
        ' The save dialog gets the same title and filter here, so a later save offers the same
        ' .rss filter.
        getfileSave.Title = "Открытие файла"

        getfileOpen.Filter = "Фаилы (*.rss)|*.rss|Все файлы (*.*)|*.*"
        getfileSave.Filter = "Фаилы (*.rss)|*.rss|Все файлы (*.*)|*.*"


        ' Errors from the dialog jump to L2, whose Resume L0 leaves the method without touching
        ' the form. Cancel leaves it too.
        On Error GoTo L2
        If getfileOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' Copying the name here makes a following save default to the file just opened.
        getfileSave.FileName = getfileOpen.FileName
        ' A file that cannot be opened for reading goes to L1 as a failed read does (see below).
        On Error GoTo L1

        ' ch first holds a list's item count and then serves as that loop's counter.
        Dim ch As Short
        Dim file1 As String
        file1 = getfileOpen.FileName
        If file1 = "" Then Exit Sub
        ' Both labels are updated before the file is read, so they show the new name even if
        ' reading fails part way through.
        Label47.Text = "Файл: " & file1
        Form7.Label55.Text = "Файл: " & file1

        ' File number 1 is fixed. Both the success path and the L1 handler close it with
        ' FileClose(1).
        FileOpen(1, file1, OpenMode.Input)
        On Error GoTo L1
        ' The first value in the file is ie. It is acted on only after Form1's fields are loaded
        ' (see the ity check below).
        Input(1, ie)

        ' Text boxes Text1 to Text28 and then Text32 are read in that order. Text30 and Text31
        ' come much later in the file.
        Input(1, ff)
        Me.Text1.Text = CStr(ff)
        sys9 = sys8
        Input(1, ff)
        Me.Text2.Text = CStr(ff)
        Input(1, ff)
        Me.Text3.Text = CStr(ff)
        Input(1, ff)
        Me.Text4.Text = CStr(ff)
        Input(1, ff)
        Me.Text5.Text = CStr(ff)
        Input(1, ff)
        Me.Text6.Text = CStr(ff)
        Input(1, ff)
        Me.Text7.Text = CStr(ff)
        Input(1, ff)
        Me.Text8.Text = CStr(ff)
        Input(1, ff)
        Me.Text9.Text = CStr(ff)
        Input(1, ff)
        Me.Text10.Text = CStr(ff)
        Input(1, ff)
        Me.Text11.Text = CStr(ff)
        Input(1, ff)
        Me.Text12.Text = CStr(ff)
        Input(1, ff)
        Me.Text13.Text = CStr(ff)
        Input(1, ff)
        Me.Text14.Text = CStr(ff)
        Input(1, ff)
        Me.Text15.Text = CStr(ff)
        Input(1, ff)
        Me.Text16.Text = CStr(ff)
        Input(1, ff)
        Me.Text17.Text = CStr(ff)
        Input(1, ff)
        Me.Text18.Text = CStr(ff)
        Input(1, ff)
        Me.Text19.Text = CStr(ff)
        Input(1, ff)
        Me.Text20.Text = CStr(ff)
        Input(1, ff)
        Me.Text21.Text = CStr(ff)
        Input(1, ff)
        Me.Text22.Text = CStr(ff)
        Input(1, ff)
        Me.Text23.Text = CStr(ff)
        Input(1, ff)
        Me.Text24.Text = CStr(ff)
        Input(1, ff)
        Me.Text25.Text = CStr(ff)
        Input(1, ff)
        Me.Text26.Text = CStr(ff)
        Input(1, ff)
        Me.Text27.Text = CStr(ff)
        Input(1, ff)
        Me.Text28.Text = CStr(ff)
        Input(1, ff)
        Me.Text32.Text = CStr(ff)
        ' Enabled flags follow in the same control order as the texts above. A value CBool cannot
        ' convert raises an error and jumps to L1.
        Input(1, ff)
        Me.Text1.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text2.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text3.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text4.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text5.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text6.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text7.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text8.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text9.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text10.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text11.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text12.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text13.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text14.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text15.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text16.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text17.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text18.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text19.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text20.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text21.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text22.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text23.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text24.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text25.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text26.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text27.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text28.Enabled = CBool(ff)
        Input(1, ff)
        Me.Text32.Enabled = CBool(ff)


        ' Label enable flags cover Label1 to Label40, then Label43 and Label44.
        Input(1, ff)
        Me.Label1.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label2.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label3.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label4.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label5.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label6.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label7.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label8.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label9.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label10.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label11.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label12.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label13.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label14.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label15.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label16.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label17.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label18.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label19.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label20.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label21.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label22.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label23.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label24.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label25.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label26.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label27.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label28.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label29.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label30.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label31.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label32.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label33.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label34.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label35.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label36.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label37.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label38.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label39.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label40.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label43.Enabled = CBool(ff)
        Input(1, ff)
        Me.Label44.Enabled = CBool(ff)

        ' CheckState is stored as a number. A value outside the CheckState range (0 unchecked, 1
        ' checked, 2 indeterminate) makes the assignment fail and sends control to L1.
        Input(1, ff)
        Me.Check1.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check2.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check3.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check4.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check5.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check6.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check7.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check8.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check9.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check10.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check11.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check12.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check13.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check14.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check15.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check16.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check17.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check18.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check19.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check20.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check21.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check22.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check23.CheckState = CShort(ff)

        ' Check24 to Check28 are skipped here. Check24 to Check26 are read near the end of Form1's
        ' section.
        Input(1, ff)
        Me.Check29.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check30.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check31.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check32.CheckState = CShort(ff)

        Input(1, ff)
        Me.Command5.Enabled = CBool(ff)
        Input(1, ff)
        Me.Command13.Enabled = CBool(ff)
        Input(1, ff)
        Me.Command16.Enabled = CBool(ff)
        Input(1, ff)
        ' The four option buttons store their Checked states first and then their Enabled states.
        Me.Option1.Checked = CBool(ff)
        Input(1, ff)
        Me.Option2.Checked = CBool(ff)
        Input(1, ff)
        Me.Option3.Checked = CBool(ff)
        Input(1, ff)
        Me.Option4.Checked = CBool(ff)
        Input(1, ff)
        Me.Option1.Enabled = CBool(ff)
        Input(1, ff)
        Me.Option2.Enabled = CBool(ff)
        Input(1, ff)
        Me.Option3.Enabled = CBool(ff)
        Input(1, ff)
        Me.Option4.Enabled = CBool(ff)
        Input(1, ff)
        Me.Combo1.Text = CStr(ff)
        Input(1, ff)
        Me.Combo2.Text = CStr(ff)
        Input(1, ff)
        Me.Combo3.Text = CStr(ff)
        ' Each of the three lists below is stored as an item count, then the selected index, then
        ' the items.
        Input(1, ch)
        Me.Combo4.Items.Clear()
        ' The saved selected index, -1 when nothing was selected.
        Input(1, ss)
        ' The To bound is evaluated once when the loop starts, so reusing ch as the counter still
        ' runs count times. For example, ch = 3 reads three items, and ch = 0 reads none.
        For ch = 1 To ch
            Input(1, ff)
            Me.Combo4.Items.Add(ff)
        Next ch
        ' The index is applied only after the items are added, so it falls within the rebuilt
        ' list. The string converts implicitly to the Integer index.
        Combo4.SelectedIndex = ss
        Input(1, ch)
        Me.Combo5.Items.Clear()
        Input(1, ss)
        For ch = 1 To ch
            Input(1, ff)
            Me.Combo5.Items.Add(ff)
        Next ch
        Combo5.SelectedIndex = ss
        ' Combo5 uses the same count, index, items layout.
        Input(1, ch)
        ' Combo13 uses the same count, index, items layout.
        Me.Combo13.Items.Clear()
        Input(1, ss)
        For ch = 1 To ch
            Input(1, ff)
            Me.Combo13.Items.Add(ff)
        Next ch
        Combo13.SelectedIndex = ss

        ' Enabled flags for the six combos follow their contents.
        Input(1, ff)
        Me.Combo1.Enabled = CBool(ff)
        Input(1, ff)
        Me.Combo2.Enabled = CBool(ff)
        Input(1, ff)
        Me.Combo3.Enabled = CBool(ff)
        Input(1, ff)
        Me.Combo4.Enabled = CBool(ff)
        Input(1, ff)
        Me.Combo5.Enabled = CBool(ff)
        Input(1, ff)
        Me.Combo13.Enabled = CBool(ff)

        ' Form2 rows 0 to 28 are stored as text/check pairs. Row 29 comes after the discarded
        ' block below.
        For i = 0 To 28
            Input(1, ff)
            Form2.Text36(i).Text = CStr(ff)
            Input(1, ff)
            Form2.Check36(i).CheckState = CShort(ff)
        Next i
        ' Twelve blocks are read only to move past them: each is a count ic, a value id and ic
        ' more values that are dropped. For example, ic = 2 consumes four values.
        For i = 0 To 11
            Input(1, ic)
            Input(1, id)
            For ch = 1 To ic
                Input(1, ff)
            Next ch
        Next i
        ' This single-pass loop reads Form2 row 29 in the same text/check form as rows 0 to 28.
        For i = 29 To 29
            Input(1, ff)
            Form2.Text36(i).Text = CStr(ff)
            Input(1, ff)
            Form2.Check36(i).CheckState = CShort(ff)
        Next i
        Input(1, ff)
        Me.Text30.Text = CStr(ff)
        Input(1, ff)
        Me.Text31.Text = CStr(ff)

        Input(1, ff)
        Me.Check24.CheckState = CShort(ff)
        Input(1, ff)
        Me.Check25.CheckState = CShort(ff)
        Input(1, ff)
        Me.Text33.Text = CStr(ff)
        Input(1, ff)
        Me.Check26.CheckState = CShort(ff)

        ' ity1 keeps the previous value before ity takes the file's one, and then itt runs. This
        ' happens after the Form1 and Form2 values are loaded and before the Form7 onward reads,
        ' so those later controls receive the file's values after itt has run.
        If ity <> ie Then
            ity1 = ity
            ity = ie
            itt()
        End If

        ' Form7.Text1 entries 0 to 51 are read here. Entries 52 to 54 are read further down.
        For i = 0 To 51
            Input(1, ff)
            Form7.Text1(i).Text = CStr(ff)
        Next i
        ' Option1 buttons 0 to 9 are read here. Button 10 is read near the end.
        For i = 0 To 9
            Input(1, ff)
            Form7.Option1(i).Checked = CBool(ff)
        Next i

        Input(1, ff)
        Form7.Check1.CheckState = CShort(ff)
        Input(1, ff)
        Form7.Check3.CheckState = CShort(ff)
        Input(1, ff)
        Form7.Check23.CheckState = CShort(ff)
        ' Check2 entries 0 to 43 are read here. Entries 44 to 46 are read later, scattered through
        ' the tail.
        For i = 0 To 43
            Input(1, ff)
            Form7.Check2(i).CheckState = CShort(ff)
        Next i

        ' Ch1 entries 0 to 40 are read here. Entries 41 to 44 appear later, each next to a T1
        ' entry.
        For i = 0 To 40
            Input(1, ff)
            Form8.Ch1(i).CheckState = CShort(ff)
        Next i
        For i = 0 To 34
            ' Index 32 is stepped over: i becomes 33, reads T1(33), and Next moves to 34. The loop
            ' therefore reads 34 values (0–31, 33, 34). T1(32) is read further down.
            If i = 32 Then i = 33
            Input(1, ff)
            Form8.T1(i).Text = CStr(ff)
        Next i

        Input(1, ff)
        Form8.T11(0).Text = CStr(ff)
        Input(1, ff)
        Form8.T11(1).Text = CStr(ff)


        ' Only entries 0 to 3 and 8 of each Text1 array on Form8 and Form11 are stored.
        Input(1, ff)
        Form8.Text1(0).Text = CStr(ff)
        Input(1, ff)
        Form8.Text1(1).Text = CStr(ff)
        Input(1, ff)
        Form8.Text1(2).Text = CStr(ff)
        Input(1, ff)
        Form8.Text1(3).Text = CStr(ff)
        Input(1, ff)
        Form8.Text1(8).Text = CStr(ff)
        Input(1, ff)
        Form10.Text1(2).Text = CStr(ff)
        Input(1, ff)
        Form10.Text1(9).Text = CStr(ff)
        Input(1, ff)
        Form10.Text1(10).Text = CStr(ff)
        Input(1, ff)
        Form10.Text1(11).Text = CStr(ff)
        Input(1, ff)
        Form10.Check23.CheckState = CShort(ff)
        Input(1, ff)
        Form11.Text1(0).Text = CStr(ff)
        Input(1, ff)
        Form11.Text1(1).Text = CStr(ff)
        Input(1, ff)
        Form11.Text1(2).Text = CStr(ff)
        Input(1, ff)
        Form11.Text1(3).Text = CStr(ff)
        Input(1, ff)
        Form11.Text1(8).Text = CStr(ff)
        Input(1, ff)
        Form11.Check2(0).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check2(1).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check2(2).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check2(3).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check2(4).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check2(5).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check23(0).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check23(1).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check23(2).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check23(3).CheckState = CShort(ff)
        Input(1, ff)
        Form11.Check23(4).CheckState = CShort(ff)
        For i = 0 To 31
            ' The jumps make this loop read indices 0–19, 21–24 and 29–31, which is 27 text/check
            ' pairs. Index 20 and index 25 are read later, and 26–28 are not read.
            If i = 20 Then i = 21
            If i = 25 Then i = 29
            Input(1, ff)
            Form12.Text36(i).Text = CStr(ff)
            Input(1, ff)
            Form12.Check37(i).CheckState = CShort(ff)
        Next i
        For i = 0 To 31
            ' This loop skips 20 and 25 only, so it reads 0–19, 21–24 and 26–31, which is 30
            ' pairs. Index 20 is read later.
            If i = 20 Then i = 21
            If i = 25 Then i = 26
            Input(1, ff)
            Form12.Text37(i).Text = CStr(ff)
            Input(1, ff)
            Form12.Check38(i).CheckState = CShort(ff)
        Next i
        Input(1, ff)
        Form13.Text1(1).Text = CStr(ff)
        Input(1, ff)
        Form13.Text1(2).Text = CStr(ff)
        Input(1, ff)
        Form13.Text1(3).Text = CStr(ff)
        Input(1, ff)
        Form13.Check2(3).CheckState = CShort(ff)
        Input(1, ff)
        Form13.Check2(4).CheckState = CShort(ff)
        Input(1, ff)
        Form13.Check2(5).CheckState = CShort(ff)
        ' Form14's Text36 and Check37 share an index here: pairs 0 to 11.
        For i = 0 To 11
            Input(1, ff)
            Form14.Text36(i).Text = CStr(ff)
            Input(1, ff)
            Form14.Check37(i).CheckState = CShort(ff)
        Next i
        ' Text7 0 to 17 pair with Check36 at the same index.
        For i = 0 To 17
            Input(1, ff)
            Form14.Text7(i).Text = CStr(ff)
            Input(1, ff)
            Form14.Check36(i).CheckState = CShort(ff)
        Next i
        ' Check36 24 to 28 belong to Text39. Text7 entries past 23 later pair with Check36(29) and
        ' Check36(30).
        For i = 24 To 28
            Input(1, ff)
            Form14.Text39(i).Text = CStr(ff)
            Input(1, ff)
            Form14.Check36(i).CheckState = CShort(ff)
        Next i
        Input(1, ff)
        Form15.Text1(11).Text = CStr(ff)
        Input(1, ff)
        Form15.Option1(0).Checked = CBool(ff)
        Input(1, ff)
        Form15.Option1(1).Checked = CBool(ff)
        Input(1, ff)
        Form15.Option1(2).Checked = CBool(ff)
        Input(1, ff)
        Form15.Option1(3).Checked = CBool(ff)

        Input(1, ff)
        ' From here the file holds the indices left out of the loops above, one at a time. Their
        ' position in the file is after all of those blocks.
        Form7.Text1(52).Text = CStr(ff)
        Input(1, ff)
        Form7.Check2(44).CheckState = CShort(ff)
        Input(1, ff)
        Form7.Text1(53).Text = CStr(ff)
        Input(1, ff)
        Form8.T1(32).Text = CStr(ff)
        Input(1, ff)
        Form8.Ch1(41).CheckState = CShort(ff)

        Input(1, ff)
        Form12.Text36(20).Text = CStr(ff)
        Input(1, ff)
        Form12.Check37(20).CheckState = CShort(ff)
        Input(1, ff)
        Form12.Text37(20).Text = CStr(ff)
        Input(1, ff)
        Form12.Check38(20).CheckState = CShort(ff)
        Input(1, ff)
        Form7.Check2(45).CheckState = CShort(ff)
        Input(1, ff)
        Form7.Text1(54).Text = CStr(ff)

        Input(1, ff)
        Form8.T1(35).Text = CStr(ff)
        Input(1, ff)
        Form8.Ch1(42).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(12).Text = CStr(ff)
        Input(1, ff)
        Form14.Check37(12).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(18).Text = CStr(ff)
        Input(1, ff)
        Form14.Check36(18).CheckState = CShort(ff)
        Input(1, ff)
        ' In these entries the check state comes before its text, the reverse of the paired loops
        ' above.
        Form14.Check37(13).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(13).Text = CStr(ff)
        Input(1, ff)
        Form14.Check37(14).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(14).Text = CStr(ff)
        Input(1, ff)
        Form14.Check36(19).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(19).Text = CStr(ff)
        Input(1, ff)
        Form14.Check36(20).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(20).Text = CStr(ff)
        ' Read-only flags are stored for Form7.Text1 0 to 53.
        For i = 0 To 53
            Input(1, ff)
            Form7.Text1(i).ReadOnly = CBool(ff)
        Next i


        For i = 0 To 31
            ' Unlike the text loop, this loop does not skip 20. It reads 0–24 and then 29–31,
            ' which is 28 flags. Text36(25)'s flag comes later.
            If i = 25 Then i = 29
            Input(1, ff)
            Form12.Text36(i).ReadOnly = CBool(ff)
        Next i
        For i = 0 To 31
            ' This loop reads 0–24 and 26–31, which is 31 flags.
            If i = 25 Then i = 26
            Input(1, ff)
            Form12.Text37(i).ReadOnly = CBool(ff)
        Next i
        ' Read-only flags are stored for Form14.Text36 0 to 14, Text7 0 to 20 and Text39 24 to 28,
        ' in that order.
        For i = 0 To 14
            Input(1, ff)
            Form14.Text36(i).ReadOnly = CBool(ff)
        Next i
        For i = 0 To 20
            Input(1, ff)
            Form14.Text7(i).ReadOnly = CBool(ff)
        Next i
        For i = 24 To 28
            Input(1, ff)
            Form14.Text39(i).ReadOnly = CBool(ff)
        Next i
        Input(1, ff)
        Form11.Text1(0).ReadOnly = CBool(ff)
        Input(1, ff)
        Form11.Text1(1).ReadOnly = CBool(ff)
        Input(1, ff)
        Form11.Text1(2).ReadOnly = CBool(ff)
        Input(1, ff)
        Form11.Text1(3).ReadOnly = CBool(ff)
        Input(1, ff)
        Form11.Text1(8).ReadOnly = CBool(ff)

        Input(1, ff)
        ' The remaining Form14 entries store a check state, a text and a read-only flag each. The
        ' order varies entry by entry, so each line must stay exactly where it is.
        Form14.Check36(21).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(21).Text = CStr(ff)
        Input(1, ff)
        Form14.Check37(15).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(15).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(15).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Text7(21).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Check36(22).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(22).Text = CStr(ff)
        Input(1, ff)
        Form14.Text7(22).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Check37(16).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(16).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(16).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Check37(17).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(17).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(17).ReadOnly = CBool(ff)

        Input(1, ff)
        ' Form15.Text1(0) and Form7.Text2 are stored singly between the Form14 entries.
        Form15.Text1(0).Text = CStr(ff)
        Input(1, ff)
        Form7.Text2.Text = CStr(ff)
        Input(1, ff)
        Form12.Check37(25).CheckState = CShort(ff)
        Input(1, ff)
        Form12.Text36(25).Text = CStr(ff)
        Input(1, ff)
        Form12.Text36(25).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Check37(18).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(18).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(18).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Check37(19).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(19).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(19).ReadOnly = CBool(ff)

        Input(1, ff)
        ' This is the eleventh Form7 option button, left out of the earlier 0–9 loop.
        Form7.Option1(10).Checked = CBool(ff)

        Input(1, ff)
        Form14.Check37(20).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(20).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(20).ReadOnly = CBool(ff)
        Input(1, ff)
        Form14.Check36(23).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(23).Text = CStr(ff)
        Input(1, ff)
        Form14.Text7(23).ReadOnly = CBool(ff)

        Input(1, ff)
        Form8.T1(36).Text = CStr(ff)
        Input(1, ff)
        Form8.Ch1(43).CheckState = CShort(ff)

        Input(1, ff)
        Form14.Check37(21).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(21).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(21).ReadOnly = CBool(ff)
        Input(1, ff)
        ' Check36(29) is stored next to Text7(24), not next to Text7(29).
        Form14.Check36(29).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(24).Text = CStr(ff)
        Input(1, ff)
        Form14.Text7(24).ReadOnly = CBool(ff)

        Input(1, ff)
        Form7.Check2(46).CheckState = CShort(ff)
        Input(1, ff)
        Form8.T1(37).Text = CStr(ff)
        Input(1, ff)
        Form8.Ch1(44).CheckState = CShort(ff)

        Input(1, ff)
        Form14.Check37(22).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text36(22).Text = CStr(ff)
        Input(1, ff)
        Form14.Text36(22).ReadOnly = CBool(ff)

        Input(1, ff)
        ' Check36(30) goes with Text7(25).
        Form14.Check36(30).CheckState = CShort(ff)
        Input(1, ff)
        Form14.Text7(25).Text = CStr(ff)
        Input(1, ff)
        Form14.Text7(25).ReadOnly = CBool(ff)

        Input(1, ff)
        ' Form13's remaining state: two single checks, Check4 0 to 9, Text1(0), and Text1 4 to 13.
        ' Text1 1 to 3 were read earlier.
        Form13.Check1.CheckState = CShort(ff)
        Input(1, ff)
        Form13.Check3.CheckState = CShort(ff)
        For i = 0 To 9
            Input(1, ff)
            Form13.Check4(i).CheckState = CShort(ff)
        Next i
        Input(1, ff)
        Form13.Text1(0).Text = CStr(ff)
        For i = 4 To 13
            Input(1, ff)
            Form13.Text1(i).Text = CStr(ff)
        Next i

        ' Closes the file on success, then falls through to L0 and exits, so the handlers below do
        ' not run.
        FileClose(1)
L0:
        Exit Sub
L1:
        ' Any failure during the read lands here, including end of file, a failed conversion or an
        ' invalid CheckState. Values already written to controls before the failure stay in place,
        ' and no earlier state is restored.
        MsgBox("Ошибка чтения файла. Возможно вы загрузили файл сохраненный в версии 1.0. Обратите внимание, что в более поздних версиях изменился принцип подсчета транспортных расходов и расходов на вывоз мусора в расчете стоимости строительства нулевого цикла.", MsgBoxStyle.Critical, "Сохранение данных")
        FileClose(1)
' The L1 path falls through into this label, so both handlers finish with Resume, which clears the
' error before leaving through L0.
L2:
        Resume L0
    End Sub
End Class
