''' <summary>
''' Shows the title, the version with a "Versie" prefix and the description from the application
''' info when it loads, and closes on OK.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTitel.Text = My.Application.Info.Title
        lblVersie.Text = "Versie " & My.Application.Info.Version.ToString
        lblOmschrijving.Text = My.Application.Info.Description
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub
End Class
