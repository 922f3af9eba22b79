''' <summary>
''' Shows the product name and version from the application's assembly info when the form loads; the
''' OK button closes the form.
''' </summary>
Public Class AboutFrm

    Private Sub AboutFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
