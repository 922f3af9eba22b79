' Drives the program's forms the way a person does: the forms run on one thread with a message
' loop, the same for every test (Mono's WindowsFormsSynchronizationContext posts the workers'
' completions to the first thread that made a control), and a timer runs each step in turn; a
' step answers False to be run again on the next tick. When the steps are done, the open forms
' are closed from the top.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module FormDriver

    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly ui As Thread = StartUi()

    Private Function StartUi() As Thread
        Dim thread As New Thread(Sub()
                                     Do
                                         work.Take()()
                                     Loop
                                 End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    Public Sub Drive(show As Action, ParamArray steps() As Func(Of Boolean))
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        work.Add(
            Sub()
                Dim i = 0
                Dim deadline = Now.AddSeconds(30)
                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        Try
                            If i < steps.Length AndAlso Now > deadline Then Throw New TimeoutException("step " & i & " did not finish")
                            If i < steps.Length AndAlso steps(i)() Then i += 1
                        Catch ex As Exception
                            failure = ex
                            i = steps.Length
                        End Try
                        If i = steps.Length AndAlso Application.OpenForms.Count > 0 Then
                            Application.OpenForms(Application.OpenForms.Count - 1).Close()
                        End If
                    End Sub
                timer.Start()
                show()
                timer.Stop()
                done.Set()
            End Sub)
        Assert.True(done.WaitOne(60000), "the forms did not close")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Runs an action from the message loop, so that a dialog it opens does not block the steps.
    Public Function Later(action As Action) As Boolean
        Application.OpenForms(0).BeginInvoke(action)
        Return True
    End Function

    ' Raises an event the way Windows Forms does, such as a PictureBox's Click ("OnClick") or
    ' a TextBox's Leave ("OnLeave").
    Public Sub Trigger(target As Control, handler As String)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ' A message box under Mono is a form of its own in Application.OpenForms.
    Public Function MessageBoxText() As String
        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        If box Is Nothing Then Return Nothing
        Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim result = box.Text & ": " & CStr(text.GetValue(box))
        box.Close()
        Return result
    End Function
End Module
