Public Class HomePage

    Private Sub HomePage_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Lets the DoWork handlers below read the IDs and the index from worker threads; without it
        ' those reads throw when running under the debugger. They only download: the controls are
        ' filled in the RunWorkerCompleted handlers on this form's thread, since Mono's Windows
        ' Forms hangs or crashes on control writes from a worker thread.
        Control.CheckForIllegalCrossThreadCalls = False
        LoadGate.RunWorkerAsync()
    End Sub
    Private Sub HomePage_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        HomePanel.Left = (Me.Width - HomePanel.Width) / 2
    End Sub
    Private Sub SendNewFrm_Click(sender As System.Object, e As System.EventArgs) Handles SendNewFrm.Click
        SendNewTopics.ShowDialog()
    End Sub
    Private Sub LoadGate_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles LoadGate.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(ConfigurationManager.AppSettings("GateUrl"))
    End Sub

    Private Sub LoadGate_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles LoadGate.RunWorkerCompleted
        ' Any failure in the download (e.Result then throws) or the ID setup jumps to the end, so
        ' no article worker is started and the panels stay empty.
        On Error GoTo L0
        Dim Delim() = {vbCrLf}
        Dim data As String
        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        For Each line As String In lines
            GateList.Items.Add(line)
        Next
        ' Each line of the index is the URL of one article file, the newest last, so the last
        ' index is the newest article. For example, 10 lines give 9, and the slots get IDs 9 down
        ' to 4.
        GateCount.Text = GateList.Items.Count - 1 ' Select The Last Article Gate           
        ID0.Text = GateCount.Text ' Perform ID for the Latest Articles
        ' The IDs live as text; each subtraction converts the text to a number and the result back
        ' to text.
        ID1.Text = GateCount.Text - 1
        ID2.Text = GateCount.Text - 2
        ID3.Text = GateCount.Text - 3
        ID4.Text = GateCount.Text - 4
        ID5.Text = GateCount.Text - 5
        Load0.RunWorkerAsync() 'Load the Latest Articles 
        Load1.RunWorkerAsync()
        Load2.RunWorkerAsync()
        Load3.RunWorkerAsync()
        Load4.RunWorkerAsync()
        Load5.RunWorkerAsync()

