' Reads four values through cmdGetValue_Click, checks that a file exists in the first value's
' folder, and builds a licence number from the values plus the drive serial. That number is
' compared with the one stored in the file "pro", and dsys1 records the outcome. A nonzero dsys2
' either registers a new key or just shows the key menu. Timer3 reports demo mode. Timers 5, 6 and
' 7 fire one after another, passing sys6 on to sys9, and Timer7 turns sys9's digits into dsys9.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents Timer9 As System.Windows.Forms.Timer
    Public WithEvents Timer8 As System.Windows.Forms.Timer
    Public WithEvents Timer7 As System.Windows.Forms.Timer
    Public WithEvents Timer6 As System.Windows.Forms.Timer
    Public WithEvents Timer4 As System.Windows.Forms.Timer
    ''' <summary>
    ''' cmdGetValue_Click reads these three controls, so Timer2 fills them before each call and then
    ''' takes the answer from lblValue.Text.
    ''' </summary>
    Public WithEvents txtSubkey As System.Windows.Forms.TextBox
    Public WithEvents txtKey As System.Windows.Forms.TextBox
    Public WithEvents cboHKey As System.Windows.Forms.ComboBox

    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        ' Disabled first so the check runs once per enabling; dsys1 starts at 0 here and becomes
        ' -1 on any failed step.
        Timer2.Enabled = False
        dsys1 = 0
        Dim i As Short
        Dim sys_1, sys_2, sys_3, sys_4, tstr, sstr As String
        Dim hstr As String

        hstr = ""
        sys9 = sys8

        cboHKey.SelectedIndex = 0
        sstr = cboHKey.Text
        For i = 1 To Len(sstr)
            ' Each character code is raised by 3; the strings below use the same loop with shifts
            ' of 1, 2, 4 or 5.
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 3)
        Next i
        cboHKey.Text = hstr
        hstr = ""
        sstr = "plcqt^obYjf`olplcqYtfkaltp" & ChrW(29) & "kqY`roobkqsbopflk"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 3)
        Next i
        txtKey.Text = hstr
        hstr = ""

        sstr = "rxrsdlqnns"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 1)
        Next i
        txtSubkey.Text = hstr
        ' Each result is taken from lblValue.Text straight after the call, so setting the fields
        ' and then calling must stay paired in this order.
        cmdGetValue_Click()
        sys_1 = lblValue.Text

        hstr = ""

        sstr = "asppclrrwnc"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 2)
        Next i
        txtSubkey.Text = hstr
        cmdGetValue_Click()
        sys_2 = lblValue.Text
        hstr = ""
        sstr = "lnk`q_pj]ia"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 4)
        Next i
        txtSubkey.Text = hstr
        cmdGetValue_Click()
        sys_3 = lblValue.Text
        hstr = ""
        sstr = "c\m_r\m`W_`n^mdkodjiWntno`hW^`iom\gkmj^`nnjmW+"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 5)
        Next i
        txtKey.Text = hstr
        hstr = ""
        sstr = "oqnbdrrnqm`ldrsqhmf"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 1)
        Next i
        txtSubkey.Text = hstr
        cmdGetValue_Click()
        sys_4 = lblValue.Text
        ' From here on, any runtime error goes to er15k, which marks the key invalid and resumes
        ' at the next statement, so a missing file does not stop the routine.
        On Error GoTo er15k

        hstr = sys_1 & "\"
        sstr = "fjm+aii"
        For i = 1 To Len(sstr)
            hstr = hstr & Chr(Asc(Mid(sstr, i, 1)) + 3)
        Next i

        ' Opened and closed only to prove that the file exists under the first value's folder.
        FileOpen(1, hstr, OpenMode.Input)
        FileClose(1)
        sys_3 = sys_3 & sys_2 & sys_3
        sys_4 = sys_4 & sys_1
        dsys = 0
        sys = sys_1 & sys_2 & sys_3 & sys_4 & sdir_

        If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then fdrv = fso.GetDrive(fso.GetDriveName(Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 2)))
        ' The drive serial is appended only for paths that start with a drive letter, which binds
        ' the number to that volume.
        If Mid(My.Application.Info.DirectoryPath, 2, 1) = ":" Then sys = sys & Str(fdrv.SerialNumber)
        'определить лицензионный ключ проги '---------------
        sys1 = sys_1
        sys2 = sys_2
        sys3 = sys_3
        sys4 = sys_4
        For i = 1 To Len(sys)
            tstr = Str(Asc(Mid(sys, i, 1)))

            ' Example: for "AB" the sum is 65*57348 + 66*57348 = 7512588.
            dsys = dsys + Val(tstr) * 57348#
        Next i
        tstr = Str(dsys)
        '   перекинем последний символ на нули
        tstr = Microsoft.VisualBasic.Left(tstr, Len(tstr) - 1) & "0"
        dsys = Val(tstr)
        '    сравнить его с тем, что записан в проге,
        '   обновляя индикатор ключа при необходимости
        FileOpen(1, "pro", OpenMode.Input)
        Input(1, ss)
        FileClose(1)
        ' A match leaves dsys1 at 0; any other stored value sets it to -1.
        If Val(ss) = dsys Then GoTo 578
        dsys1 = -1
