' Handles the check boxes that switch a field of Form1 between manual entry and an automatically
' filled value. When a box becomes checked, the matching text box turns read-only and gets a value
' that is either computed from other fields or copied from a text box on Form3; when the box is
' unchecked, the field becomes editable again. Formulas read text through Val, so empty or
' non-numeric fields count as zero, and VB6.Format with "0" rounds each result to a whole number.
' The value ity and the option buttons choose the formula variant, and each handler except Check1
' copies sys8 into sys9 on checking. Results are written from the inputs' text at the moment of
' checking, and fields filled by one box (Text3, Text9, Combo3, Text7) feed others, so the order
' in which boxes are checked changes the results.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Imports System.Security.Principal

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, which lets a Handles clause on a method of this class bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents m_kl_ish As System.Windows.Forms.Label
    Public WithEvents m_kl_loc As System.Windows.Forms.Label
    Public WithEvents m_kl_reg As System.Windows.Forms.Label
    Public WithEvents m_papka As System.Windows.Forms.Label

    'Проверяем, является ли пользователь членом группы "Администраторы"
    Public Shared Function IsAdministrator() As Boolean
        Dim identity As WindowsIdentity
        Dim principal As WindowsPrincipal
        identity = WindowsIdentity.GetCurrent()
        ' The guard makes the function report False instead of building a principal around a
        ' missing identity.
        If identity Is Nothing Then Return False
        principal = New WindowsPrincipal(identity)
        ' IsInRole checks the groups in the token of the running process, so under User Account
        ' Control an unelevated process usually gets False even for an administrator account.
        Return principal.IsInRole(WindowsBuiltInRole.Administrator)
    End Function


    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        ' The handler acts only while IsActivated is True; at any other time a change of the
        ' box returns here with no effect, and every handler below keeps the same rule.
        If Not IsActivated Then Exit Sub
        ' Unlike the other handlers, this one neither fills a field nor touches sys9; disabling
        ' Frame9 also disables every control placed inside it.
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            Frame9.Enabled = True
        Else
            Frame9.Enabled = False
        End If
    End Sub


    Private Sub Check10_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check10.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check10.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text15.ReadOnly = True
            ' Text3 is the field that Check5 computes, so checking Check5 first makes this copy
            ' carry the computed value.
            sys9 = sys8
            Text15.Text = Text3.Text


        Else
            ' Unchecking only makes the field editable again; the filled-in text stays until the
            ' user changes it.
            Text15.ReadOnly = False
        End If
    End Sub

   Private Sub Check11_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check11.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check11.CheckState = System.Windows.Forms.CheckState.Checked Then


            Text22.ReadOnly = True
            sys9 = sys8
            ' Copies the current text of a Form3 control; Check12 to Check14 and Check18 to
            ' Check23 follow the same pattern, each with its own Form3 box.
            Text22.Text = Form3.Text11.Text

        Else
            Text22.ReadOnly = False
        End If
    End Sub

    Private Sub Check12_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check12.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check12.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text21.ReadOnly = True
            sys9 = sys8
            Text21.Text = Form3.Text8.Text
        Else
            Text21.ReadOnly = False

        End If
    End Sub

    Private Sub Check13_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check13.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check13.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text20.ReadOnly = True
            sys9 = sys8
            Text20.Text = Form3.Text7.Text

        Else
            Text20.ReadOnly = False
        End If
    End Sub

    Private Sub Check14_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check14.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check14.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text19.ReadOnly = True
            sys9 = sys8
            Text19.Text = Form3.Text6.Text

        Else
            Text19.ReadOnly = False
        End If
    End Sub

    Private Sub Check15_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check15.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check15.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text18.ReadOnly = True

            ' These If blocks are independent, so for a given ity and option state at most one of
            ' them matches and sets the text. With ity = 1, Option4, Text5 = 2, Combo1 = 600 and
            ' Combo2 = 2400: 2000 * 600 * 2400 / 600 / 2400 = 2000, then / 600 * 0.25 = 0.83,
            ' which rounds to "1".
            If ity = 1 And Option4.Checked = True Then
                Text18.Text = VB6.Format(Val(Text5.Text) * 1000 * Val(Combo1.Text) * Val(Combo2.Text) / 600 / 2400 / 600 * 0.25, "0")
            End If
            sys9 = sys8
            ' For ity = 1 with Option3, a non-zero Text32 adds 0.25 * Text5 / 2.4 to the same base
            ' term; Text5 = 24 adds 2.5.
            If ity = 1 And Option3.Checked = True Then

                If Val(Text32.Text) <> 0 Then
                    Text18.Text = VB6.Format(Val(Text5.Text) * 1000 * Val(Combo1.Text) * Val(Combo2.Text) / 600 / 2400 / 600 * 0.25 + 0.25 * Val(Text5.Text) / 2.4, "0")

                End If

                If Val(Text32.Text) = 0 Then
                    Text18.Text = VB6.Format(Val(Text5.Text) * 1000 * Val(Combo1.Text) * Val(Combo2.Text) / 600 / 2400 / 600 * 0.25, "0")
                End If
            End If
            ' For ity = 2 only the Text5 term is used. A zero Text32, ity = 3 and ity = 2 with
            ' Option4 all give the fixed text "1".
            If ity = 2 And Option3.Checked = True Then
                If Val(Text32.Text) <> 0 Then
                    Text18.Text = VB6.Format(0.25 * Val(Text5.Text) / 2.4, "0")
                End If
                If Val(Text32.Text) = 0 Then
                    Text18.Text = "1"
                End If
            End If

            If ity = 2 And Option4.Checked = True Then
                Text18.Text = "1"
            End If


            If ity = 3 Then
                Text18.Text = "1"

            End If
            ' Text9 = 12 gives 12 * 0.25 = 3.
            If ity = 4 Then
                Text18.Text = VB6.Format(Val(Text9.Text) * 0.25, "0")
            End If
            If ity = 5 And Option2.Checked = True Then
                Text18.Text = VB6.Format(Val(Text9.Text) * 0.25 + Val(Text8.Text) * 0.25, "0")
            End If
            ' And binds tighter than Or, so this reads (ity = 5 with Option2 cleared) or ity = 6,
            ' and excludes the case handled just above.
            If ity = 5 And Option2.Checked = False Or ity = 6 Then
                Text18.Text = VB6.Format(Val(Text8.Text) * 0.25, "0")
            End If
            ' A result that rounds to zero is raised to "1". If ity is outside 1 to 6, or is 1 or
            ' 2 with neither Option3 nor Option4 checked, no branch runs and the earlier text is
            ' kept, apart from this raise of "0".
            If Text18.Text = "0" Then
                Text18.Text = "1"
            End If

        Else
            Text18.ReadOnly = False
        End If
    End Sub

    Private Sub Check16_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check16.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check16.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text16.ReadOnly = True

            sys9 = sys8
            ' And binds tighter than Or: the first branch covers ity up to 3, ity = 6, and ity = 5
            ' with Option2 cleared. For any other ity the text is left as it was.
            If ity <= 3 Or ity = 6 Or ity = 5 And Option2.Checked = False Then
                Text16.Text = "0"

            ElseIf ity = 4 Or (ity = 5 And Option2.Checked = True) Then
                ' Copies Text9, which Check29 can fill for ity 3, 4 and 5.
                Text16.Text = Text9.Text
            End If


        Else
            Text16.ReadOnly = False
        End If
    End Sub

    Private Sub Check17_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check17.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check17.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text17.ReadOnly = True
            sys9 = sys8
            If ity <= 4 Then
                ' Text5 = 37 gives 3.7 and so "4"; when ity is above 4, Text1 is copied unchanged.
                Text17.Text = VB6.Format(Val(Text5.Text) / 10, "0")
            Else : Text17.Text = Text1.Text
            End If

        Else
            Text17.ReadOnly = False
        End If
    End Sub

    Private Sub Check18_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check18.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check18.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text23.ReadOnly = True
            sys9 = sys8
            Text23.Text = Form3.Text10.Text

        Else
            Text23.ReadOnly = False
        End If
    End Sub

    Private Sub Check19_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check19.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check19.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text24.ReadOnly = True
            sys9 = sys8
            Text24.Text = Form3.Text4.Text

        Else
            Text24.ReadOnly = False
        End If
    End Sub


    Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text6.ReadOnly = True
            sys9 = sys8
            ' Like Check15, each If tests its own combination, and the text is left unchanged when
            ' none matches (ity outside 1 to 4, or ity 1 or 2 with neither option checked).
            If ity = 1 And Option3.Checked = True Then
                Text6.Text = VB6.Format(0, "0")
            End If

            If ity = 1 And Option4.Checked = True Then
                If Val(Text32.Text) <> 0 Then

                    ' Text32 = 200 and Text5 = 10 give (1 + 1) * 10 * 0.888 = 17.76, shown as
                    ' "18".
                    Text6.Text = VB6.Format((Val(Text32.Text) / 200 + 1) * Val(Text5.Text) * 0.888, "0")
                Else
                    Text6.Text = VB6.Format(0, "0")
                End If
            End If
            If ity = 2 And Option3.Checked = True Then
                Text6.Text = VB6.Format((Val(Combo1.Text) / 200 + 1) * Val(Text5.Text) * 0.888, "0")
            End If

            ' This branch and the next together cover ity = 2 with Option4: a second term built
            ' from Text32 is added only when Text32 is non-zero. Combo1 = 200, Text32 = 400 and
            ' Text5 = 10 give 17.76 + 26.64 = 44.4, shown as "44".
            If ity = 2 And Option4.Checked = True And Not (Val(Text32.Text) = 0) Then
                Text6.Text = VB6.Format((Val(Combo1.Text) / 200 + 1) * Val(Text5.Text) * 0.888 + (Val(Text32.Text) / 200 + 1) * Val(Text5.Text) * 0.888, "0")
            End If

            If ity = 2 And Option4.Checked = True And Val(Text32.Text) = 0 Then
                Text6.Text = VB6.Format((Val(Combo1.Text) / 200 + 1) * Val(Text5.Text) * 0.888, "0")
            End If
            If ity = 3 Or ity = 4 Then
                ' Here Combo1 is divided by 100, not by 200, and the product is doubled: Combo1 =
                ' 100 and Text5 = 10 give 2 * 10 * 0.888 * 2 = 35.52, shown as "36".
                Text6.Text = VB6.Format((Val(Combo1.Text) / 100 + 1) * Val(Text5.Text) * 0.888 * 2, "0")
            End If

        Else
            Text6.ReadOnly = False
        End If
    End Sub

    Private Sub Check20_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check20.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check20.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text25.ReadOnly = True
            sys9 = sys8
            Text25.Text = Form3.Text3.Text

        Else
            Text25.ReadOnly = False
        End If
    End Sub

    Private Sub Check21_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check21.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check21.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text26.ReadOnly = True
            sys9 = sys8
            Text26.Text = Form3.Text2.Text

        Else
            Text26.ReadOnly = False
        End If
    End Sub

    Private Sub Check22_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check22.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check22.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text27.ReadOnly = True
            sys9 = sys8
            Text27.Text = Form3.Text1.Text

        Else
            Text27.ReadOnly = False
        End If
    End Sub

    Private Sub Check23_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check23.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check23.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text28.ReadOnly = True
            sys9 = sys8
            Text28.Text = Form3.Text5.Text

        Else
            Text28.ReadOnly = False
        End If
    End Sub

    Private Sub Check24_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check24.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check24.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text30.ReadOnly = True
            sys9 = sys8
            ' Text3 = 100 gives "5"; Text3 = 8 gives 0.4, which rounds to "0" and is then raised
            ' to "1" by the next line.
            Text30.Text = VB6.Format(Val(Text3.Text) * 0.05, "0")
            If Val(Text30.Text) = 0 Then Text30.Text = "1"

        Else
            Text30.ReadOnly = False
        End If
    End Sub

    Private Sub Check25_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check25.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check25.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text31.ReadOnly = True
            If ity = 1 Or ity = 2 Then
                ' For ity 1 or 2 the height is Combo1, replaced by Text32 when Text32 is positive:
                ' Text5 = 50 with Combo1 = 600 gives 30, and with Text32 = 800 it gives 40.
                Text31.Text = VB6.Format(Val(Text5.Text) * (Val(Combo1.Text) / 1000), "0")
                If Val(Text32.Text) > 0 Then Text31.Text = VB6.Format(Val(Text5.Text) * (Val(Text32.Text) / 1000), "0")
            End If
            sys9 = sys8
            If ity = 3 Or ity = 4 Then
                Text31.Text = VB6.Format(Val(Text5.Text) * (Val(Combo1.Text) / 1000), "0")
            End If


            If ity = 5 Or ity = 6 Then
                ' Text2 = 6 and Text1 = 3 give 6 / 2 * 3 = 9.
                Text31.Text = VB6.Format(Val(Text2.Text) / 2 * Val(Text1.Text), "0")
            End If

            ' The test uses Val, so both an empty result and "0" are replaced by "1"; this also
            ' covers an ity for which no branch ran.
            If Val(Text31.Text) = 0 Then Text31.Text = "1"

        Else
            Text31.ReadOnly = False
        End If
    End Sub

    Private Sub Check26_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check26.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check26.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text33.ReadOnly = True

            ' Uses the same formulas and zero rule as Check25, but writes them to Text33.
            If ity = 1 Or ity = 2 Then
                Text33.Text = VB6.Format(Val(Text5.Text) * (Val(Combo1.Text) / 1000), "0")
                If Val(Text32.Text) > 0 Then Text33.Text = VB6.Format(Val(Text5.Text) * (Val(Text32.Text) / 1000), "0")
            End If

            sys9 = sys8
            If ity = 3 Or ity = 4 Then
                Text33.Text = VB6.Format(Val(Text5.Text) * (Val(Combo1.Text) / 1000), "0")
            End If


            If ity = 5 Or ity = 6 Then
                Text33.Text = VB6.Format(Val(Text2.Text) / 2 * Val(Text1.Text), "0")
            End If

            If Val(Text33.Text) = 0 Then Text33.Text = "1"

        Else
            Text33.ReadOnly = False

        End If
    End Sub


    Private Sub Check29_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check29.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check29.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text9.ReadOnly = True

            ' Text5 = 9 gives 5.5; for ity 5 the result is four times Text1. For other ity the
            ' field turns read-only with its text unchanged.
            If ity = 3 Or ity = 4 Then
                Text9.Text = VB6.Format(Val(Text5.Text) / 2 + 1, "0")

            End If
            sys9 = sys8
            If ity = 5 Then
                Text9.Text = VB6.Format(Val(Text1.Text) * 4, "0")
            End If


        Else
            Text9.ReadOnly = False
        End If
    End Sub

    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check3.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text4.ReadOnly = True

            ' Text2 = 7 gives "210".
            Text4.Text = VB6.Format(Val(Text2.Text) * 30, "0")
            sys9 = sys8

        Else
            Text4.ReadOnly = False
        End If
    End Sub

    Private Sub Check30_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check30.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check30.CheckState = System.Windows.Forms.CheckState.Checked Then
            Combo3.Enabled = False
            ' Combo3 is disabled rather than made read-only. For ity 3 it takes the text of Combo1
            ' and for ity 5 the fixed "600"; otherwise its text is kept.
            If ity = 3 Then Combo3.Text = Combo1.Text
            sys9 = sys8
            If ity = 5 Then Combo3.Text = "600"
        Else
            Combo3.Enabled = True
        End If
    End Sub

    Private Sub Check31_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check31.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check31.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text7.ReadOnly = True
            sys9 = sys8
            ' A fixed value, which Check4 and Check5 read when they are checked later.
            Text7.Text = "3000"

        Else
            Text7.ReadOnly = False
        End If
    End Sub

    Private Sub Check32_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check32.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check32.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text8.ReadOnly = True
            ' Only rounds the number in Text1: "12.6" becomes "13" and non-numeric text becomes
            ' "0".
            Text8.Text = VB6.Format(Val(Text1.Text), "0")
            sys9 = sys8


        Else
            Text8.ReadOnly = False
        End If
    End Sub

    Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text10.ReadOnly = True
            ' Combo3 = 600 and Text7 = 3000 give 3.14 * 360000 / 4000000 = 0.2826, then * 3000 *
            ' 60 / 1000 = 50.868, shown as "51".
            Text10.Text = VB6.Format(3.14 * Val(Combo3.Text) ^ 2 / 4000000 * Val(Text7.Text) * 60 / 1000, "0")
            sys9 = sys8

        Else
            Text10.ReadOnly = False
        End If
    End Sub

    Private Sub Check5_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check5.CheckStateChanged
        If Not IsActivated Then Exit Sub
        If Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text3.ReadOnly = True

            Dim H1 As Double, frit As Double
            ' For ity 1 or 2 the larger of Text32 and Combo1 is used as H1. For ity 4 Combo1 is
            ' always used. Combo2 = 1000, H1 = 600 and Text5 = 10 give 1 * (0.6 + 1 + 1) * 10 =
            ' 26.
            If ity <= 2 Or ity = 4 Then
                If ity <= 2 And Val(Text32.Text) > Val(Combo1.Text) Then
                    H1 = Val(Text32.Text)
                Else
                    H1 = Val(Combo1.Text)
                End If
                'трубка в герметизирующей оболочке
                Text3.Text = VB6.Format(Val(Combo2.Text) / 1000 * (H1 / 1000 + 1 + Val(Combo2.Text) / 1000) * Val(Text5.Text), "0")
            End If

            sys9 = sys8

            If ity = 3 Then
                ' The second line reads Text3 back after the first line has rounded it, so the
                ' added term is summed with the already rounded figure. It also uses Combo3, Text7
                ' and Text9 as they stand at this moment.
                Text3.Text = VB6.Format(Val(Combo2.Text) / 1000 * (Val(Combo1.Text) / 1000 + 1 + Val(Combo2.Text) / 1000) * Val(Text5.Text), "0")
                Text3.Text = VB6.Format(3.14 * Val(Combo3.Text) ^ 2 / 4000000 * Val(Text7.Text) / 1000 * Val(Text9.Text) + Val(Text3.Text), "0")
            End If
            If ity = 5 Or ity = 6 Then
                ' Text2 = 4 and Text1 = 5 give frit = 2, then 2 * (2 + 3) ^ 2 * 5 = 250. With
                ' Option1 checked, the same extra term as for ity 3 is added to that rounded
                ' value.
                frit = System.Math.Sqrt(Val(Text2.Text))
                Text3.Text = VB6.Format(2 * (frit + 1 + 2) ^ 2 * Val(Text1.Text), "0")

                If Option1.Checked = True Then
                    Text3.Text = VB6.Format(3.14 * Val(Combo3.Text) ^ 2 / 4000000 * Val(Text7.Text) / 1000 * Val(Text9.Text) + Val(Text3.Text), "0")
                End If
            End If

        Else
            Text3.ReadOnly = False
        End If
    End Sub
End Class
