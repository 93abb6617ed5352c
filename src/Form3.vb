' Form3 shows fixed notes on how the input values are counted, and turns a decimal comma typed
' into any Text27 box into a dot once the form is active; closing it re-enables Form1.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Friend Class Form3
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Stays False until the form is first activated, so text set while the boxes are being filled
	''' in is ignored.
	''' </summary>
	Private IsActivated As Boolean = False
	
	''' <summary>
	''' Commands 1, 4 and 9 show the same per-50-metres note.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		MsgBox("На каждые 50метров длины фундамента или 25 отдельностоящих фундаментов.", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		MsgBox("Процент от стоимости материалов", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		MsgBox("Процент от стоимости транспортных расходов", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		MsgBox("На каждые 50метров длины фундамента или 25 отдельностоящих фундаментов.", MsgBoxStyle.Information, "Исходные данные")
	End Sub
	
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		MsgBox("На каждые 50метров длины фундамента или 25 отдельностоящих фундаментов.", MsgBoxStyle.Information, "Исходные данные")
	End Sub


    Private Sub Form3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        IsActivated = True
    End Sub


    Private Sub Form3_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Enabled = True
    End Sub

    Private Sub Text27_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text27.TextChanged


        Dim Index As Short

        If Not IsActivated Then
            Exit Sub
        End If

        ' Finds which box of the Text27 array raised the event.
        Index = Text27.GetIndex(eventSender)
        ss = Text27(Index).Text


        Dim aa As Short

        ' Only the first comma is swapped per pass. For "12,5", aa is 3, giving "12" & "." & "5" =
        ' "12.5".
        aa = InStr(1, ss, ",")


        If aa > 0 Then

            ss = Strings.Left(ss, aa - 1) & "." & Strings.Right(ss, Len(ss) - aa)

            ' Setting Text raises TextChanged again, so any further commas are swapped on later
            ' passes.
            Text27(Index).Text = ss
        End If


    End Sub
End Class
