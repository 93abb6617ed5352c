Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs test code on the one thread that owns every form and pumps its messages, as the program's
' own start does.
Friend Module UI
    Private host As Control
    Private pump As Thread
    Private stopping As Boolean
    ' What the program's handlers threw while the messages were pumped.
    Private ReadOnly thrown As New List(Of Exception)

    Public Sub Run(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            pump = New Thread(Sub()
                                  AddHandler Application.ThreadException, Sub(sender, e) thrown.Add(e.Exception)
                                  host = New Control()
                                  host.CreateControl()
                                  MessageBoxes.Watch()
                                  ready.Set()
                                  ' Pumped until the run ends, so that the runner never has to abort
                                  ' this thread inside Mono's X11 code.
                                  While Not stopping
                                      Application.DoEvents()
                                      Thread.Sleep(5)
                                  End While
                              End Sub)
            pump.SetApartmentState(ApartmentState.STA)
            pump.IsBackground = True
            pump.Start()
            ready.WaitOne()
            AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf StopPump
            AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopPump
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                            If thrown.Count > 0 Then failure = thrown(0)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        thrown.Clear()
                    End Sub)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub StopPump(ByVal sender As Object, ByVal e As EventArgs)
        stopping = True
        pump.Join(5000)
    End Sub

    ' A click on a control that has no PerformClick (a label, a picture), as the mouse gives it.
    Public Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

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
        Activated(f)
        Return f
    End Function

    ' Waits for the window manager's activation of a shown form, which sets the form's
    ' IsActivated, the gate of its change handlers.
    Public Sub Activated(ByVal f As Form)
        Dim gate = f.GetType().GetField("IsActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.True(WaitFor(Function() CBool(gate.GetValue(f)), 10))
    End Sub

    ' Form7 as Form1's Command20 shows it, activated.
    Public Function Form7Shown() As rasst.Form7
        StartedInDemoMode().Command20.PerformClick()
        Dim f7 = rasst.My.MyProject.Forms.Form7
        Activated(f7)
        Return f7
    End Function

    ' Runs the action and waits until it activates the window (whose change handlers act only from
    ' then on); False if no activation comes within the time.
    Public Function Activates(ByVal window As Form, ByVal action As Action, ByVal seconds As Integer) As Boolean
        Dim activated As Boolean
        Dim handler As EventHandler = Sub() activated = True
        AddHandler window.Activated, handler
        action()
        Activates = UI.WaitFor(Function() activated, seconds)
        RemoveHandler window.Activated, handler
    End Function

    ' A user's press: the click activates the button's window (no event comes where it already was
    ' the active one), then the button acts.
    Public Sub Press(ByVal button As Button)
        Dim owner = button.FindForm()
        Activates(owner, Sub() owner.Activate(), 1)
        button.PerformClick()
    End Sub

    ' Presses the button and waits, as the user does, until the window it shows is activated.
    Public Sub Opens(ByVal window As Form, ByVal button As Button)
        Assert.True(Activates(window, Sub() Press(button), 10))
    End Sub

    ' Runs the action behind the licence check, with the state that a registered copy's start-up
    ' leaves, set here and never through a key; demo mode comes back after it.
    Public Sub Licensed(ByVal action As Action)
        Assert.True(rasst.Module1.b_demo)
        rasst.Module1.b_demo = False
        rasst.Module1.sys1 = "x" : rasst.Module1.sys99 = "" : rasst.Module1.dsyss = 0
        rasst.Module1.dsys4 = 4 : rasst.Module1.dsys5 = 5 : rasst.Module1.dsys6 = 1 : rasst.Module1.dsys7 = 4
        Try
            action()
        Finally
            rasst.Module1.b_demo = True
        End Try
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
End Module

' Answers every message box and file dialog that the program shows, as a user would: with the
' buttons that the running Answer asks for, one each, the last for all that follow; else OK. All
' keeps the title and text of each message.
Friend Module MessageBoxes
    Public ReadOnly All As New List(Of String)
    Private ReadOnly shown As New List(Of String)
    Private ReadOnly buttons As New Queue(Of DialogResult)
    Private pressing As Boolean

    Private Function NextButton() As DialogResult
        If buttons.Count = 0 Then Return DialogResult.OK
        If buttons.Count = 1 Then Return buttons.Peek()
        Return buttons.Dequeue()
    End Function

    Friend Sub Watch()
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If Not f.Visible Then Continue For
                                         If f.GetType().Name = "MessageBoxForm" And f.DialogResult = DialogResult.None Then
                                             Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             shown.Add(f.Text & ": " & CStr(text.GetValue(f)))
                                             All.Add(shown(shown.Count - 1))
                                             f.DialogResult = NextButton()
                                         ElseIf f.GetType().Name = "DialogForm" And Not pressing Then
                                             ' A file dialog: its own Save/Open button takes the file name that the test set before.
                                             ' The press is posted, so that a later tick answers the prompt it may show (overwrite?).
                                             Dim button = NextButton()
                                             If button = DialogResult.Cancel Then
                                                 f.DialogResult = button
                                             Else
                                                 pressing = True
                                                 f.BeginInvoke(Sub()
                                                                   f.AcceptButton.PerformClick()
                                                                   pressing = False
                                                               End Sub)
                                             End If
                                         End If
                                     Next
                                 End Sub
        watcher.Start()
    End Sub

    Public Function Answer(ByVal action As Action, ByVal ParamArray answers() As DialogResult) As List(Of String)
        shown.Clear()
        For Each a In answers
            buttons.Enqueue(a)
        Next
        Try
            action()
        Finally
            buttons.Clear()
        End Try
        Return New List(Of String)(shown)
    End Function
End Module