578:    If dsys2 Then
            If dsys3 = 0 Then i = 0
            If dsys3 Then i = Asc(Mid(sys3, dsys3, 1))
        End If
        ' dsys2 is accepted when it equals 6*(dsys+172881.5); for dsys 7512580 that is 46112769.
        ' On success, "pro" is rewritten with the new number and Timer4 is started.
        If dsys2 <> 0 And (dsys2 / 6 - 172881.5) = dsys Then
            dsys2 = 0
            On Error GoTo err_kill
            ' err_kill resumes past a failed delete, so an absent file is not treated as an error.
            Kill("pro")
            On Error GoTo err_prg
            FileOpen(1, "pro", OpenMode.Output)
            WriteLine(1, Str(dsys))
            FileClose(1)
            On Error GoTo err_kill
            Kill(sys_1 & "\impimp.dll")
            On Error GoTo err_pac1
            Timer4.Enabled = True
            kl.Visible = True
            m_kl_ish.Visible = True
            m_kl_loc.Visible = True
            m_kl_reg.Visible = True
            Exit Sub
        ElseIf dsys2 Then
            dsys2 = 0
            kl.Visible = True
            m_kl_ish.Visible = True
            m_kl_loc.Visible = True
            m_kl_reg.Visible = True

        End If
        dsys4 = 4
        ' The mismatch path and the match path both end by showing kl and the three menu items;
        ' they differ only in dsys1.
        If dsys1 = -1 Then GoTo 567
        kl.Visible = True
        m_kl_ish.Visible = True
        m_kl_loc.Visible = True
        m_kl_reg.Visible = True
        Exit Sub

er15k:  dsys1 = -1
        Resume Next
err_kill: Resume Next
err_prg:
        ' Reached when rewriting "pro" fails; the items are shown and dsys2 is cleared, so the
        ' next check does not retry the registration.
        i = MsgBox("Не могу зарегистрировать ключ !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "Ключ")
        kl.Visible = True
        m_kl_ish.Visible = True
        m_kl_loc.Visible = True
        m_kl_reg.Visible = True
        dsys2 = 0
        Exit Sub
err_pac1:
        i = MsgBox("Ошибка при регистрации DLL !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "Ключ")
        kl.Visible = True
        m_kl_ish.Visible = True
        m_kl_loc.Visible = True
        m_kl_reg.Visible = True
        dsys2 = 0
        Exit Sub
567:    kl.Visible = True
        m_kl_ish.Visible = True
        m_kl_loc.Visible = True
        m_kl_reg.Visible = True
        kl.Visible = True

    End Sub

    Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False

        Dim i As Short
        ' b_demo is set only after the user closes the message box.
        i = MsgBox("Программа работает в демонстрационном режиме !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Сообщение программы")
        b_demo = True
    End Sub

    Private Sub Timer4_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer4.Tick
        Timer4.Enabled = False

        ' Hides the four key items that Timer2 made visible after a successful registration.
        sys9 = sys8

        kl.Visible = False
        m_kl_ish.Visible = False
        m_kl_loc.Visible = False
        m_kl_reg.Visible = False

    End Sub

    Private Sub Timer5_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer5.Tick
        Timer5.Enabled = False
        ' sys7 receives sys6 on both branches. Timer6 then passes the value to Timer7, so it flows
        ' from sys6 to sys7 to sys8 to sys9 one tick at a time.
        If sys6 = sys6 Then sys7 = sys6 Else sys7 = sys6
        Timer9.Enabled = True
        Timer6.Enabled = True
    End Sub

    Private Sub Timer6_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer6.Tick
        If sys7 = sys7 Then sys8 = sys7 Else sys8 = sys7
        Timer6.Enabled = False
        Timer7.Enabled = True
    End Sub

    Private Sub Timer7_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer7.Tick
        If sys8 = sys8 And sys8 <> "" Then sys9 = sys8
        Timer7.Enabled = False

        If sys8 <> "" Then
            Dim dx As Double
            Dim cx As Double
            Dim ix As Short
            Dim tx As String
            Dim i As Short
            ix = 0
            tx = ""
            For i = 1 To Len(sys9)
                ' ix cycles from 0 to 9, so the nth digit is reduced by (n-1) mod 10, with 10
                ' added below zero; "5230" becomes "5117". A non-digit character counts as 0.
                If ix > 9 Then ix = 0
                dx = Val(Mid(sys9, i, 1))
                cx = dx - ix
                If cx < 0 Then cx = cx + 10
                tx = tx & VB6.Format(cx, "0")
                ix = ix + 1
            Next i
            sys9 = tx

            ' The first three result digits minus 44 are kept in dsys9, and sys9 is then replaced
            ' by sys4.
            dsys9 = Val(Microsoft.VisualBasic.Left(sys9, 3)) - 44

            sys9 = sys4


        End If
        ' When sys8 is empty, a non-empty sys9 is shifted by the length of sys4 minus twice the
        ' code of sys4's third-last character, since Asc reads only the first of the last three.
        If sys8 = "" And sys9 <> "" Then sys9 = Str(Val(sys9) + Len(sys4) - 2 * Asc(Microsoft.VisualBasic.Right(sys4, 3)))
        If sys8 = "" And sys9 = "" Then sys9 = "9832498937"
        ' Timer8 continues the chain whichever branch ran.
        Timer8.Enabled = True
    End Sub


End Class
