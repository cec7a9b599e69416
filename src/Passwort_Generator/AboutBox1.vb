' Sealed code part of the about window, whose controls its designer part declares.
Namespace Passwort_Generator
''' <summary>
''' Fills the about window's title, labels and description from the assembly information in
''' My.Application.Info when the form loads, and closes the window when OK is clicked.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = String.Format("Info über {0}", My.Application.Info.Title)
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Close()
    End Sub
End Class
End Namespace
