' One class, so that the tests, which share the program's values and the screen, run one by one.
Public Class ZonnewijzerKompasTests

    <Fact>
    Public Sub StartOpentHoofdvensterMetVerklaringEnAmersfoort()
        Using Hoofd = New Global.ZonnewijzerKompas.ZonnewijzerKompas
            Hoofd.Show()
            Assert.StartsWith("Dit programma", Hoofd.lblVerklaringProgramma.Text)
            ' After Show, the shared latitude is Amersfoort's 52.156 degrees, compared in radians
            ' to 12 decimal places.
            Assert.Equal(52.156 * Math.PI / 180, phi, 12)
        End Using
    End Sub

    <Fact>
    Public Sub BreedteInvoerZuidelijkEnLeeg()
        Using Hoofd = New Global.ZonnewijzerKompas.ZonnewijzerKompas
            Hoofd.txtBreedte.Text = "-33.9"
            ' Only the text is changed and the form is never shown, yet phi follows it, with
            ' southern latitudes negative.
            Assert.Equal(-33.9 * Math.PI / 180, phi, 12)
            Hoofd.txtBreedte.Text = ""
            ' An empty latitude box is expected to give 0.0001 degrees rather than exactly zero.
            Assert.Equal(0.0001 * Math.PI / 180, phi, 12)
        End Using
    End Sub

    <Fact>
    Public Sub ExitSluitHetVenster()
        Dim Hoofd = New Global.ZonnewijzerKompas.ZonnewijzerKompas
        Hoofd.Show()
        Hoofd.btnExit.PerformClick()
        ' The click must dispose the form, which closing a form shown with Show does.
        Assert.True(Hoofd.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutToontTitelEnVersieEnOKSluit()
        Using Hoofd = New Global.ZonnewijzerKompas.ZonnewijzerKompas
            Hoofd.Show()
            Hoofd.btnAbout.PerformClick()
            ' The About box is looked up among the open forms, so the click must not block. Single
            ' fails if there is none or more than one.
            Dim About = Application.OpenForms.OfType(Of AboutBox1).Single
            Assert.Equal("ZonnewijzerKompas", About.lblTitel.Text)
            Assert.Contains("1.0.0", About.lblVersie.Text)
            About.btnOK.PerformClick()
            Assert.True(About.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub TransformatiesGevenDeControlewaarde()
        phi = GradToRad(52.156)
        decl = 0
        Uurhoek = GradToRad(45)
        f = 1
        gn = 1
        TotaleOmzetting()
        ' These are the reference values for a 45 degree hour angle at the equinox with pin height
        ' 1, checked to two decimals.
        Assert.Equal(1.63, x4, 2)
        Assert.Equal(1.287, y4, 2)
    End Sub

    <Fact>
    Public Sub TekeningZetNegenUurRechtsVanDeVoet()
        Using Hoofd = New Global.ZonnewijzerKompas.ZonnewijzerKompas, Tekening = New DeLijnen
            Using Beeld = New Bitmap(Tekening.ClientSize.Width, Tekening.ClientSize.Height)
                ' Drawing to the bitmap raises Paint, which sets Xoorsprong and Yoorsprong for the
                ' checks below.
                Tekening.DrawToBitmap(Beeld, New Rectangle(Point.Empty, Beeld.Size))
                ' The 9:00 equinox point: 1.630 and 1.287 times the pin height of 80 pixels from the foot.
                Assert.True(Getekend(Beeld, Xoorsprong + 130, Yoorsprong + 103))
                ' The mirror point on the other side of the foot must stay blank.
                Assert.False(Getekend(Beeld, Xoorsprong - 130, Yoorsprong - 103))
                ' Below the winter end of the noon line, where the sun below the dial would put midnight.
                Assert.False(Getekend(Beeld, Xoorsprong + 5, Yoorsprong + 318))
            End Using
        End Using
    End Sub

    Private Function Getekend(Beeld As Bitmap, Px As Integer, Py As Integer) As Boolean
        For Dx = -2 To 2
            For Dy = -2 To 2
                ' Any non-white pixel in the 5 by 5 square around the point counts as drawn, which
                ' allows for rounding of the lines.
                If Beeld.GetPixel(Px + Dx, Py + Dy).ToArgb <> Color.White.ToArgb Then Return True
            Next
        Next
        Return False
    End Function
End Class
