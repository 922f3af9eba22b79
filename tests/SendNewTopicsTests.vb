''' <summary>
''' Checks the SendNewTopics dialog: each test opens it modally through Drive and sets its fields
''' directly. Clicks that end in a message box go through Later, since a modal box opened inside a
''' step would hold that step. Expect then reads and closes the box. Sending talks to a local SMTP
''' script started from the stubs folder.
''' </summary>
Public Class SendNewTopicsTests

    Private Shared Function Dialog() As SendNewTopics
        Return OpenForm(Of SendNewTopics)()
    End Function

    ''' <summary>
    ''' Gives every checked field a valid value and ticks CheckBox1, which the last check requires;
    ''' the notes stay well under 100 characters.
    ''' </summary>
    Private Shared Sub Fill()
        Dialog().Title.Text = "عنوان"
        Dialog().photolink.Text = "http://pictures.example/p.png"
        Dialog().dlink.Text = "http://articles.example/1"
        Dialog().notes.Text = "شرح"
        Dialog().CheckBox1.Checked = True
    End Sub

    ' A step that waits for a message box, checks its caption and text, and closes it.
    Private Shared Function Expect(message As String) As Func(Of Boolean)
        Return Function()
                   Dim shown = MessageBoxText()
                   ' Answering False has Drive try this step again on the next tick, until the box
                   ' appears or the deadline passes.
                   If shown Is Nothing Then Return False
                   Assert.Equal(message, shown)
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub CounterFollowsTheDescription()
        Drive(Sub() Call New SendNewTopics().ShowDialog(),
              Function()
                  Dialog().notes.Text = "شرح مختصر"
                  ' Label5 counts characters: three letters, a space and five letters make 9, and
                  ' an empty box gives 0.
                  Assert.Equal("9", Dialog().Label5.Text)
                  Dialog().notes.Text = ""
                  Assert.Equal("0", Dialog().Label5.Text)
                  Return True
              End Function)
    End Sub

    <Fact>
    Public Sub ChecksStopAtTheFirstMissingFieldInOrder()
        ' Each fill makes valid the field that the message before it complained about. The
        ' 101-character notes bring the over-limit message, and the 100-character notes pass, so
        ' exactly 100 is allowed.
        Dim fills As Action() = {
            Sub() Dialog().Title.Text = "عنوان",
            Sub() Dialog().photolink.Text = "http://pictures.example/p.png",
            Sub() Dialog().dlink.Text = "http://articles.example/1",
            Sub() Dialog().notes.Text = New String("ا"c, 101),
            Sub() Dialog().notes.Text = New String("ا"c, 100),
            Nothing}
        Dim messages = {"حقل فارغ: يجب كتابة عنوان الموضوع اولا",
                        "حقل فارغ: يجب وضع رابط الصورة اولا",
                        "حقل فارغ: يجب كتابة رابط الموضوع اولا",
                        "حقل فارغ: يجب كتابة نص مختصر عن موضوعك اولا",
                        "حقل فارغ: يجب الا يزيد شرح الموضوع عن 100 حرف",
                        "رسالة ادارية: يجب قرائة الشروط والموافقة عليها اولا"}
        Dim steps As New List(Of Func(Of Boolean))
        For i = 0 To messages.Length - 1
            ' Each round clicks Button1, expects message i, then applies fill i. The last round
            ' has no fill, as its message comes only from the unticked CheckBox1.
            steps.Add(Function() Later(Sub() Dialog().Button1.PerformClick()))
            steps.Add(Expect(messages(i)))
            ' Copied into a variable of the loop body so each step keeps its own fill instead of
            ' reading i after the loop has moved on.
            Dim fill = fills(i)
            steps.Add(Function() fill Is Nothing OrElse Later(fill))
        Next
        Drive(Sub() Call New SendNewTopics().ShowDialog(), steps.ToArray())
    End Sub

    <Fact>
    Public Sub PicturePreviewShowsClearsAndReportsAFailedLink()
        Using New ArticleSite(1)
            Drive(Sub() Call New SendNewTopics().ShowDialog(),
                  Function()
                      Dialog().photolink.Text = ArticleSite.Root & "p.png"
                      Trigger(Dialog().photolink, "OnLeave")
                      ' The picture loads during Leave itself, so its 8 by 8 size is checked
                      ' straight after the trigger; an empty link then clears it.
                      Assert.Equal(New Size(8, 8), Dialog().PictureBox1.Image.Size)
                      Dialog().photolink.Text = ""
                      Trigger(Dialog().photolink, "OnLeave")
                      Assert.Null(Dialog().PictureBox1.Image)
                      ' A good picture is shown again first, so the last step proves that a failed
                      ' link clears the image rather than leaving the old one.
                      Dialog().photolink.Text = ArticleSite.Root & "p.png"
                      Trigger(Dialog().photolink, "OnLeave")
                      Dialog().photolink.Text = ArticleSite.Root & "missing.png"
                      Return Later(Sub() Trigger(Dialog().photolink, "OnLeave"))
                  End Function,
                  Expect("Exception Thrown: An error occurred:" & vbCrLf & vbCrLf & "The remote server returned an error: (404) Not Found."),
                  Function() Dialog().PictureBox1.Image Is Nothing)
        End Using
    End Sub

    <Fact>
    Public Sub SendMailsTheArticleAndCloses()
        Dim mail = IO.Path.GetTempFileName()
        ' The stubs folder sits four levels above the test assembly's folder.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Dim server = Process.Start("/usr/bin/python3", """" & IO.Path.Combine(stubs, "smtp.py") & """ " & mail)
        Try
            ' The dialog must not try to send before the script accepts connections.
            WaitForPort(587)
            Drive(Sub() Call New SendNewTopics().ShowDialog(),
                  Function()
                      Fill()
                      Return Later(Sub() Dialog().Button1.PerformClick())
                  End Function,
                  Expect("نجاح العملية: تم ارسال مقالك بنجاح يتم المراجعة والعرض  شكرا لك "),
                  Function() Dialog() Is Nothing)
            ' Read after Drive returns, when the dialog has already closed after its success
            ' message.
            Dim received = IO.File.ReadAllText(mail)
            Assert.Contains("Subject: NewTopic", received)
            Assert.Contains("To: topics@mail.example", received)
            ' The body joins title, picture link, notes, article link, computer name and user name
            ' with semicolons, in that order.
            Assert.Contains("عنوان;http://pictures.example/p.png;شرح;http://articles.example/1;" & Environment.MachineName & ";" & Environment.UserName, received)
        Finally
            ' Killed even when an assertion fails, so the port is free for the next test.
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub FailedSendKeepsTheDialogOpenWithItsInput()
        ' No SMTP script runs here, so sending fails, the error box appears and the dialog stays
        ' open with the typed title.
        Drive(Sub() Call New SendNewTopics().ShowDialog(),
              Function()
                  Fill()
                  Return Later(Sub() Dialog().Button1.PerformClick())
              End Function,
              Expect("خطأ غير متوقع: عفوا لم يتم ارسال مقالك تفحص الانترنت لديك واعد المحاولة لاحقا"),
              Function()
                  Assert.Equal("عنوان", Dialog().Title.Text)
                  Return True
              End Function)
    End Sub

    <Fact>
    Public Sub ExitClosesTheDialog()
        Drive(Sub() Call New SendNewTopics().ShowDialog(),
              Function()
                  ' Button4 closes the dialog without a message box, so this click needs no Later.
                  Dialog().Button4.PerformClick()
                  Return True
              End Function,
              Function() Dialog() Is Nothing)
    End Sub

    Private Shared Sub WaitForPort(port As Integer)
        ' Up to 100 tries 100 ms apart, about ten seconds. If none connects it returns quietly,
        ' and the test fails later at the expected message.
        For i = 1 To 100
            Try
                Using New Net.Sockets.TcpClient("localhost", port)
                    Return
                End Using
            Catch ex As Net.Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub
End Class
