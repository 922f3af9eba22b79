' Drives the program's forms the way a person does: the forms run on a thread of their own
' with a message loop, and a timer runs each step in turn; a step answers False to be run
' again on the next tick. When the steps are done, the open forms are closed from the top.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module FormDriver

    Public Sub Drive(show As Action, ParamArray steps() As Func(Of Boolean))
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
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
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(60000), "the forms did not close")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Runs an action from the message loop, so that a dialog it opens does not block the steps.
    Public Function Later(action As Action) As Boolean
        Application.OpenForms(0).BeginInvoke(action)
        Return True
    End Function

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
