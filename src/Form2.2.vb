' Automatic material quantities for Form2 are filled in when one of the Check36 checkboxes is
' ticked. The formulas read inputs from Form1 and Form3 and write the result into the Text36 box
' at the same index. Ticking a box makes its text box read-only, resets it to "0", and then fills
' it by a formula chosen by the box index and by the numeric variant in Form1.Text29. Unticking
' only makes the box editable again. The Command buttons show information boxes and change
' nothing.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Check36_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check36.CheckStateChanged
        ' The handler does its work only while IsActivated is True; otherwise it returns and
        ' leaves the field as it is.
        If Not IsActivated Then Exit Sub
        ' GetIndex returns the sender's position in the Check36 control array, and this index
        ' selects both the paired Text36 box and the Select Case branch.
        Dim Index As Short = Check36.GetIndex(eventSender)
        ' x and y are Short, so a fractional Double assigned to them is rounded to a whole number,
        ' and a value beyond the Short range raises an OverflowException.
        Dim x As Short
        Dim y As Short

        If Check36(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
            Text36(Index).ReadOnly = True 'check36 - авторасчет
        Else
            Text36(Index).ReadOnly = False
            ' Leaving the existing text lets the user keep or overwrite the last computed value by
            ' hand.
            Exit Sub
        End If

        ' The reset comes before the formulas, so any index or Text29 variant that no branch
        ' covers shows "0" instead of a stale number.
        Text36(Index).Text = "0"

' Val reads only the leading number and uses a period as the decimal point, so empty or
' non-numeric input counts as 0 and "0,5" reads as 0.
Select Case Index

Case 0
    If Val(Form1.Text29.Text) = 1 And Form1.Option3.Checked = False Then 'рулонная гидроизоляция
        ' The "0" format rounds to a whole number; for example, Text5 = 100 and Combo1 = 400 give
        ' 100 × (0.4 + 0.2) × 0.1 = 6.
        Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * (Val(Form1.Combo1.Text) / 1000 + 0.2) * 0.1, "0")
    End If
    If (Val(Form1.Text29.Text) = 1 Or Val(Form1.Text29.Text) = 2) And Form1.Option3.Checked = True Then
        ' A positive Text32 replaces Combo1 as the width term, and zero falls back to Combo1; a
        ' negative Text32 matches neither branch and leaves "0".
        If Val(Form1.Text32.Text) > 0 Then
            Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * (Val(Form1.Text32.Text) / 1000 + 0.2) * 0.1, "0") 'рулонная гидроизоляция рулоны
        End If
        If Val(Form1.Text32.Text) = 0 Then
            Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * (Val(Form1.Combo1.Text) / 1000 + 0.2) * 0.1, "0") 'рулонная гидроизоляция рулоны без грунтовки
        End If
    End If
Case 1
    If Val(Form1.Text29.Text) = 1 And Form1.Option3.Checked = False Then 'бит обмазка
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Text32.Text) / 1000) * 0.3, "0")
    End If
    If Val(Form1.Text29.Text) = 2 Then 'бит обмазка
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000), "0")
        If Form1.Option3.Checked = False Then
            ' x is read back from the already rounded text, so each part is rounded separately
            ' before the sum; for example, Text5 = 100 and Text32 = 300 add y = 100 × 0.3 × 0.3 =
            ' 9.
            x = Val(Text36(Index).Text)
            y = ((Val(Form1.Text5.Text) * Val(Form1.Text32.Text) / 1000) * 0.3)
            Text36(Index).Text = VB6.Format(x + y, "0")
        End If
    End If
    If Val(Form1.Text29.Text) = 3 Then 'бит обмазка
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000), "0")
        x = Val(Text36(Index).Text)
        ' 3.14 stands in for π in the circle-area form π·d²/4, using Combo3 as d, and the result
        ' is scaled by Text7 and Text9.
        y = (3.14 * (Val(Form1.Combo3.Text) ^ 2) / 4000000 * (Val(Form1.Text7.Text)) / 1000 * Val(Form1.Text9.Text))
        Text36(Index).Text = VB6.Format(x + y, "0")
    End If
    If Val(Form1.Text29.Text) = 4 Then 'бит обмазка
        Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000, "0")
    End If
    ' And binds tighter than Or, so this reads as (variant 5 with Option1 unchecked) or variant 6,
    ' which makes it exclusive of the branch below.
    If Val(Form1.Text29.Text) = 5 And Form1.Option1.Checked = False Or Val(Form1.Text29.Text) = 6 Then 'бит обмазка
        Text36(Index).Text = VB6.Format(((Val(Form1.Text1.Text)) * (Val(Form1.Text2.Text))), "0")
    End If
    If Val(Form1.Text29.Text) = 5 And Form1.Option1.Checked = True Then 'бит обмазка
        Text36(Index).Text = VB6.Format(((Val(Form1.Text1.Text)) * (Val(Form1.Text2.Text))), "0")
        x = Val(Text36(Index).Text)
        y = (3.14 * (Val(Form1.Combo3.Text) ^ 2) / 4000000 * (Val(Form1.Text7.Text)) / 1000 * Val(Form1.Text9.Text))
        Text36(Index).Text = VB6.Format(x + y, "0")
    End If
