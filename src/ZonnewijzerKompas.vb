''' <summary>
''' Form whose handlers close it, open the DeLijnen and about forms, and keep the shared latitude
''' phi in radians from the typed degrees.
''' </summary>
Public Class ZonnewijzerKompas

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub txtBreedte_TextChanged(sender As Object, e As EventArgs) Handles txtBreedte.TextChanged
        ' Val reads only a leading number, so empty or non-numeric text gives 0 rather than an
        ' error.
        phi = Val(txtBreedte.Text)
        If phi < -90 Or phi > 90 Then
            MsgBox("Geografische breedte invoeren tussen -90 en 90")
            txtBreedte.Text = ""
        End If
        ' Nudging zero latitude keeps Math.Sign(phi) in the transformations from being zero.
        If phi = 0 Then phi = 0.0001
        phi = GradToRad(phi)
    End Sub

    Private Sub btnVerder_Click(sender As Object, e As EventArgs) Handles btnVerder.Click
        Dim VerderScherm = New DeLijnen
        VerderScherm.Show()
    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        My.Forms.AboutBox1.Show()
    End Sub
End Class
