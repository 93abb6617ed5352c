' Handles the program's second form: help buttons that show fixed explanation boxes, a supplier
' button that opens a web site for the name chosen in a combo box, comma-to-period conversion in
' the Text36 inputs, and showing or hiding tied to Form1.Text29. On load and on every activation,
' the form replays the Check36 handler for items 0 to 29 and adds a "!" to Form1.Text29 if it
' already ends in one. While Text29 ends in "!", moving the mouse over the form or frames 2, 4, 5
' and 7 hides the form. Closing only hides the form and returns focus to Form1, unless Text29
' reads END. IsActivated, set on activation, gates the comma conversion.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
	
	
    Private Sub Command23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command23.Click
        ' The index tells which element of the Command23 control array was clicked, and the same
        ' index picks the matching Combo1 element.
        Dim Index As Short = Me.Command23.GetIndex(eventSender)
        Dim st, nazv As String
        ' With no selection, more than one item asks the user to pick one and zero items reports
        ' that there are no suppliers for the category. Exactly one unselected item shows no
        ' message and opens nothing.
        If Combo1(Index).SelectedIndex < 0 Then
            If Combo1(Index).Items.Count > 1 Then
                MsgBox("Выберите поставщика из списка", MsgBoxStyle.Exclamation, "Сайт поставщика или производителя")
            End If
            If Combo1(Index).Items.Count = 0 Then
                MsgBox("Поставщики и производители по данной категории отсутствуют.", MsgBoxStyle.Exclamation, "Сайт поставщика или производителя")
            End If
        Else
            Dim stt As String
            ' The selected item's displayed text must match one of ten fixed names exactly,
            ' including case and quotes. Any other name leaves st unassigned.
            stt = VB6.GetItemString(Combo1(Index), Combo1(Index).SelectedIndex)
            If stt = "Камень-Лайф" Then
                st = "http://kamenlife74.ru/"
            ElseIf stt = "ПКФ Орион" Then
                st = "http://pkforion.ru/"
            ElseIf stt = "ЗЖБИ-500" Then
                st = "http://www.zbi-500.ru/"
            ElseIf stt = "МЦОЗ" Then
                st = "http://mcoz.mgn.ru/"
            ElseIf stt = "ООО 'Феррум'" Then
                st = "http://металлсбыт.рф/armatura"
            ElseIf stt = "Союз ЛиБ" Then
                st = "http://www.souzlib.ru/"
            ElseIf stt = "Mnogonado DO" Then
                st = "http://lumber.174.mnogonado.net/firms/?cmd=subfirm&id=502"
            ElseIf stt = "Технониколь" Then
                st = "http://www.tstn.ru/?REGION_ID=2764"
            ElseIf stt = "Дом" Then
                st = "http://zbi-dom.ru/"
            ElseIf stt = "Строитель-М" Then
                st = "http://www.beton174.ru/"
            End If

            nazv = My.Application.Info.DirectoryPath
            ' An unassigned st is Nothing, and VB string comparison treats Nothing as equal to the
            ' empty string, so an unmatched name starts no process.
            If st <> "" Then
                Dim psi As New ProcessStartInfo(st)
                psi.WorkingDirectory = nazv
                psi.UseShellExecute = True
                Process.Start(psi)
            End If
        End If
    End Sub
	
    ''' <summary>
    ''' This handler and the help handlers below it only show an information box about how the
    ''' matching input is filled in automatically. They compute and change nothing.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        MsgBox("Автоматичеки расход подушек (L=2400) вычисляется по заданной геометрии в исходных данных.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command36.Click
        MsgBox("Автоматичеки расход древесины б=40мм вычисляется по заданным исходным данным на устройство опалубки для монолитных фундаментов. Расход принимается не более 7м3.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command39.Click
        MsgBox("Автоматичеки расход арматуры берется по заданным исходным данным.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command40.Click
        MsgBox("Автоматичеки объем воды считается на раствор в ленту из блоков ФБС.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command41.Click
        MsgBox("Автоматичеки объем цемента считается на раствор в ленту из блоков ФБС.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command42.Click
        MsgBox("Автоматичеки объем песка считается на раствор в ленту из блоков ФБС.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command43.Click
        MsgBox("Автоматичеки объем бетона вычисляется по заданным исходным данным.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command44.Click
        MsgBox("Автоматичеки объем щебня берется толщиной 100мм по всей длине фундамента для ленты из блоков ФБС или под сборные подушки.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command45_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command45.Click
        MsgBox("Автоматичеки расход блоков ФБС вычисляется по заданной геометрии в исходных данных.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
    End Sub
	
    ''' <summary>
    ''' Runs on every activation, not only the first. IsActivated is set here and never cleared,
    ''' so comma conversion in Text36 starts from this point.
    ''' </summary>
    Private Sub Form2_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        IsActivated = True
        Dim IntindexCounter As Short
        ' Calls the Check36 state-change handler once for each of items 0 to 29 with an empty
        ' EventArgs, as if each box had just changed.
        For IntindexCounter = 0 To 29
            Check36_CheckStateChanged(Check36.Item(IntindexCounter), New System.EventArgs())
        Next
        ' Once the text ends in "!", each pass adds another one: "abc!" becomes "abc!!" and then
        ' "abc!!!" on the next activation. Text with no trailing "!" is left as it is.
        If VB.Right(Form1.Text29.Text, 1) = "!" Then Form1.Text29.Text = Form1.Text29.Text + "!"
    End Sub
	
    ''' <summary>
    ''' Same refresh as Form2_Activated, but IsActivated keeps its current value here.
    ''' </summary>
    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim IntindexCounter As Short
        For IntindexCounter = 0 To 29
            Check36_CheckStateChanged(Check36.Item(IntindexCounter), New System.EventArgs())
        Next
        If VB.Right(Form1.Text29.Text, 1) = "!" Then Form1.Text29.Text = Form1.Text29.Text + "!"
    End Sub
	
    Private Sub Form2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        ' The double negative reduces to this rule: hide the form when Form1.Text29 ends in "!".
        ' The form is only made invisible, not closed.
        If Not VB.Right(Form1.Text29.Text, 1) <> "!" Then
            Me.Visible = False
        End If
    End Sub
	
    Private Sub Form2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub
	
	
    ''' <summary>
    ''' Uses the same hide rule as the form's own MouseMove, so the pointer over this frame also
    ''' hides the form.
    ''' </summary>
    Private Sub Frame2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame2.MouseMove
        If Not VB.Right(Form1.Text29.Text, 1) <> "!" Then
            Me.Visible = False
        End If
    End Sub
	
    Private Sub Frame4_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame4.MouseMove
        If Not VB.Right(Form1.Text29.Text, 1) <> "!" Then
            Me.Visible = False
        End If
    End Sub
	
    Private Sub Frame5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame5.MouseMove
        If Not VB.Right(Form1.Text29.Text, 1) <> "!" Then
            Me.Visible = False
        End If
    End Sub
	
    Private Sub Frame7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame7.MouseMove
        If Not VB.Right(Form1.Text29.Text, 1) <> "!" Then
            Me.Visible = False
        End If
    End Sub
	
    Private Sub Text36_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text36.TextChanged
        ' Until Form2_Activated has set IsActivated, typed or loaded commas are left as they
        ' are.
        If Not IsActivated Then Exit Sub
        Dim t As Short
        Dim Index As Short = Text36.GetIndex(eventSender)
        ' ss is not a local variable, so this handler overwrites whatever value it held.
        ss = Text36(Index).Text
        ' InStr returns the 1-based position of the first comma, or 0 if there is none.
        t = InStr(1, ss, ",", CompareMethod.Text)
        If t > 0 Then
            ' For "1,5", t is 2: Left gives "1", Right takes 3 - 2 = 1 character, "5", and the
            ' result is "1.5". Only the first comma is replaced on this pass.
            ss = Microsoft.VisualBasic.Left(ss, t - 1) & "." & Microsoft.VisualBasic.Right(ss, Len(ss) - t)
            Dim caretPos As Integer = Text36(Index).SelectionStart
            ' Assigning Text raises TextChanged again, so the next comma is replaced in the nested
            ' call. "1,2,3" becomes "1.2,3" and then "1.2.3", and the calls stop when no comma is
            ' left.
            Text36(Index).Text = ss
            ' Assigning Text moves the caret. Because the length is unchanged, restoring the old
            ' position keeps the cursor where the user was typing.
            Text36(Index).SelectionStart = caretPos
        End If
    End Sub
	
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form is hidden before the check, so it also disappears when the close is cancelled.
        Me.Visible = False
        ' Only the exact text "END" lets the close go ahead. Otherwise the form instance stays
        ' alive for reuse, and Form1 is enabled and brought to the front again.
        If Form1.Text29.Text <> "END" Then
            e.Cancel = True
            Form1.Enabled = True
            Form1.Activate()
        End If
    End Sub
End Class
