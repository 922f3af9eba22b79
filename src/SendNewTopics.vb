' A Windows Forms dialog that collects a topic submission and emails it. On load it fills the
' computer and user name fields. Leaving the image-link field downloads that image into the
' preview box. The send button checks the fields in a fixed order, stopping at the first failure,
' then emails a semicolon-joined body and closes the form only if sending succeeds.
Imports System.Net
Imports System.IO
Imports System.Net.Mail

Public Class SendNewTopics
    ''' <summary>
    ''' Returns Nothing for a blank or whitespace-only link and for any failed download or decode.
    ''' On failure it also shows the error text, so the preview ends up cleared.
    ''' </summary>
    Private Function GetImageFromURL(url As String) As Image
        Dim imageFromURL As Image = Nothing
        Try
            If Not String.IsNullOrWhiteSpace(url) Then
                ' Trimming lets a pasted link with surrounding spaces still resolve.
                Dim webRequest As WebRequest = WebRequest.Create(url.Trim())
                Using webResponse As WebResponse = webRequest.GetResponse()
                    Using stream As Stream = webResponse.GetResponseStream()
                        ' Image.FromStream needs its stream open for the image's lifetime, so it
                        ' is copied into a new Bitmap before both are disposed.
                        Using original As Image = Image.FromStream(stream)
                            imageFromURL = New Bitmap(original)
                        End Using
                    End Using
                End Using
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("An error occurred:{0}{0}{1}", vbCrLf, ex.Message), "Exception Thrown", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return imageFromURL
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each check compares with "" exactly, so a field holding only spaces passes.
        If Title.Text = "" Then
            MsgBox("يجب كتابة عنوان الموضوع اولا", vbInformation + vbOKOnly, "حقل فارغ")
            Exit Sub
        End If
        If photolink.Text = "" Then
            MsgBox("يجب وضع رابط الصورة اولا", MsgBoxStyle.OkOnly + vbInformation, "حقل فارغ")
            Exit Sub
        End If

        If dlink.Text = "" Then
            MsgBox("يجب كتابة رابط الموضوع اولا", MsgBoxStyle.OkOnly + vbInformation, "حقل فارغ")
            Exit Sub
        End If
        If notes.Text = "" Then
            MsgBox("يجب كتابة نص مختصر عن موضوعك اولا", MsgBoxStyle.OkOnly + vbInformation, "حقل فارغ")
            Exit Sub
        End If

        ' Len counts characters, so 100 characters pass and 101 stop the send. This is the same
        ' count that Label5 shows while typing.
        If Len(notes.Text) > 100 Then
            MsgBox("يجب الا يزيد شرح الموضوع عن 100 حرف", MsgBoxStyle.OkOnly + vbInformation, "حقل فارغ")
            Exit Sub
        End If
        ' Sending is refused until the terms checkbox is ticked, whether or not the terms dialog
        ' was opened.
        If CheckBox1.Checked = False Then
            MsgBox("يجب قرائة الشروط والموافقة عليها اولا", MsgBoxStyle.OkOnly + vbInformation, "رسالة ادارية")
            Exit Sub

        End If
        Try

            ProgressBar1.Visible = True
            ' Sending blocks this thread, so the progress bar is shown first.
            Application.DoEvents()
            Using smtp As New SmtpClient
                smtp.Host = ConfigurationManager.AppSettings("SmtpHost")
                smtp.Port = 587
                smtp.EnableSsl = True
                ' A send slower than 5000 ms throws and lands in the Catch below. That hides the
                ' progress bar and keeps the form open so the user can retry.
                smtp.Timeout = 5000 '5 seconds
                smtp.Credentials = New Net.NetworkCredential("sender@mail.example", "<SMTP_PASSWORD>")
                Using m As New MailMessage
                    m.To.Add("topics@mail.example")
                    m.From = New MailAddress("sender@mail.example")
                    ' Field order is fixed: title, image link, description, article link, computer
                    ' name, user name, joined by semicolons, so a semicolon in the title or the
                    ' description is sent as a comma.
                    m.Body = Title.Text.Replace(";", ",") & ";" & photolink.Text & ";" & notes.Text.Replace(";", ",") & ";" & dlink.Text & ";" & PCName.Text & ";" & UserName.Text
                    m.Subject = "NewTopic"
                    smtp.Send(m)
                End Using
            End Using
            ProgressBar1.Visible = False
            MessageBox.Show("تم ارسال مقالك بنجاح يتم المراجعة والعرض  شكرا لك ", "نجاح العملية", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Reached only after Send returns without throwing, so a failed send never discards
            ' the user's input.
            Me.Close()
        Catch ex As Exception
            ProgressBar1.Visible = False
            MessageBox.Show("عفوا لم يتم ارسال مقالك تفحص الانترنت لديك واعد المحاولة لاحقا", "خطأ غير متوقع", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub notes_TextChanged(sender As Object, e As EventArgs) Handles notes.TextChanged
        ' Label5 updates on every keystroke, so the user sees the count before hitting the
        ' 100-character limit.
        Label5.Text = Len(notes.Text)
    End Sub

    Private Sub photolink_Leave(sender As Object, e As EventArgs) Handles photolink.Leave
        ' This runs each time focus leaves the field, so editing the link refetches the image.
        PictureBox1.Image = GetImageFromURL(photolink.Text)
    End Sub

    Private Sub SendNewTopics_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The COM object is created separately for each value, and both fields end up in the email
        ' body.
        PCName.Text = CreateObject("wscript.Network").computername 'returns computer name

        UserName.Text = CreateObject("wscript.Network").UserName 'returns user name

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' ShowDialog blocks until the dialog closes.
        Condition.ShowDialog()
    End Sub
End Class
