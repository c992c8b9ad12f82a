''' <summary>
''' Fills the window's labels and title from the running program's assembly information when the
''' form loads, and closes the form when OK is clicked.
''' </summary>
Public Class infos

    Private Sub infos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Le informazioni vengono dall'assembly del programma.
        Me.Text = "Informazioni su " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Versione " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        LabelDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
