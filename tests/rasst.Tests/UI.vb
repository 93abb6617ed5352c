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
End Module

' Answers every message box that the action shows with the given button, as a user would, and
' returns the title and text of each.
Friend Module MessageBoxes
    Public Function Answer(ByVal action As Action, Optional ByVal button As DialogResult = DialogResult.OK) As List(Of String)
        Dim shown As New List(Of String)
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, Sub()
                                     For Each f As Form In Application.OpenForms
                                         If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                             Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             shown.Add(f.Text & ": " & CStr(text.GetValue(f)))
                                             f.DialogResult = button
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        watcher.Start()
        Try
            action()
        Finally
            watcher.Dispose()
        End Try
        Return shown
    End Function
End Module
