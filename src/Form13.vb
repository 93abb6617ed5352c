' A parameter dialog for a house built of logs and boards: twelve Text1 boxes hold numeric inputs,
' and the Check4 boxes each write a preset value into one of them. Check1 and Check3 each put 200
' into Text1(3) or Text1(2) and tick the matching Check2 box. Any text change reruns srub, rpilom
' and rabota_krana, while a keystroke in a box clears the checkbox tied to it. Most handlers do
' nothing until the form has first been activated, or while FreeFile returns 2, meaning file
' number 1 is in use.
Option Strict Off
Option Explicit On
Partial Friend Class Form13
	Inherits System.Windows.Forms.Form
	'------------------------------------------------------------------10.2018
	'Fm13 ДЕРЕВЯННЫЙ ДОМ
	'------------------------------------------------------------------10.2018
	Dim IsActivated As Boolean = False
	
	Private Sub Label43_Click()
		
	End Sub
	
	Private Sub Label17_Click()
		
	End Sub
	
	''' <summary>
	''' Ticking Check1 presets Text1(3) to 200 and turns on Check2(5); unticking leaves the value
	''' alone, so a cleared Check1 keeps the last figure.
	''' </summary>
	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(3).Text = "200"
            Check2(5).CheckState = System.Windows.Forms.CheckState.Checked
        End If
	End Sub
	
	''' <summary>
	''' Unticking Check2(4) or Check2(5) zeroes its paired value, Text1(2) or Text1(3), and drops
	''' the preset flag Check3 or Check1; ticking it does nothing here.
	''' </summary>
	Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        If Not IsActivated Then Exit Sub
        Dim Index As Short = Check2.GetIndex(eventSender)
        If FreeFile = 2 Then Exit Sub
        If Index = 4 And Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Text1(2).Text = "0"
            Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 5 And Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Text1(3).Text = "0"
            Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub
	
	Private Sub Command2_Click()
		MsgBox("Задайте толщину стен без учета обшивки. При автоматическом подсчете расхода пиломатериалов стойки принимаются их бруса 50мм с шагом 1000мм", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	''' <summary>
	''' Mirrors Check1 for the Text1(2) and Check2(4) pair, so the Check2 handler it triggers sees
	''' Checked and makes no change.
	''' </summary>
	Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If FreeFile = 2 Then Exit Sub
        If Check3.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(2).Text = "200"
            Check2(4).CheckState = System.Windows.Forms.CheckState.Checked
        End If
	End Sub
	
	''' <summary>
	''' Each Check4 index presets one Text1 box, for example Check4(0) writes 50 into Text1(7).
	''' Writing Text1 from code raises TextChanged, which recalculates, but not KeyUp, so the
	''' checkbox stays ticked.
	''' </summary>
	Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        If Not IsActivated Then Exit Sub
        Dim Index As Short = Check4.GetIndex(eventSender)
        If FreeFile = 2 Then Exit Sub
        If Index = 0 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(7).Text = "50"
        End If
        If Index = 1 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(1).Text = "150"
        End If
        If Index = 2 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(5).Text = "1000"
        End If
        If Index = 3 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(6).Text = "20"
        End If
        If Index = 4 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(8).Text = "20"
        End If
        If Index = 5 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(0).Text = "20"
        End If
        If Index = 6 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(4).Text = "30"
        End If
        If Index = 7 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(9).Text = "600"
        End If
        If Index = 8 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(10).Text = "235"
        End If
        If Index = 9 And Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(11).Text = "38"
        End If
    End Sub
	
	Private Sub Command1_Click()
		
	End Sub
	
	''' <summary>
	''' Command3 and Command4 show the same prompt, asking for the log diameter.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		MsgBox("Задайте диаметр бревна сруба", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		MsgBox("Задайте диаметр бревна сруба", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command5_Click()
		MsgBox("Задайте толщину перекрытия с учетом подшивки доской. При автоматическом подсчете расхода пиломатериалов балки принимаются их досок 40мм с шагом 600мм", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command8_Click()
		
	End Sub
	
	''' <summary>
	''' From here on IsActivated stays True for the life of the form, so value changes made while
	''' the form is set up before it is first shown do not fire the cascade of handlers.
	''' </summary>
	Private Sub Form13_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        IsActivated = True
	End Sub
	
	Private Sub Form13_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

		
	End Sub


    ''' <summary>
    ''' Recalculates on every change, including changes made by the checkbox handlers, so a single
    ''' preset tick reruns all three routines.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If Not IsActivated Then Exit Sub
        Dim Index As Short = Text1.GetIndex(eventSender)
        If FreeFile = 2 Then Exit Sub
        srub()
        rpilom()
        rabota_krana()


    End Sub

    ''' <summary>
    ''' This handler has no IsActivated check, because keystrokes only come once the user is typing
    ''' into a shown form.
    ''' </summary>
    Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = Text1.GetIndex(eventSender)
        If FreeFile = 2 Then Exit Sub

        ' A positive value typed into Text1(2) counts as a user value: the preset flag Check3 is
        ' cleared but Check2(4) stays on.
        If Index = 2 And Val(Text1(Index).Text) > 0 Then
            Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check2(4).CheckState = System.Windows.Forms.CheckState.Checked
        End If
        ' Val("") is 0, so clearing the box unticks Check2(4), and its handler then writes "0"
        ' back into Text1(2).
        If Index = 2 And Val(Text1(Index).Text) = 0 Then
            Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 3 And Val(Text1(Index).Text) > 0 Then
            Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check2(5).CheckState = System.Windows.Forms.CheckState.Checked
        End If
        If Index = 3 And Val(Text1(Index).Text) = 0 Then
            Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check2(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' This is the reverse of the Check4 map: typing into a box clears the preset that would
        ' otherwise show a value the user has replaced, for example typing in Text1(7) clears
        ' Check4(0).
        If Index = 0 Then Check4(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 1 Then Check4(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 4 Then Check4(6).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 5 Then Check4(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 6 Then Check4(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 7 Then Check4(0).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 8 Then Check4(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 9 Then Check4(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 10 Then Check4(8).CheckState = System.Windows.Forms.CheckState.Unchecked
        If Index = 11 Then Check4(9).CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub
	
	''' <summary>
	''' The form is hidden rather than disposed, so its control values survive for the next time it
	''' is shown.
	''' </summary>
	Private Sub Form13_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Visible = False
		' Unless Form1.Text29 reads "END", closing is cancelled and control goes back to Form7,
		' which is re-enabled and brought forward.
		If Form1.Text29.Text <> "END" Then
			e.Cancel = True
            Form7.Enabled = True
            Form7.Activate()
		End If
	End Sub
End Class
