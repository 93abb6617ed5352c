' Collects areas for five finishing jobs in the Text1 boxes at indices 8, 0, 1, 2 and 3, each
' paired with an include tick in Check2 and an automatic-count tick in Check23 at indices 0 to 4.
' Typing in a box sets its include tick. Clearing an include tick zeroes its box. Ticking the
' automatic tick locks the box and calls a counting routine. Each box change calls the routines
' tied to that box. The change handlers do nothing before the form is first activated or while
' FreeFile returns 2. Closing only hides the form and hands focus back to Form7, unless Form1's
' Text29 reads "END".
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form11
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set on the first Activated event and never cleared, so change events raised before that,
	''' such as those from setting the controls' starting values, are ignored by all three change
	''' handlers.
	''' </summary>
	Private IsActivated As Boolean = False
	
	Private Sub Label10_Click()
		
	End Sub
	
	Private Sub Label11_Click()
		
	End Sub
	
	''' <summary>
	''' Command1, Command14, Command2, Command3 and Command4 each show a help box saying how the
	''' automatic area is counted: layer thickness, which wall materials count, and that partitions
	''' are doubled. Command3 and Command4 show identical text.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		MsgBox("Задайте площадь чистовой штукатурки. При автоматическом подсчете принимается толщина 5мм и площадь стен и перегородок из шлакоблока, кирпича, камня керамического. Площадь перегородок умножается на два", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click
		MsgBox("Задайте площадь черновой штукатурки. При автоматическом подсчете принимается толщина 2см и площадь стен и перегородок из шлакоблока, кирпича, камня керамического. Площадь перегородок и внутренних стен умножается на два.", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		MsgBox("Задайте площадь шпаклевания. При автоматическом подсчете принимается площадь стен и перегородок. Площадь перегородок и внутренних стен умножается на два", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		MsgBox("Задайте площадь отделки. При автоматическом подсчете принимается площадь стен и перегородок. Перегородки из гипсокартона не учитываются. Площадь перегородок и внутренних стен умножается на два", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		MsgBox("Задайте площадь отделки. При автоматическом подсчете принимается площадь стен и перегородок. Перегородки из гипсокартона не учитываются. Площадь перегородок и внутренних стен умножается на два", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Form11_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		IsActivated = True
	End Sub
	
	Private Sub Form11_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		
	End Sub
	''' <summary>
	''' Any edit, whether typed or written by Check2_CheckStateChanged, reruns the routines tied to
	''' that box. So zeroing a box through its include tick also reruns them.
	''' </summary>
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If Not IsActivated Then Exit Sub
		
		Dim Index As Short = Text1.GetIndex(eventSender)
		' FreeFile returns the lowest unused file number, so 2 means file number 1 is open; all
		' three change handlers skip their work then.
		If FreeFile() = 2 Then Exit Sub
        If Index = 8 Then
            pesok()
            cement()
        End If
        If Index = 0 Then
            pesok1()
            cement()
            smesi()
        End If
        If Index = 1 Then
            shpaklsm()
        End If
        ' Boxes 2 and 3 both call gipsa, so a change in either one reruns the same routine.
        If Index = 2 Then
            gipsa()
        End If
        If Index = 3 Then
            gipsa()
        End If
    End Sub
	
	''' <summary>
	''' Check2(i) belongs to box 8 for i = 0 and to box i-1 for i = 1 to 4. Check2(5) has no box
	''' here and only runs a group of routines.
	''' </summary>
	Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
		If Not IsActivated Then Exit Sub
		
		Dim Index As Short = Check2.GetIndex(eventSender)
		If FreeFile() = 2 Then Exit Sub
        ' The box is zeroed only if it is not empty, so an empty box stays empty. Writing "0"
        ' raises Text1_TextChanged, which reruns that box's routines.
        If Index = 0 And Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked And Text1(8).Text <> "" Then
            Text1(8).Text = "0"
        End If
		
		If Index = 1 And Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked And Text1(0).Text <> "" Then 
			Text1(0).Text = "0"
		End If
		
		If Index = 2 And Check2(2).CheckState = System.Windows.Forms.CheckState.Unchecked And Text1(1).Text <> "" Then 
			Text1(1).Text = "0"
		End If
		
		If Index = 3 And Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked And Text1(2).Text <> "" Then 
			Text1(2).Text = "0"
		End If
		'Гипсокартон на клей
		If Index = 3 And Check2(3).CheckState = System.Windows.Forms.CheckState.Checked Then 
			' Checks 3 and 4 shut each other out. For example, ticking 3 unticks 4, which
			' re-enters this handler with Index 4 unchecked and writes "0" into box 3 if it holds
			' text.
			Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		
        If Index = 4 And Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked And Text1(3).Text <> "" Then
            Text1(3).Text = "0"
        End If
		
		'Гипсокартон каркасный
		If Index = 4 And Check2(4).CheckState = System.Windows.Forms.CheckState.Checked Then 
			Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' Runs the routines of boxes 8 and 0 together: pesok and cement, as for box 8, then smesi
        ' and pesok1, as for box 0.
        If Index = 5 Then
            pesok()
            cement()
            smesi()
            pesok1()
        End If

		' When an include tick is set again while its automatic tick is still on, the counting
		' routine reruns so the box is refilled.
		If Index = 0 And Check23(0).CheckState = System.Windows.Forms.CheckState.Checked And Check2(0).CheckState = System.Windows.Forms.CheckState.Checked Then 
			shersht
		End If
		
		If Index = 1 And Check23(1).CheckState = System.Windows.Forms.CheckState.Checked And Check2(1).CheckState = System.Windows.Forms.CheckState.Checked Then 
			chissht
		End If
		
		If Index = 2 And Check23(2).CheckState = System.Windows.Forms.CheckState.Checked And Check2(2).CheckState = System.Windows.Forms.CheckState.Checked Then 
			shpakl
		End If
		
        If Index = 3 And Check23(3).CheckState = System.Windows.Forms.CheckState.Checked And Check2(3).CheckState = System.Windows.Forms.CheckState.Checked Then
            gipsnakl()
        End If

        If Index = 4 And Check23(4).CheckState = System.Windows.Forms.CheckState.Checked And Check2(4).CheckState = System.Windows.Forms.CheckState.Checked Then
            gipsnakar()
        End If
    End Sub
	
	''' <summary>
	''' Each automatic tick locks its box and calls that job's counting routine, but only when the
	''' matching Check2 tick is also set. Clearing the automatic tick always unlocks the box,
	''' whatever the include tick says.
	''' </summary>
	Private Sub Check23_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check23.CheckStateChanged
		If Not IsActivated Then Exit Sub
		
		Dim Index As Short = Check23.GetIndex(eventSender)
		If FreeFile() = 2 Then Exit Sub
		
        ' If Check2(0) is clear, ticking Check23(0) neither locks box 8 nor counts it. The count
        ' happens later, from Check2_CheckStateChanged, once the include tick is set.
        If Index = 0 And Check23(0).CheckState = System.Windows.Forms.CheckState.Checked And Check2(0).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(8).ReadOnly = True
            shersht()
        End If
		
		If Index = 1 And Check23(1).CheckState = System.Windows.Forms.CheckState.Checked And Check2(1).CheckState = System.Windows.Forms.CheckState.Checked Then 
			Text1(0).ReadOnly = True
			chissht
		End If
		
		If Index = 2 And Check23(2).CheckState = System.Windows.Forms.CheckState.Checked And Check2(2).CheckState = System.Windows.Forms.CheckState.Checked Then 
			Text1(1).ReadOnly = True
			shpakl
		End If
		
        If Index = 3 And Check23(3).CheckState = System.Windows.Forms.CheckState.Checked And Check2(3).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(2).ReadOnly = True
            gipsnakl()
        End If

        If Index = 4 And Check23(4).CheckState = System.Windows.Forms.CheckState.Checked And Check2(4).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text1(3).ReadOnly = True
            gipsnakar()
        End If
		
		
		
		
		' Unlocking leaves the counted value in the box for the user to edit.
		If Index = 0 And Check23(0).CheckState = System.Windows.Forms.CheckState.Unchecked Then 
			Text1(8).ReadOnly = False
        End If
		
		If Index = 1 And Check23(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then 
			Text1(0).ReadOnly = False
		End If
		
		If Index = 2 And Check23(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then 
			Text1(1).ReadOnly = False
		End If
		
		If Index = 3 And Check23(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then 
			Text1(2).ReadOnly = False
		End If
		
		If Index = 4 And Check23(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then 
			Text1(3).ReadOnly = False
		End If
		
	End Sub
	
	''' <summary>
	''' The box-to-tick mapping here mirrors Check2_CheckStateChanged: box 8 drives Check2(0) and
	''' boxes 0 to 3 drive Check2(1) to Check2(4). Box 8 is checked first because it maps to tick 0.
	''' </summary>
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = Text1.GetIndex(eventSender)
		If Index = 8 Then
			' KeyPress fires before the key reaches the box, so Val reads the text as it was
			' before this keystroke, and the tick lags one key behind. If the tick switches to
			' unchecked while the box is not empty, Check2_CheckStateChanged writes "0" into this
			' box before the key is inserted.
			If Val(Text1(8).Text) > 0 Then
				Check2(0).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(0).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		If Index = 0 Then
			If Val(Text1(0).Text) > 0 Then
				Check2(1).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(1).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		If Index = 1 Then
			If Val(Text1(1).Text) > 0 Then
				Check2(2).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(2).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		If Index = 2 Then
			If Val(Text1(2).Text) > 0 Then
				Check2(3).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(3).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		If Index = 3 Then
			If Val(Text1(3).Text) > 0 Then
				Check2(4).CheckState = System.Windows.Forms.CheckState.Checked
			Else
				Check2(4).CheckState = System.Windows.Forms.CheckState.Unchecked
			End If
		End If
		
		' KeyAscii is never changed in this handler, so the key passes through as typed. It is
		' swallowed only when it is the null character.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The form is hidden before the test, so it disappears whichever way the test goes.
	''' </summary>
	Private Sub Form11_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Me.Visible = False
		If My.Forms.Form1.Text29.Text <> "END" Then
			' Cancelling keeps this instance alive and hidden with its entered values. Form7 is
			' then enabled and brought to the front. When Text29 reads "END", the close goes
			' ahead.
			e.Cancel = True
			My.Forms.Form7.Enabled = True
			My.Forms.Form7.Activate()
		End If
	End Sub
End Class