Case 2
    If Val(Form1.Text29.Text) = 1 Then 'обмазочная гидроизоляция
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000) * 0.03400000000000003 * 1000 / 2400, "0")
    End If
Case 3
    If Val(Form1.Text29.Text) = 1 Then 'оклеечная изоляция в 1 слой
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000) * 0.03400000000000003 * 300 / 1100, "0")
    End If
Case 4
    If Val(Form1.Text29.Text) = 1 Then 'оклеечная изоляция в 2 слоя
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000) * 0.03400000000000003 * 300 * 2 / 1000, "0")
    End If
Case 5
    If Val(Form1.Text29.Text) <= 2 Or Val(Form1.Text29.Text) = 4 Then 'раб. стены блоками
        ' Text6 is copied verbatim and not formatted; because Val gives 0 for blank or non-numeric
        ' Text29, this branch also catches those cases.
        Text36(Index).Text = Form1.Text6.Text
    End If
    If Val(Form1.Text29.Text) = 3 Then 'раб стены блоки и поддерживающие выступы
        Text36(Index).Text = VB6.Format(Val(Form1.Text6.Text) + (Val(Form1.Text9.Text) * Val(Form1.Text10.Text)), "0")
    End If
    If Val(Form1.Text29.Text) = 5 And Form1.Option1.Checked = True Then 'стены из баталь.щитов, рандом
        Text36(Index).Text = VB6.Format((Val(Form1.Text4.Text) * Val(Form1.Text1.Text)) + (Val(Form1.Text9.Text) * Val(Form1.Text10.Text)), "0")
    End If
    ' Same precedence as in Case 1: variant 5 applies only when Option1 is unchecked, while
    ' variant 6 applies regardless of Option1.
    If Val(Form1.Text29.Text) = 5 And Form1.Option1.Checked = False Or Val(Form1.Text29.Text) = 6 Then 'стены из баталь.щитов
        Text36(Index).Text = VB6.Format((Val(Form1.Text4.Text) * Val(Form1.Text1.Text)), "0")
    End If
Case 6
    If Val(Form1.Text29.Text) = 1 And Form1.Option3.Checked = False Then 'жидкое стекло
        Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * 0.300000000000000 * 2 * 0.04, "0") 'жидкое стекло
    End If
    If Val(Form1.Text29.Text) = 2 Then 'жидкое стекло
        Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * Val(Form1.Combo2.Text) / 1000 * 2 * 0.04, "0") 'жидкое стекло
        ' The extra term is added only when Option3 is off and Text32 is non-zero.
        If Form1.Option3.Checked = False And Val(Form1.Text32.Text) <> 0 Then
            x = Val(Text36(Index).Text)
            y = (Val(Form1.Text5.Text) * 0.3 * 2 * 0.04)
            Text36(Index).Text = VB6.Format(x + y, "0")
        End If
    End If
    If Val(Form1.Text29.Text) = 3 Or Val(Form1.Text29.Text) = 4 Then 'жидкое стекло
        Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) * Val(Form1.Combo2.Text) / 1000 * 2 * 0.04, "0")
    End If
    If Val(Form1.Text29.Text) = 5 Or Val(Form1.Text29.Text) = 6 Then 'жидкое стекло
        Text36(Index).Text = VB6.Format(Val(Form1.Text1.Text) * Val(Form1.Text2.Text) * 4 * 0.04, "0")
    End If
    ' The cap runs after every branch of this case, so no automatic value here exceeds 7.
    If Val(Text36(Index).Text) > 7 Then
        Text36(Index).Text = "7" 'защита от ввода вручную
    End If
Case 7
    If Val(Form1.Text29.Text) = 1 Then 'мастика кровельная
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo1.Text) / 1000 * Val(Form1.Combo2.Text) / 1000) * 0.966, "0") 'мастика кровельная
    End If
Case 8
    If Val(Form1.Text29.Text) = 1 Or Val(Form1.Text29.Text) = 2 Then 'кварцевый песок
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo2.Text) / 1000 * 1.05), "0") 'кварцевый песок
    End If
