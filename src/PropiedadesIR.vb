''' <summary>
''' Computes the section properties of a doubly symmetric I-shape made of two flange plates (width
''' b, thickness ep) and one web (depth d, thickness ea). Every result goes back through ByRef
''' parameters, and nothing is kept in the class.
''' </summary>
Public Class PropiedadesIR
    Public Sub Propiedades(ByVal b As Double, ByVal ep As Double, ByVal d As Double, ByVal ea As Double, ByRef A As Double, ByRef Peso As Double, ByRef h As Double, ByRef h1 As Double, ByRef Ix As Double, ByRef Zx As Double, ByRef Sx As Double, ByRef Rx As Double, _
                           ByRef Iy As Double, ByRef Zy As Double, ByRef Sy As Double, ByRef Ry As Double, ByRef J As Double, ByRef Ca As Double, ByRef LamP As Double, ByRef LamA As Double, ByRef Nombre As String)
        ' h1 is the distance between flange mid-thicknesses and h is the clear web height; for
        ' d=30 and ep=1, h1=29 and h=28.
        h1 = d - ep
        h = d - 2 * ep
        A = 2 * b * ep + (d - 2 * ep) * ea

        ' Each flange's inertia about its own axis is left out, so only its parallel-axis term is
        ' counted.
        Ix = 2 * b * ep * ((h1 / 2) ^ 2) + (ea * (h ^ 3) / 12)
        Sx = Ix / (d / 2)
        Iy = 2 * (ep * (b ^ 3) / 12) + h * (ea ^ 3) / 12
        Sy = Iy / (b / 2)
        Rx = Math.Sqrt(Ix / A)
        Ry = Math.Sqrt(Iy / A)
        Zx = b * ep * h1 + (h ^ 2) * ea / 4
        Zy = (ep * (b ^ 2) / 2) + ((ea ^ 2) * (d - 2 * ep) / 4)
        Ca = Iy * (h1 ^ 2) / 4
        J = 2 * ((ep ^ 3) * b / 3) + ((ea ^ 3) * h / 3)
        ' LamP is the half-flange width over the flange thickness, and LamA is the web height over
        ' the web thickness.
        LamP = (b / (2 * ep))
        LamA = (h / ea)
        Peso = A * 0.78421
        Nombre = "3PL " & d * 10 & " x " & Format(Peso, "##,##0.00")


    End Sub
End Class
