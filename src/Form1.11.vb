' Implements the form's hardware-bound key check and its key-registration menu handlers. Timer1
' hands off to tmr8. Timer8's tick builds a machine fingerprint from processor, motherboard and
' drive data and folds it into a numeric value, dsys. It then compares dsys with the stored key in
' sys9, which comes from skey1/skey or from the "pro" file in stempdir_. The result shows or
' toggles the kl menu and its three sub-items, and may start Timer3, Timer4 or Timer5, while the
' other handlers copy sys8 into sys9, reset the key fields or copy a key.key file.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region "tmr8"
    Private Sub Timer8_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer8.Tick
        '------------------------------------
        Dim co As Short
		Dim v As Object
		Dim sval, sk, s, p, pd, motherboard, sysos, sproc, hkey, hsrc As String
		Dim sproc_count As Integer
		sproc_count = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor", False).SubKeyCount
        v = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\\DESCRIPTION\\SYSTEM\\CentralProcessor\\0", False)
        ' Disabling the timer first means the check runs once each time Timer8 is enabled.
        Timer8.Enabled = False
        dsys1 = 0.0#
        p = CurDir()
        sk = ""
        cboHKey.SelectedIndex = 0
        s = cboHKey.Text
		' Each character is shifted up by a fixed code-point offset, 3 here, to rebuild the text
		' placed in cboHKey; the loops below use offsets 1, 2, 4 and 5 in the same way.
		For co = 1 To Len(s)
			sk = sk & Chr(Asc(Mid(s, co, 1)) + 3)
		Next co
		cboHKey.Text = sk
        sk = ""
        s = "plcqt^obYjf`olplcqYtfkaltp" & Chr(29) & "kqY`roobkqsbopflk"
        For co = 1 To Len(s)
            sk = sk & Chr(Asc(Mid(s, co, 1)) + 3)
        Next co
        txtKey.Text = sk
        sk = ""
        s = "rxrsdlqnns"
		For co = 1 To Len(s)
			sk = sk & Chr(Asc(Mid(s, co, 1)) + 1)
		Next co
		txtSubkey.Text = sk
        sval = lblValue.Text
        sk = ""
        s = "asppclrrwnc"
        For co = 1 To Len(s)
            sk = sk & Chr(Asc(Mid(s, co, 1)) + 2)
        Next co
        txtSubkey.Text = sk
        motherboard = GetMotherBoardID()
        sk = ""
        s = "lnk`q_pj]ia"
		For co = 1 To Len(s)
			sk = sk & Chr(Asc(Mid(s, co, 1)) + 4)
		Next co
		txtSubkey.Text = sk
        sysos = My.Computer.Info.OSFullName
        s_os = sysos
        sk = ""
        s = "c\m_r\m`W_`n^mdkodjiWntno`hW^`iom\gkmj^`nnjmW+"
		For co = 1 To Len(s)
			sk = sk & Chr(Asc(Mid(s, co, 1)) + 5)
		Next co
		txtKey.Text = sk
        sk = ""
        s = "oqnbdrrnqm`ldrsqhmf"
		For co = 1 To Len(s)
			sk = sk & Chr(Asc(Mid(s, co, 1)) + 1)
		Next co
		txtSubkey.Text = sk
        sproc = v.GetValue("ProcessorNameString")
        v = Nothing
        If sys9 = "" Then Timer5.Enabled = True
        ' From here, a runtime error jumps to label 1, which marks the check as failed (dsys1 =
        ' -1) and resumes at the next statement.
        On Error GoTo 1
        dsys = 0.0#
        ' The fingerprint is the lower-cased sdir_ followed by the processor name twice and the
        ' motherboard ID twice.
        sys = LCase(sdir_) & sproc & sproc & motherboard & motherboard
        hkey = ""
        ' For a path with a drive letter, the motherboard and processor IDs are appended, keeping
        ' only printable ASCII 33–126. If nothing is left, the drive serial number is used
        ' instead. For a path without a drive letter, fdrv.TotalSize is appended.
        If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then fdrv = fso.GetDrive(fso.GetDriveName(Strings.Left(My.Application.Info.DirectoryPath, 2)))
        If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then hkey = GetMotherBoardID() & GetProcessorID()
        If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then
            If Len(hkey) > 0 Then
                hsrc = hkey
                hkey = ""
                For co = 1 To Len(hsrc)
                    If Asc(Mid(hsrc, co, 1)) >= 33 And Asc(Mid(hsrc, co, 1)) <= 126 Then
                        hkey = hkey & Mid(hsrc, co, 1)
                    End If
                Next co
                If hkey = "" Then GoTo 234
                sys = sys & hkey
                GoTo skl1112
            End If