L0:
    End Sub


    ''' <summary>
    ''' Slot 0 holds the newest article of the page. Load1 to Load5 repeat this for the next older
    ''' IDs.
    ''' </summary>
    Private Sub Load0_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Load0.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(GateList.Items(ID0.Text)) ' Download Items from url
    End Sub

    Private Sub Load0_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Load0.RunWorkerCompleted
        If Restarted(Load0) Then Exit Sub
        On Error Resume Next

        ' A negative ID means there is no article for this slot, for example on the last page or
        ' when there are fewer than six articles. With 4 index lines, slots 4 and 5 get -1 and -2
        ' and are hidden.
        If ID0.Text < 0 Then
            Me.Panel0.Visible = False
            Exit Sub
        End If

        Me.Panel0.Visible = True
        Dim Delim() = {vbCrLf}
        Dim data As String
        ' Article file lines: 0 title, 1 picture URL, 2 notes, 3 article link. Under Resume Next a
        ' failing step is skipped, so a failed download (e.Result then throws) or a short file
        ' leaves the title, notes or picture that it lacks empty.
        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        ListBox0.Items.Clear()
        Titel0.Text = ""
        Notes0.Text = ""
        Photo0.Image = Nothing
        For Each line As String In lines
            ListBox0.Items.Add(line)
        Next

        Titel0.Text = ListBox0.Items(0)     ' Attach the title to the box
        Notes0.Text = ListBox0.Items(2)     ' Attach the Notes to the box
        Photo0.SizeMode = PictureBoxSizeMode.Zoom
        Photo0.WaitOnLoad = False
        ' Loads the picture without blocking the form; the image appears when its own download
        ' finishes.
        Photo0.LoadAsync(ListBox0.Items(1))     ' Attach the Link Photo to the box

    End Sub

    Private Sub Load1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Load1.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(GateList.Items(ID1.Text)) ' Download Items from url
    End Sub

    Private Sub Load1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Load1.RunWorkerCompleted
        If Restarted(Load1) Then Exit Sub
        On Error Resume Next

        If ID1.Text < 0 Then
            Me.Panel1.Visible = False
            Exit Sub
        End If
        Me.Panel1.Visible = True
        Dim Delim() = {vbCrLf}
        Dim data As String
        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        ListBox1.Items.Clear()
        Titel1.Text = ""
        Notes1.Text = ""
        Photo1.Image = Nothing
        For Each line As String In lines
            ListBox1.Items.Add(line)
        Next

        Titel1.Text = ListBox1.Items(0)     ' Attach the title to the box
        Notes1.Text = ListBox1.Items(2)     ' Attach the Notes to the box
        Photo1.SizeMode = PictureBoxSizeMode.Zoom
        Photo1.WaitOnLoad = False
        Photo1.LoadAsync(ListBox1.Items(1))     ' Attach the Link Photo to the box

    End Sub

    Private Sub Load2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Load2.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(GateList.Items(ID2.Text)) ' Download Items from url
    End Sub

    Private Sub Load2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Load2.RunWorkerCompleted
        If Restarted(Load2) Then Exit Sub
        On Error Resume Next

        If ID2.Text < 0 Then
            Me.Panel2.Visible = False
            Exit Sub
        End If
        Me.Panel2.Visible = True
        Dim Delim() = {vbCrLf}
        Dim data As String
        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        ListBox2.Items.Clear()
        Titel2.Text = ""
        Notes2.Text = ""
        Photo2.Image = Nothing
        For Each line As String In lines
            ListBox2.Items.Add(line)
        Next

        Titel2.Text = ListBox2.Items(0)     ' Attach the title to the box
        Notes2.Text = ListBox2.Items(2)     ' Attach the Notes to the box
        Photo2.SizeMode = PictureBoxSizeMode.Zoom
        Photo2.WaitOnLoad = False
        Photo2.LoadAsync(ListBox2.Items(1))     ' Attach the Link Photo to the box

    End Sub

    Private Sub Load3_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Load3.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(GateList.Items(ID3.Text)) ' Download Items from url
    End Sub

    Private Sub Load3_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Load3.RunWorkerCompleted
        If Restarted(Load3) Then Exit Sub
        On Error Resume Next

        If ID3.Text < 0 Then
            Me.Panel3.Visible = False
            Exit Sub
        End If
        Me.Panel3.Visible = True
        Dim Delim() = {vbCrLf}
        Dim data As String

        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        ListBox3.Items.Clear()
        Titel3.Text = ""
        Notes3.Text = ""
        Photo3.Image = Nothing
        For Each line As String In lines
            ListBox3.Items.Add(line)
        Next
        Titel3.Text = ListBox3.Items(0)     ' Attach the title to the box
        Notes3.Text = ListBox3.Items(2)     ' Attach the Notes to the box
        Photo3.SizeMode = PictureBoxSizeMode.Zoom
        Photo3.WaitOnLoad = False
        Photo3.LoadAsync(ListBox3.Items(1))     ' Attach the Link Photo to the box

    End Sub

    Private Sub Load4_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Load4.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(GateList.Items(ID4.Text)) ' Download Items from url
    End Sub

    Private Sub Load4_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Load4.RunWorkerCompleted
        If Restarted(Load4) Then Exit Sub
        On Error Resume Next

        If ID4.Text < 0 Then
            Me.Panel4.Visible = False
            Exit Sub
        End If
        Me.Panel4.Visible = True
        Dim Delim() = {vbCrLf}
        Dim data As String
        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        ListBox4.Items.Clear()
        Titel4.Text = ""
        Notes4.Text = ""
        Photo4.Image = Nothing
        For Each line As String In lines
            ListBox4.Items.Add(line)
        Next

        Titel4.Text = ListBox4.Items(0)     ' Attach the title to the box
        Notes4.Text = ListBox4.Items(2)     ' Attach the Notes to the box
        Photo4.SizeMode = PictureBoxSizeMode.Zoom
        Photo4.WaitOnLoad = False
        Photo4.LoadAsync(ListBox4.Items(1))     ' Attach the Link Photo to the box

    End Sub

    Private Sub Load5_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Load5.DoWork
        Dim client As New System.Net.WebClient()
        e.Result = client.DownloadString(GateList.Items(ID5.Text)) ' Download Items from url
    End Sub

    Private Sub Load5_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Load5.RunWorkerCompleted
        If Restarted(Load5) Then Exit Sub
        On Error Resume Next

        If ID5.Text < 0 Then
            Me.Panel5.Visible = False
            Exit Sub
        End If
        Me.Panel5.Visible = True
        Dim Delim() = {vbCrLf}
        Dim data As String
        data = e.Result
        Dim lines() = data.Split(Delim, StringSplitOptions.None)
        ListBox5.Items.Clear()
        Titel5.Text = ""
        Notes5.Text = ""
        Photo5.Image = Nothing
        For Each line As String In lines
            ListBox5.Items.Add(line)
        Next

        Titel5.Text = ListBox5.Items(0)     ' Attach the title to the box
        Notes5.Text = ListBox5.Items(2)     ' Attach the Notes to the box
        Photo5.SizeMode = PictureBoxSizeMode.Zoom
        Photo5.WaitOnLoad = False
        Photo5.LoadAsync(ListBox5.Items(1))     ' Attach the Link Photo to the box

    End Sub


    ''' <summary>
    ''' Only absolute http or https URLs are opened; anything else is ignored without a message.
    ''' </summary>
    Private Sub OpenArticleLink(ByVal link As Object)
        Dim target As Uri = Nothing
        If Uri.TryCreate(Convert.ToString(link), UriKind.Absolute, target) AndAlso
            (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(target.AbsoluteUri)
        End If
    End Sub

    Private Sub OpenLink0_Click(sender As System.Object, e As System.EventArgs) Handles OpenLink0.Click
        ' If the article file had fewer than four lines, Items(3) throws and the click does
        ' nothing.
        On Error Resume Next
        OpenArticleLink(ListBox0.Items(3))
    End Sub

    Private Sub OpenLink1_Click(sender As System.Object, e As System.EventArgs) Handles OpenLink1.Click
        On Error Resume Next
        OpenArticleLink(ListBox1.Items(3))
    End Sub

    Private Sub OpenLink2_Click(sender As System.Object, e As System.EventArgs) Handles OpenLink2.Click
        On Error Resume Next
        OpenArticleLink(ListBox2.Items(3))
    End Sub

    Private Sub OpenLink3_Click(sender As System.Object, e As System.EventArgs) Handles OpenLink3.Click
        On Error Resume Next
        OpenArticleLink(ListBox3.Items(3))
    End Sub

    Private Sub OpenLink4_Click(sender As System.Object, e As System.EventArgs) Handles OpenLink4.Click
        On Error Resume Next
        OpenArticleLink(ListBox4.Items(3))
    End Sub

    Private Sub OpenLink5_Click(sender As System.Object, e As System.EventArgs) Handles OpenLink5.Click
        On Error Resume Next
        OpenArticleLink(ListBox5.Items(3))
    End Sub

    ' Workers that a page button found still downloading for the previous IDs.
    Private Rerun As New List(Of System.ComponentModel.BackgroundWorker)

    Private Sub StartLoad(worker As System.ComponentModel.BackgroundWorker)
        If Not worker.IsBusy Then
            worker.RunWorkerAsync()
        ElseIf Not Rerun.Contains(worker) Then
            Rerun.Add(worker)
        End If
    End Sub

    ' Drops a result that was downloaded for the previous IDs, and downloads the slot again.
    Private Function Restarted(worker As System.ComponentModel.BackgroundWorker) As Boolean
        If Not Rerun.Remove(worker) Then Return False
        worker.RunWorkerAsync()
        Return True
    End Function

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        ' Moves to older articles. It stops once ID5 is 0 or below, because the oldest index
        ' entry, 0, is already on this page. Example: 9..4 becomes 3..-2, and then a further click
        ' is refused.
        If ID5.Text = 0 Or ID5.Text < 0 Then
            Exit Sub
        End If

        ID0.Text = ID0.Text - 6
        ID1.Text = ID1.Text - 6
        ID2.Text = ID2.Text - 6
        ID3.Text = ID3.Text - 6
        ID4.Text = ID4.Text - 6
        ID5.Text = ID5.Text - 6

        ' A worker that is still busy from the last load runs again once it finishes.
        StartLoad(Load0) 'Load the Latest Articles
        StartLoad(Load1)
        StartLoad(Load2)
        StartLoad(Load3)
        StartLoad(Load4)
        StartLoad(Load5)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' Text comparison; ID0 equals GateCount only on the first page, which holds the newest
        ' articles.
        If ID0.Text = GateCount.Text Then
            Exit Sub
        End If
        ' Moves back to newer articles, the reverse of Button2.
        ID0.Text = ID0.Text + 6
        ID1.Text = ID1.Text + 6
        ID2.Text = ID2.Text + 6
        ID3.Text = ID3.Text + 6
        ID4.Text = ID4.Text + 6
        ID5.Text = ID5.Text + 6

        StartLoad(Load0) 'Load the Latest Articles
        StartLoad(Load1)
        StartLoad(Load2)
        StartLoad(Load3)
        StartLoad(Load4)
        StartLoad(Load5)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.facebook.com/ExamplePage/")
    End Sub

    Private Sub Abouttab_Click(sender As System.Object, e As System.EventArgs) Handles Abouttab.Click
        AboutFrm.ShowDialog()
    End Sub
End Class