Case 9
    If Val(Form1.Text29.Text) = 1 Or Val(Form1.Text29.Text) = 2 Then 'стеклоткань лицевая
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo2.Text) / 1000 * 2 * 1.25), "0") 'стеклоткань лицевая
        x = Val(Text36(Index).Text)
        If Val(Form1.Text32.Text) <> 0 Then
            ' Only this variant adds a second term for non-zero Text32, and Option3 is not checked
            ' here, unlike in Case 6.
            y = (Val(Form1.Text5.Text) * 0.3 * 2 * 1.25)
            Text36(Index).Text = VB6.Format(x + y, "0")
        End If
    End If
    If Val(Form1.Text29.Text) = 3 Or Val(Form1.Text29.Text) = 4 Then 'стеклоткань лицевая
        Text36(Index).Text = VB6.Format((Val(Form1.Text5.Text) * Val(Form1.Combo2.Text) / 1000 * 2 * 1.25), "0") 'стеклоткань лицевая
    End If
    If Val(Form1.Text29.Text) = 5 Or Val(Form1.Text29.Text) = 6 Then 'стеклоткань лицевая
        Text36(Index).Text = VB6.Format(Val(Form1.Text1.Text) * Val(Form1.Text2.Text) * 4 * 1.25, "0") 'стеклоткань лицевая
    End If
Case 10 To 22
    ' Indexes 10 to 22 map onto Form3.Text27 indexes 0 to 12, and the same offset of 10 holds
    ' through Case 28.
    Text36(Index).Text = Form3.Text27(Index - 10).Text
Case 23
    If Val(Form1.Text29.Text) <= 4 Then 'ф
        ' For variants up to 4, Text5 is divided by 50; for example, Text27(13) = 2 and Text5 =
        ' 100 give 2 × 100 / 50 = 4. Other variants use Text1 divided by 25.
        Text36(Index).Text = VB6.Format((Val(Form3.Text27(Index - 10).Text) * Val(Form1.Text5.Text) / 50), "0")
    Else
        Text36(Index).Text = VB6.Format((Val(Form3.Text27(Index - 10).Text) * Val(Form1.Text1.Text) / 25), "0")
    End If
Case 24
    Text36(Index).Text = Form3.Text27(Index - 10).Text
Case 25
    If Val(Form1.Text29.Text) <= 4 Then 'ф1
        Text36(Index).Text = VB6.Format((Val(Form3.Text27(Index - 10).Text) * Val(Form1.Text5.Text) / 50), "0")
    Else
        Text36(Index).Text = VB6.Format((Val(Form3.Text27(Index - 10).Text) * Val(Form1.Text1.Text) / 25), "0")
    End If
Case 26
    Text36(Index).Text = Form3.Text27(Index - 10).Text

' Cases 23, 25, 27 and 28 share one formula, while Cases 24 and 26 copy the Form3 text unchanged.
Case 27, 28
    If Val(Form1.Text29.Text) <= 4 Then 'ф1
        Text36(Index).Text = VB6.Format((Val(Form3.Text27(Index - 10).Text) * Val(Form1.Text5.Text) / 50), "0")
    Else
        Text36(Index).Text = VB6.Format((Val(Form3.Text27(Index - 10).Text) * Val(Form1.Text1.Text) / 25), "0")
    End If

Case 29
    ' This value is produced only when Option3 is checked, the variant is 1 or 2, and Text32 is
    ' positive; otherwise it stays "0".
    If (Val(Form1.Text29.Text) = 1 Or Val(Form1.Text29.Text) = 2) And Form1.Option3.Checked = True Then 'стеклоткань, стеклохолст
        If Val(Form1.Text32.Text) > 0 Then
            ' For example, Text5 = 120 gives 120 / 2.4 = 50.
            Text36(Index).Text = VB6.Format(Val(Form1.Text5.Text) / 2.4, "0")
        End If
    End If
End Select


    End Sub

    Private Sub Command1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Command1.Click
        ' The help buttons only open a modal information box and change no field.
        MsgBox("Автоматичеки расход рулонной гидроизоляции вычисляется по всей длине ленты монолитной или из блоков ФБС с одной стороны.", MsgBoxStyle.Information, "Исходные данные")
    End Sub

    Private Sub Command18_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Command18.Click
        MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information, "Исходные данные")
    End Sub

    Private Sub Command2_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Command2.Click
        MsgBox("Обмазка битумом автоматичеки вычисляется по заданным исходным данным по всей поверхности фундаментов.", MsgBoxStyle.Information, "Исходные данные")

    End Sub
End Class