234:
            sys = sys & Str(fdrv.SerialNumber)
skl1112:
        Else
            sys = sys & Str(fdrv.TotalSize)
        End If
        sys1 = sval
        sys2 = motherboard
        sys3 = sysos
        sys4 = sproc
        ' Each character code is multiplied by 573497 and summed; for example, "AB" gives
        ' (65+66)*573497 = 75128107.
        For co = 1 To Len(sys)
            pd = Str(Asc(Mid(sys, co, 1)))
            dsys = dsys + Val(pd) * 573497
		Next co
		sys11 = sval
		sys22 = motherboard
		sys33 = sysos
		sys44 = sproc
		' Str puts a leading space before positive numbers. Dropping the last character and
		' appending "0" zeroes the final digit, so 75128107 becomes 75128100.
		pd = Str(dsys)
        pd = Strings.Left(pd, Len(pd) - 1)
        pd = pd & "0"
        dsys = Val(pd)
        ' When both skey1 and skey are set, ss is skey1 minus each character code of skey in turn;
        ' for example, "1000" and "A" give 935.
        If skey1 <> "" And skey <> "" Then
            ss = skey1
            For co = 1 To Len(skey)
                ss = Str(Val(ss) - Asc(Mid(skey, co, 1)))
            Next co
            syscheck = "_"
        Else
            syscheck = "_"
            ' Otherwise ss is read from the "pro" file in stempdir_, and a read error goes to
            ' label 1.
            FileOpen(1, stempdir_ & "pro", OpenMode.Input)
            Input(1, ss)
            FileClose(1)
        End If
5677:
        ' On the first pass, sys9 is empty, so it takes ss and the tick ends; Timer5 was enabled
        ' above for this case.
        If sys9 = "" Then sys9 = ss : Exit Sub
        ' A stored value within ±1 of dsys passes, and anything else marks the check as failed.
        If Val(sys9) <> dsys And Val(sys9) <> dsys - 1.0# And Val(sys9) <> dsys + 1.0# Then dsys1 = -1.0#
578:
        sys99 = sys9
        dsyss = dsys
        ' co becomes the character code at position dsys9 of sys3, the OS name, or 0 when dsys9 is
        ' 0.
        If dsys2 <> 0.0# Then
            If dsys9 = 0.0# Then co = 0
            If dsys9 <> 0.0# Then co = Asc(Mid(sys3, dsys9, 1))
        End If
		sys999 = sys9
		dsysss = dsys
		' A pending value in dsys2 is accepted only if (dsys2 + 2012 - co - 4566)/6 - 172881.5
		' equals dsys. For example, with co = 0 and dsys = 100, dsys2 must be 1040443.
		If dsys2 <> 0.0# And (dsys2 + 2012.0# - co - 4566.0#) / 6.0# - 172881.5 = dsys Then
            dsys2 = 0.0#
            On Error GoTo 2
            ' A failed delete is ignored through label 2, and a failed write goes to label 3.
            Kill(stempdir_ & "pro")
            On Error GoTo 3
            FileOpen(1, stempdir_ & "pro", OpenMode.Output)
            ' The written value is dsys minus the length of sys9, plus twice the code of the first
            ' of sys9's last three characters.
            WriteLine(1, Str(dsys - Len(sys9) + 2 * Asc(Strings.Right(sys9, 3))))
            FileClose(1)
            On Error GoTo 5
            Timer4.Enabled = True
            ChDir(p)
            kl.Visible = False
            m_kl_ish.Visible = False
            m_kl_loc.Visible = False
            m_kl_reg.Visible = False
            Exit Sub
        ElseIf dsys2 <> 0.0# Then
            dsys2 = 0.0#
            kl.Visible = True
            m_kl_ish.Visible = True
            m_kl_loc.Visible = True
            m_kl_reg.Visible = True
        End If
        dsys7 = 4.0#
        dsys77 = 4.0#
        '-------------------------
        If dsys1 = -1.0# Then
