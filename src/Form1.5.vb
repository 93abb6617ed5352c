' Help and navigation handlers for a foundation estimate input form. Most buttons show an
' information box explaining one input (region, strip width and height, cushion, reinforcement,
' piles, beams, price list), then copy sys8 into sys9. Command42 chooses its text by ity: values
' 1–2 get the strip foundation wording and 3–4 get the grillage wording. Command57 is the step
' forward: it checks the cushion width against the strip width, runs Command39's handler, opens
' Form5 and disables this form.
Partial Friend Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cushion width field read by Command57 through Val, so blank or non-numeric text counts as
    ''' zero, which the help text treats as no cushion.
    ''' </summary>
    Public WithEvents Text32 As System.Windows.Forms.TextBox


    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        MsgBox("Выберите область, в которой находится место строительства.", MsgBoxStyle.Information, "Исходные данные")
        ' Every handler here except the rejected path of Command57 ends by copying sys8 into sys9,
        ' so a new help button should do the same to keep that pattern.
        sys9 = sys8
    End Sub


    Private Sub Command40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command40.Click

        ' Show is non-modal, so the copy below runs immediately while Form6 stays open.
        Form6.Show()
        sys9 = sys8
    End Sub

    Private Sub Command41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command41.Click
        MsgBox("Ширина ленты как правило назначается не менее толщины несущих (капитальных) стен. При слабых грунтах требуется устройство разгрузочных плит (подушки). Ширина подушки определяется расчетом.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command42.Click
        ' ity 1 or 2 gets strip wording and 3 or 4 gets grillage wording; any other value shows no
        ' message but still copies sys8 below.
        If ity = 1 Or ity = 2 Then
            MsgBox("Высота фундамента зависит как правило от следующих факторов :" + vbCrLf + vbCrLf + "1) глубины промерзания грунта в вашем регионе " + vbCrLf + "2) наличия подвала " + vbCrLf + "3) грунтовых условий " + vbCrLf, MsgBoxStyle.Information, "Исходные данные")

        End If
        ' This assignment sits between the two checks, so it runs whatever ity holds, before any
        ' grillage message.
        sys9 = sys8
        ' With ity = 3, the first check fails and only this grillage message appears.
        If ity = 3 Or ity = 4 Then
            MsgBox("Высота ленты ростверка зависит как правило от следующих факторов :" + vbCrLf + vbCrLf + "1) пучинистых свойств грунта " + vbCrLf + "2) шага свай (бурок) " + vbCrLf + "3) нагрузки на ростверк " + vbCrLf + vbCrLf + "Высота ленты ростверка определяется расчетом " + vbCrLf, MsgBoxStyle.Information, "Исходные данные")

        End If


    End Sub

    Private Sub Command43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command43.Click
        MsgBox("Армирование ленты определяется проектом.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command44.Click
        ' The string is built from three parts joined with line continuation, and it states the
        ' fixed 300 mm cushion height.
        MsgBox("Ширина подушки должна буть больше ширины ленты. Подушку устраивают при слабых грунтах. Ширина подушки определяется расчетом. " + _
          "Высота монолитной подушки в программе принимается 300мм." + _
 "Если подушки нет, то задайте ноль.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub


    Private Sub Command48_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command48.Click
        MsgBox("Отдельностоящие фундаменты как правило используются в зданиях с каркасом. Под каждую колонну устраивается фундамент.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub


    Private Sub Command49_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command49.Click
        MsgBox("Задайте объем бетона фундамента. Если фундаменты имеют разные размеры, то постарайтесь задать среднее значение.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub


    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        MsgBox("При автоматическом армировании расход арматуры принимается 60кг/м3.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8

    End Sub



    Private Sub Command50_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command50.Click
        MsgBox("Армирование фундамента определяется проектом.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command51_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command51.Click
        MsgBox("Общее количество свай (бурок). При включении опции 'АВТО' для ленточного ростверка шаг принимается 2метра, для отдельностоящего 4шт на один ростверк.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command52_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command52.Click
        MsgBox("При автоматическом режиме для ленточного ростверка диаметр приниматся равным ширине ленты, для отдельностоящих диаметр принимается 600мм.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command53_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command53.Click
        MsgBox("Длина бурки определяется проектом. При включенной опции 'АВТО' длина бурки принимается 3м.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command54_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command54.Click
        MsgBox("Армирование бурки определяется проектом.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command55_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command55.Click
        MsgBox("Фундаментые балки как правило используются в каркасных зданиях, для опирания на них цоколя и самих стен. При включенной опции 'АВТО' количество балок принимается равным количеству фундаментов.", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command56_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command56.Click
        MsgBox("В прайсе города представлены средние цены на материалы и работу. Если вы хотите, чтобы ваш город появился в общем списке пишите нам на support@pricelists.example", MsgBoxStyle.Information, "Исходные данные")
        sys9 = sys8
    End Sub

    Private Sub Command57_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command57.Click
        ' Val takes the leading number, and And evaluates all three terms. With Text32 "400",
        ' Combo1 "500" and ity 1, 400 <= 500, so the warning shows and nothing else happens.
        ' Text32 "0", or ity 3 or higher, skips the check and goes straight to the else branch.
        If Val(Text32.Text) <> 0 And Val(Text32.Text) <= Val(Combo1.Text) And ity <= 2 Then
            MsgBox("Ширина подушки должна быть больше ширины ленты!", MsgBoxStyle.Exclamation, "Исходные данные")

        Else
            ' Calls Command39's handler directly with a new EventArgs, so its work is done before
            ' Form5 opens, just as if that button had been clicked.
            Command39_Click(Command39, New System.EventArgs())

            ' Form5 opens non-modally, so disabling this form is what stops edits to the inputs
            ' while Form5 is in use. It stays disabled until other code sets Enabled back to True.
            Form5.Show()
            Me.Enabled = False
            ' Here sys9 is updated only when the width check has passed.
            sys9 = sys8
        End If
    End Sub


End Class
