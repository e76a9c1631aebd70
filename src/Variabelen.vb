Module Variabelen

    ' The shared values of Transformaties: the sun's position in each set of axes, the shadow
    ' point on the dial (x4 y4) and in the window (x y), and the settings of the dial.
    Public x0, y0, z0, x1, y1, z1, x2, y2, z2, x3, y3, z3, x4, y4, x, y As Double
    Public Uurhoek, decl, phi, draaiing, Kantel, f, gn, Xoorsprong, Yoorsprong As Double

    Public Function GradToRad(ByVal Graad As Double) As Double
        Return Graad * Math.PI / 180
    End Function

End Module
