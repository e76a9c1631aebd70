Public Class DeLijnen

    Private Sub DeLijnen_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim g = e.Graphics
        f = 1
        gn = 80
        Xoorsprong = ClientSize.Width / 2
        Yoorsprong = ClientSize.Height / 2

        ' Hour lines, from winter to summer, so that the number stands at the summer end.
        For Uur = 0 To 23
            Dim Vorig As PointF? = Nothing, Laatste As PointF? = Nothing
            For Declinatie = -23.44 To 23.44 Step 0.25
                Vorig = Punt(g, Pens.Black, (12 - Uur) * 15, Declinatie * Math.Sign(phi), Vorig)
                If Vorig.HasValue Then Laatste = Vorig
            Next
            If Laatste.HasValue Then g.DrawString(Uur, Font, Brushes.Black, Laatste.Value)
        Next

        ' Date lines: the solstices and the equinoxes.
        For Each Declinatie In {-23.44, 0, 23.44}
            Dim Vorig As PointF? = Nothing
            For Graad = -180 To 180 Step 0.5
                Vorig = Punt(g, Pens.Blue, Graad, Declinatie, Vorig)
            Next
        Next

        ' The foot of the pin, and the pin's height.
        g.FillEllipse(Brushes.Red, CSng(Xoorsprong - 3), CSng(Yoorsprong - 3), 6, 6)
        g.DrawString("Hoogte pen: " & f * gn & " pixels", Font, Brushes.Red, Xoorsprong + 5, Yoorsprong + 5)
    End Sub

    ' Computes the shadow point for hour angle and declination in degrees and draws the line to it
    ' from the previous one; Nothing where the sun is below the dial or the point leaves the window.
    Private Function Punt(g As Graphics, Pen As Pen, Graad As Double, Declinatie As Double, Vorig As PointF?) As PointF?
        Uurhoek = GradToRad(Graad)
        decl = GradToRad(Declinatie)
        TotaleOmzetting()
        Omzettingxy()
        If z3 <= 0 OrElse Not New RectangleF(PointF.Empty, ClientSize).Contains(x, y) Then Return Nothing
        Dim Nieuw = New PointF(x, y)
        If Vorig.HasValue Then g.DrawLine(Pen, Vorig.Value, Nieuw)
        Return Nieuw
    End Function
End Class
