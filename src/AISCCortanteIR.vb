''' <summary>
''' Computes the nominal and design shear strength of the web for built-up plate sections ("3PL")
''' and for "IR" and "IS" sections, reading the section data from a Seccion and returning results
''' through ByRef arguments. Cortante chooses the plate buckling coefficient kv and passes it, with
''' the web slenderness LamA and Fy, to CoeficienteCv. It then scales 0.6·Fy·Aw by the returned Cv
''' and applies 0.9 for design values. For 3PL it also evaluates the stiffened web at spacing at and
''' decides whether tension-field action counts.
''' </summary>
Public Class AISCCortanteIR
    Const E = 2040000
    Sub Cortante(ByVal Sec As Seccion, ByVal Atiesador As Boolean, ByVal at As Double, ByRef VnConAtiesador As Double, ByRef VnSinAtiesador As Double, ByRef VnTension As Double, ByRef VrConAtiesador As Double, ByRef VrSinAtiesador As Double, ByRef VrTension As Double, ByRef Tension As Boolean, ByRef Cv As Double, ByRef kv As Double)

        Dim Forma As String
        Dim Fy, Ag, bfs, tf, d, h, tw, LamP, LamA, Aw As Double

        With Sec
            Forma = .Forma
            Fy = .Fy
            Ag = .Area
            bfs = .b
            tf = .tp
            d = .d
            h = .h
            tw = .ta
            LamP = .LamP
            LamA = .LamA
            ' Aw is the web area h·tw alone; the flanges add nothing to the shear area.
            Aw = h * tw
        End With

        Select Case Forma
            Case "3PL"

                '****************Sin atiesadores o rigidizantes (voladizo)****************
                kv = 5
                ' kv = 5 is the coefficient for a web with no stiffeners.
                Cv = CoeficienteCv(kv, LamA, Fy)

                VnSinAtiesador = 0.6 * Fy * Aw * Cv
                VrSinAtiesador = 0.9 * VnSinAtiesador

                '***************Con atiesadores o rigidizantes*****************************
                If Atiesador Then

                    ' Spacing above 3h, or above (260/LamA)²·h, counts as unstiffened, so kv stays
                    ' 5; closer spacing raises kv, e.g. at/h = 1 gives kv = 5 + 5/1 = 10.
                    If at / h > 3 Or at / h > (260 / LamA) ^ 2 Then
                        kv = 5
                    Else
                        kv = 5 + (5 / (at / h) ^ 2)
                    End If

                    Cv = CoeficienteCv(kv, LamA, Fy)

                    VnConAtiesador = 0.6 * Fy * Aw * Cv
                    VrConAtiesador = 0.9 * VnConAtiesador
                End If

                '*************************Revision acción de Tension en el campo de Tension*******************************
                If Atiesador Then
                    ' Tension field counts only if a spacing is given, at/h is inside both limits,
                    ' Aw is at most 2.5 times one flange area bfs·tf, and h/bfs is at most 6.
                    If at = 0 Or at / h > 3 Or at / h > (260 / LamA) ^ 2 _
                        Or (Aw / (bfs * tf)) > 2.5 Or h / bfs > 6 Then
                        Tension = False
                    Else
                        Tension = True
                        ' VnTension is computed only when the web leaves the yield range (Cv below
                        ' 1); otherwise VnTension and VrTension keep their incoming values.
                        If LamA > 1.1 * Math.Sqrt(kv * E / Fy) Then
                            ' Adds the post-buckling share to Cv; with Cv = 0.5 and at/h = 1 the
                            ' bracket is 0.5 + 0.5/(1.15·1.414) ≈ 0.807.
                            VnTension = 0.6 * Fy * Aw * (Cv + (1 - Cv) / (1.15 * Math.Sqrt(1 + (at / h) ^ 2)))
                            VrTension = 0.9 * VnTension
                        End If
                    End If
                End If


                '**********************Vigas de Patín Ancho y Sección I Simple******************************
            Case "IR", "IS"

                ' F43 tabla E1.1
                If LamA <= 2.24 * Math.Sqrt(E / Fy) Then
                    ' Webs up to 2.24·√(E/Fy) yield fully with Cv = 1, and the design value equals
                    ' the nominal one without the 0.9 factor.
                    VnSinAtiesador = 0.6 * Fy * Aw
                    VrSinAtiesador = VnSinAtiesador
                Else
                    kv = 5
                    Cv = CoeficienteCv(kv, LamA, Fy)
                    VnSinAtiesador = 0.6 * Fy * Aw * Cv
                    VrSinAtiesador = 0.9 * VnSinAtiesador
                End If
                ' For IR and IS the stiffened result is the unstiffened one, and tension field is
                ' never counted.
                VrConAtiesador = VrSinAtiesador
                Tension = False
        End Select
    End Sub

    ''' <summary>
    ''' Web shear coefficient Cv: 1 in the yield range, falling as 1/LamA in the inelastic range
    ''' and as 1/LamA^2 in the elastic range.
    ''' </summary>
    Private Function CoeficienteCv(ByVal kv As Double, ByVal LamA As Double, ByVal Fy As Double) As Double
        ' With Fy = 2530 and kv = 5 the limits are about 69.8 and 87.0, so LamA = 60 gives 1, LamA
        ' = 80 gives 69.8/80 ≈ 0.87 and LamA = 100 gives about 0.61.
        If LamA <= 1.1 * Math.Sqrt(kv * E / Fy) Then
            Return 1
        ElseIf LamA <= 1.37 * Math.Sqrt(E * kv / Fy) Then
            Return (1.1 * Math.Sqrt(kv * E / Fy)) / LamA
        Else
            Return 1.51 * E * kv / (Fy * LamA ^ 2)
        End If
    End Function
End Class
