' Stair input form whose help buttons show prompts (flight/step width, total stairwell area
' including landings), while edits to the option buttons or text boxes rerun rpilom, rm, stupen
' and plitalest in that fixed order. Closing hides the form and cancels unless Form1.Text29 reads
' "END".
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form15
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Stays False until the first Activated event, so change events raised while controls are
	''' being filled skip recalculation.
	''' </summary>
	Dim IsActivated As Boolean = False
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		MsgBox("Задайте ширину марша (ступени).", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Исходные данные")
	End Sub
	
	Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
		MsgBox("Задайте общую площадь лестничной клетки, включая лестничные площадки.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Исходные данные")
	End Sub

    Private Sub Form15_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        IsActivated = True
    End Sub
	
	Private Sub Form15_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If Not IsActivated Then Exit Sub
        ' Unchecking a button also raises CheckedChanged, so this prevents running the routines
        ' twice.
        If eventSender.Checked Then
            Dim Index As Short = Option1.GetIndex(eventSender)
            ' FreeFile returns 2 when file number 1 is open, and recalculation is then skipped.
            If FreeFile() = 2 Then Exit Sub
            rpilom()
            rm()
            stupen()
            plitalest()
        End If
    End Sub
	
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If Not IsActivated Then Exit Sub
        Dim Index As Short = Text1.GetIndex(eventSender)
        If FreeFile() = 2 Then Exit Sub
        rpilom()
        rm()
        stupen()
        plitalest()
    End Sub
	
	Private Sub Form15_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hidden first, so even a cancelled close leaves the form out of view.
        Me.Visible = False
        If Form1.Text29.Text <> "END" Then
            e.Cancel = True
            Form7.Enabled = True
            Form7.Activate()
        End If
    End Sub
End Class
