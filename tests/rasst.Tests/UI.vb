Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs test code on the one thread that owns every form and pumps its messages, as the program's
' own start does.
Friend Module UI
    Private host As Control

    Public Sub Run(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    host = New Control()
                                    host.CreateControl()
                                    MessageBoxes.Watch()
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' A click on a control that has no PerformClick (a label, a picture), as the mouse gives it.
    Public Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ' Pumps the program's messages (its timers among them) until the condition holds or the time is up.
    Public Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Integer) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        While Not condition() And Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ' Form1 as the program's start leaves it: shown, activated, and the start-up's key check ended
    ' with the demo verdict. The pointer is kept off the forms: "Расчет" shows Form2 and waits for
    ' its activation, and Form2 hides itself on a mouse move during that wait (Form2.3.vb:341-378);
    ' under X the move that its appearing under the pointer gives can come first.
    Public Function StartedInDemoMode() As rasst.Form1
        Cursor.Position = New Drawing.Point(0, 0)
        Dim f = rasst.My.MyProject.Forms.Form1
        f.Show()
        f.Activate()
        Assert.True(WaitFor(Function() rasst.Module1.b_demo, 60))
        Return f
    End Function
End Module

' Answers every message box that the program shows, as a user would: with the button that the
' running Answer asks for, else OK. All keeps the title and text of each.
Friend Module MessageBoxes
    Public ReadOnly All As New List(Of String)
    Private ReadOnly shown As New List(Of String)
    Private button As DialogResult = DialogResult.OK

    Friend Sub Watch()
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, Sub()
                                     For Each f As Form In Application.OpenForms
                                         If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                                             Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             shown.Add(f.Text & ": " & CStr(text.GetValue(f)))
                                             All.Add(shown(shown.Count - 1))
                                             f.DialogResult = button
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        watcher.Start()
    End Sub

    Public Function Answer(ByVal action As Action, Optional ByVal answerWith As DialogResult = DialogResult.OK) As List(Of String)
        shown.Clear()
        button = answerWith
        Try
            action()
        Finally
            button = DialogResult.OK
        End Try
        Return New List(Of String)(shown)
    End Function
End Module
