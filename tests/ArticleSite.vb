' A made-up article site on loopback for the tests: the index and the article files that
' HomePage downloads, and a picture, at the address that GateUrl names in the tests' App.config.
Public Class ArticleSite
    Implements IDisposable

    Public Const Root = "http://localhost:8765/"
    Public ReadOnly Files As New Dictionary(Of String, Byte())
    ' Milliseconds that each answer waits, one request after the other, like a slow connection.
    Public Delay As Integer
    Private ReadOnly listener As New Net.HttpListener

    Public Sub New(articles As Integer)
        Dim index As New List(Of String)
        For i = 0 To articles - 1
            Files("a" & i & ".txt") = Article("Title " & i, Root & "p.png", "Notes " & i, Root & "link/" & i)
            index.Add(Root & "a" & i & ".txt")
        Next
        Files("Gate.txt") = Text.Encoding.UTF8.GetBytes(String.Join(vbCrLf, index))
        Using picture As New Bitmap(8, 8), stream As New IO.MemoryStream
            picture.Save(stream, Imaging.ImageFormat.Png)
            Files("p.png") = stream.ToArray()
        End Using
        listener.Prefixes.Add(Root)
        listener.Start()
        Call New Thread(AddressOf Serve) With {.IsBackground = True}.Start()
    End Sub

    Public Shared Function Article(ParamArray lines() As String) As Byte()
        Return Text.Encoding.UTF8.GetBytes(String.Join(vbCrLf, lines))
    End Function

    Private Sub Serve()
        Try
            Do
                Dim context = listener.GetContext()
                Thread.Sleep(Delay)
                Dim body As Byte() = Nothing
                If Files.TryGetValue(context.Request.Url.AbsolutePath.TrimStart("/"c), body) Then
                    context.Response.OutputStream.Write(body, 0, body.Length)
                Else
                    context.Response.StatusCode = 404
                End If
                context.Response.Close()
            Loop
        Catch ex As Exception
            ' The listener was closed.
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class