567:
            kl.Visible = True
            m_kl_ish.Visible = True
            m_kl_loc.Visible = True
            m_kl_reg.Visible = True
            Timer3.Enabled = True
            ChDir(p)
            kl.Visible = True
            m_kl_ish.Visible = True
            m_kl_loc.Visible = True
            m_kl_reg.Visible = True
            Exit Sub
        End If
        ChDir(p)
        ' A passing check with no pending value flips the menu items' visibility rather than
        ' setting it.
        kl.Visible = Not kl.Visible
        m_kl_ish.Visible = Not m_kl_ish.Visible
        m_kl_loc.Visible = Not m_kl_loc.Visible
        m_kl_reg.Visible = Not m_kl_reg.Visible
        Exit Sub
1:
        dsys1 = -1.0#
        Resume Next
2:
        Resume Next
3:
        co = MsgBox("Не могу зарегистрировать ключ !", MsgBoxStyle.Critical, "Ключ")
        kl.Visible = True
        m_kl_ish.Visible = True
        m_kl_loc.Visible = True
        m_kl_reg.Visible = True
        dsys2 = 0.0#
        ChDir(p)
        Exit Sub
5:
        co = MsgBox("Ошибка при регистрации DLL !", MsgBoxStyle.Critical, "Ключ")
        kl.Visible = True
        m_kl_ish.Visible = True
        m_kl_loc.Visible = True
        m_kl_reg.Visible = True
        dsys2 = 0.0#
        ChDir(p)
    End Sub
#End Region

#Region "Timer9  Tick"
    ''' <summary>
    ''' Each tick copies sys8 into an empty sys9; once sys9 holds a value, Timer9 stops.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer9.Tick
        If sys9 = "" Then
            sys9 = sys8
        ElseIf sys9 <> "" Then
            Timer9.Enabled = False
        End If
    End Sub
#End Region

#Region " Form1_FormClosing "
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim bb As Short
        ' When Text29 holds "END", the confirmation is skipped. It is set to "END" before Form2
        ' closes and End terminates the process.
        If Text29.Text <> "END" Then
            bb = MsgBox("Желаете выйти из программы ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Завершение работы")
            If bb = MsgBoxResult.No Then
                e.Cancel = True
                Return
            End If
        End If
        Text29.Text = "END"
        Form2.Close()
        sys9 = sys8
        End
    End Sub
#End Region

#Region " Form1_Leave "
    Private Sub Form1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 fires once and starts the check through tmr8.
        Timer1.Enabled = False
        tmr8()

    End Sub

    Private Sub m_kl_loc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_kl_loc.Click
        Dim li As Short
        li = MsgBox("У вас есть ответный локальный ключ для регистрации ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Ключ")
        If li = MsgBoxResult.No Then Exit Sub
        ' Shows Frame5 and clears the key fields so a local response key can be entered, starting
        ' in Text34.
        Frame5.Visible = True
        dvv = 0.0#
        sys5 = ""
        sys6 = ""
        sys66 = ""
        sys7 = ""
        sys8 = ""
        sys9 = ""
        Text34.Focus()
    End Sub

    Private Sub m_kl_reg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_kl_reg.Click
        Dim fn As String
        getfileOpen.Title = "Выберите ваш файл интернет-ключа KEY.KEY для текущего модуля"
        getfileOpen.Filter = "Фаилы (*.key)|*.key"
        getfileOpen.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & _
            "\Downloads\"
        On Error GoTo 0
        If getfileOpen.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        On Error GoTo 0
        fn = getfileOpen.FileName
        If fn = "" Then Exit Sub
        ' Only names ending in "key.key" are accepted, and the file is copied into stempdir_ under
        ' that name.
        If Strings.Right(fn, 7) <> "key.key" Then
            MsgBox("Имя файла должно быть key.key.", MsgBoxStyle.Exclamation, "Интернет-ключ")
            On Error GoTo 0
            Exit Sub
        End If
        On Error GoTo skl1
        FileCopy(fn, stempdir_ & "key.key")
        MsgBox("Ключ скопирован успешно. Для завершения регистрации перезапустите программу.", MsgBoxStyle.Information, "Интернет-ключ")
        On Error GoTo 0
        Exit Sub
skl1:
        MsgBox("Ошибка копирования интернет-ключа !", MsgBoxStyle.Critical, "Интернет-ключ")
        On Error GoTo 0
    End Sub

    Private Sub m_papka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_papka.Click
        ' Opens Explorer maximized on stempdir_, where the key files are kept.
        Shell("explorer.exe " & stempdir_, AppWinStyle.MaximizedFocus)
    End Sub
End Class
