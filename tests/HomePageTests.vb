''' <summary>
''' Checks HomePage against an ArticleSite on loopback. Each test opens the page modally through
''' Drive and waits with Loaded until the index and article workers are idle. It then reads the six
''' slots through Titles and Shown. The site's index lists a0 up to the last article, and the page
''' fills its slots from the end of that list. With eight articles, slot 0 shows Title 7 and slot 5
''' Title 2, and paging moves six articles at a time.
''' </summary>
Public Class HomePageTests

    Private Shared Function Home() As HomePage
        Return OpenForm(Of HomePage)()
    End Function

    ' True once the index and every article worker that it started have finished.
    Private Shared Function Loaded() As Boolean
        ' The GateCount check keeps Loaded from answering True before the index download has
        ' begun, when every worker is still idle too.
        Dim page = Home()
        Return page.GateCount.Text <> " " AndAlso Not page.LoadGate.IsBusy AndAlso
            {page.Load0, page.Load1, page.Load2, page.Load3, page.Load4, page.Load5}.All(Function(w) Not w.IsBusy)
    End Function

    ''' <summary>
    ''' Slot order 0 to 5, which the page fills from newest to oldest.
    ''' </summary>
    Private Shared Function Titles() As String()
        Dim page = Home()
        Return {page.Titel0.Text, page.Titel1.Text, page.Titel2.Text, page.Titel3.Text, page.Titel4.Text, page.Titel5.Text}
    End Function

    Private Shared Function Shown() As Boolean()
        Dim page = Home()
        Return {page.Panel0.Visible, page.Panel1.Visible, page.Panel2.Visible, page.Panel3.Visible, page.Panel4.Visible, page.Panel5.Visible}
    End Function

    <Fact>
    Public Sub OpenShowsTheSixNewestArticles()
        Using New ArticleSite(8)
            ' The second step also waits for slot 5's picture, as Loaded looks only at the workers
            ' and not at pictures.
            Drive(Sub() Call New HomePage().ShowDialog(),
                  AddressOf Loaded,
                  Function() Home().Photo5.Image IsNot Nothing,
                  Function()
                      ' With eight index lines the count reads 7, one less than the number of
                      ' articles, and the notes follow the same slots as the titles.
                      Assert.Equal("7", Home().GateCount.Text)
                      Assert.Equal({"Title 7", "Title 6", "Title 5", "Title 4", "Title 3", "Title 2"}, Titles())
                      Assert.Equal("Notes 7", Home().Notes0.Text)
                      Assert.Equal("Notes 2", Home().Notes5.Text)
                      Return True
                  End Function)
        End Using
    End Sub

    <Fact>
    Public Sub SlotsWithoutAnArticleAreHidden()
        Using New ArticleSite(4)
            Drive(Sub() Call New HomePage().ShowDialog(),
                  AddressOf Loaded,
                  Function()
                      ' Four articles fill slots 0 to 3; slots 4 and 5 are hidden and their titles
                      ' stay empty.
                      Assert.Equal({True, True, True, True, False, False}, Shown())
                      Assert.Equal({"Title 3", "Title 2", "Title 1", "Title 0", "", ""}, Titles())
                      Return True
                  End Function)
        End Using
    End Sub

    <Fact>
    Public Sub NextAndPreviousPageMoveSixArticlesAndStopAtTheEnds()
        Using New ArticleSite(8)
            Drive(Sub() Call New HomePage().ShowDialog(),
                  AddressOf Loaded,
                  Function()
                      Home().Button2.PerformClick()
                      Return True
                  End Function,
                  AddressOf Loaded,
                  Function()
                      ' Button2 moves to the older page: of eight articles only Title 1 and Title
                      ' 0 remain, so only two slots show.
                      Assert.Equal({True, True, False, False, False, False}, Shown())
                      Assert.Equal({"Title 1", "Title 0"}, Titles().Take(2))
                      ' The second Button2 press on the last page is checked at once, without
                      ' waiting for Loaded: ID0 must still read 1, so the page did not move past
                      ' the end.
                      Home().Button2.PerformClick()
                      Assert.Equal("1", Home().ID0.Text)
                      Home().Button1.PerformClick()
                      Return True
                  End Function,
                  AddressOf Loaded,
                  Function()
                      Assert.Equal({True, True, True, True, True, True}, Shown())
                      Assert.Equal({"Title 7", "Title 6", "Title 5", "Title 4", "Title 3", "Title 2"}, Titles())
                      ' On the first page Button1 must not move either, so slot 0 keeps ID 7.
                      Home().Button1.PerformClick()
                      Assert.Equal("7", Home().ID0.Text)
                      Return True
                  End Function)
        End Using
    End Sub

    <Fact>
    Public Sub PageButtonWhileArticlesDownloadShowsTheNewPage()
        ' Each answer waits 300 ms and requests are served one at a time, so Button2 is clicked
        ' while slot 0's article is still downloading. The slots must end up with the older page
        ' and not with the first page's late results.
        Using New ArticleSite(8) With {.Delay = 300}
            Drive(Sub() Call New HomePage().ShowDialog(),
                  Function() Home().Load0.IsBusy,
                  Function()
                      Home().Button2.PerformClick()
                      Return True
                  End Function,
                  AddressOf Loaded,
                  Function()
                      Assert.Equal({True, True, False, False, False, False}, Shown())
                      Assert.Equal({"Title 1", "Title 0"}, Titles().Take(2))
                      Return True
                  End Function)
        End Using
    End Sub

    <Fact>
    Public Sub FailedIndexDownloadStartsNoArticleWorker()
        ' No ArticleSite runs here, so the index request finds nothing listening and fails.
        Drive(Sub() Call New HomePage().ShowDialog(),
              Function() Not Home().LoadGate.IsBusy,
              Function()
                  Assert.Equal(0, Home().GateList.Items.Count)
                  Assert.Equal("", Home().ID0.Text)
                  Assert.Equal({"", "", "", "", "", ""}, Titles())
                  Return True
              End Function)
    End Sub

    <Fact>
    Public Sub LinkIconOpensOnlyHttpLinks()
        Dim ran = IO.Path.Combine(Environment.CurrentDirectory, "browser-ran.txt")
        IO.File.Delete(ran)
        Using site As New ArticleSite(8)
            ' Slot 0 gets an ftp link, slot 1 an article with no link line, and slot 2 keeps the
            ' http link from the site.
            site.Files("a7.txt") = ArticleSite.Article("Title 7", ArticleSite.Root & "p.png", "Notes 7", "ftp://localhost:8765/link/7")
            site.Files("a6.txt") = ArticleSite.Article("Title 6", ArticleSite.Root & "p.png", "Notes 6")
            ' A script is made for the ftp link as well, so that opening it would add a second
            ' line and fail the single-line check. The single slash names the same path as the
            ' link's double slash.
            For Each link In {"http:/localhost:8765/link/5", "ftp:/localhost:8765/link/7"}
                StandInBrowser(link, ran)
            Next
            Try
                Drive(Sub() Call New HomePage().ShowDialog(),
                      AddressOf Loaded,
                      Function()
                          Trigger(Home().OpenLink0, "OnClick")
                          Trigger(Home().OpenLink1, "OnClick")
                          Trigger(Home().OpenLink2, "OnClick")
                          Return True
                      End Function,
                      Function() IO.File.Exists(ran),
                      Function()
                          ' Each script writes its own path, so one line ending in link/5 means
                          ' only the http link was run.
                          Assert.EndsWith("localhost:8765/link/5", Assert.Single(IO.File.ReadAllLines(ran)))
                          Return True
                      End Function)
            Finally
                ' The scripts were made under the working directory, in folders named after the
                ' schemes.
                IO.Directory.Delete("http:", True)
                IO.Directory.Delete("ftp:", True)
            End Try
        End Using
    End Sub

    ' Mono runs a URL given to Process.Start as a program where one is found at that path.
    Private Shared Sub StandInBrowser(link As String, ran As String)
        ' Waiting for chmod makes the script executable before any click can run it.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(link))
        IO.File.WriteAllText(link, "#!/bin/sh" & vbLf & "echo ""$0"" >> '" & ran & "'" & vbLf)
        Process.Start("chmod", "+x " & link).WaitForExit()
    End Sub
End Class
