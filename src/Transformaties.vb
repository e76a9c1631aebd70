''' <summary>
''' Turns a sun direction, given by Uurhoek and decl, into a point on the dial plane. It does this
''' in five steps that share module-level coordinates, each step reading the previous one: a unit
''' vector, two x-axis tilts and a z-axis turn, then a central projection. TotaleOmzetting runs the
''' steps in order, and Omzettingxy must follow it.
''' </summary>
Module Transformaties

    Public Sub Omzettingx0y0()
        x0 = Math.Sin(Uurhoek) * Math.Cos(decl)
        y0 = Math.Cos(Uurhoek) * Math.Cos(decl)
        z0 = Math.Sin(decl)
    End Sub

    Public Sub Omzettingx1y1()
        ' Tilting by 90° minus latitude about x; at phi = π/2 the angle is zero and the vector is
        ' unchanged.
        Dim w1 = Math.PI / 2 - phi
        x1 = x0
        y1 = y0 * Math.Cos(w1) - z0 * Math.Sin(w1)
        z1 = y0 * Math.Sin(w1) + z0 * Math.Cos(w1)
    End Sub

    Public Sub Omzettingx2y2()
        Dim w2 = draaiing
        x2 = x1 * Math.Cos(w2) - y1 * Math.Sin(w2)
        y2 = x1 * Math.Sin(w2) + y1 * Math.Cos(w2)
        z2 = z1
    End Sub

    Public Sub Omzettingx3y3()
        ' Sign(phi) reverses the tilt for southern latitudes.
        Dim w3 = Kantel * Math.Sign(phi)
        x3 = x2
        y3 = y2 * Math.Cos(w3) - z2 * Math.Sin(w3)
        z3 = y2 * Math.Sin(w3) + z2 * Math.Cos(w3)
    End Sub

    Public Sub Omzettingx4y4()
        x4 = x3 * f * gn / z3
        y4 = y3 * f * gn / z3
    End Sub

    Public Sub TotaleOmzetting()
        Omzettingx0y0()
        Omzettingx1y1()
        Omzettingx2y2()
        Omzettingx3y3()
        Omzettingx4y4()
    End Sub

    Public Sub Omzettingxy()
        x = Xoorsprong + x4
        y = Yoorsprong + y4
    End Sub

End Module
