''' <summary>
''' Shear strength for the "3PL" built-up girder and the "IR"/"IS" rolled shapes; any other Forma
''' leaves every ByRef result as passed in.
''' </summary>
Public Class AISC_2016Cortante
    Const E = 2040000 '[kg/cm2] C
    Sub Cortante(ByVal Sec As Seccion, ByVal Atiesador As Boolean, ByVal at As Double, ByRef VnConAtiesador As Double, ByRef VnSinAtiesador As Double, ByRef VnTension As Double, ByRef VrConAtiesador As Double, ByRef VrSinAtiesador As Double, ByRef VrTension As Double, ByRef Tension As Boolean, ByRef Cv1 As Double, ByRef Cv2 As Double, ByRef kv As Double)
        Dim Forma As String
        Dim Fy As Double
        Dim Area As Double
        Dim b As Double
        Dim tp As Double
        Dim d As Double
        Dim h As Double
        Dim ta As Double
        Dim LamP As Double
        Dim LamA As Double
        Dim Aw As Double
        With Sec
            Forma = .Forma
            Fy = .Fy
            Area = .Area
            b = .b
            tp = .tp
            d = .d
            h = .h
            ta = .ta
            LamP = .LamP
            LamA = .LamA
            ' Web area uses the clear height h, not the full depth d.
            Aw = h * ta
        End With
        Select Case Forma
            Case "3PL"
                'Cv1
                If Atiesador = True Then
                    ' Past at/h = 3 the stiffener no longer counts and kv falls to 5.34; at/h = 1
                    ' gives kv = 10, at/h = 2 gives 6.25.
                    If at / h > 3 Then
                        kv = 5.34
                    Else
                        kv = 5 + 5 / ((at / h) ^ 2)
                    End If
                    ' With kv = 5.34 and Fy = 2530 the limit is 1.1 * (5.34 * 806.3)^0.5, about
                    ' 72.
                    If LamA <= 1.1 * (kv * E / Fy) ^ 0.5 Then
                        Cv1 = 1
                    Else
                        Cv1 = (1.1 * (kv * E / Fy) ^ 0.5) / LamA
                    End If
                    VnConAtiesador = 0.6 * Fy * Aw * Cv1
                    VrConAtiesador = 0.9 * VnConAtiesador
                    VnSinAtiesador = 0.6 * Fy * Aw * Math.Min(1, (1.1 * (5.34 * E / Fy) ^ 0.5) / LamA)
                    VrSinAtiesador = 0.9 * VnSinAtiesador
                Else
                    kv = 5.34
                    If LamA <= 1.1 * (kv * E / Fy) ^ 0.5 Then
                        Cv1 = 1
                    Else
                        Cv1 = (1.1 * (kv * E / Fy) ^ 0.5) / LamA
                    End If
                    VnSinAtiesador = 0.6 * Fy * Aw * Cv1                               'Cv1 depende de si tiene atiesador
                    VrSinAtiesador = 0.9 * VnSinAtiesador                               'Cv1 depende de si tiene atiesador
                End If
                'Cv2
                If at / h <= 3 Then
                    If LamA <= 1.1 * (kv * E / Fy) ^ 0.5 Then                   'kv depende de si tiene atiesador
                        Cv2 = 1
                        VnConAtiesador = 0.6 * Fy * Aw * Cv2                               'Es lo mismo que lo anterior
                        VrConAtiesador = 0.9 * VnConAtiesador
                    Else
                        ' Tension field only for a web with stiffeners.
                        Tension = Atiesador       'Variable booleana usada para inferir si se va a factorizar el resultado final 'Cv2 depende de kv que depende de si tiene atiesador
                        If LamA <= 1.37 * (E * kv / Fy) ^ 0.5 Then
                            Cv2 = 1.1 * (kv * E / Fy) ^ 0.5 / LamA
                        Else
                            Cv2 = (E * 1.51 * kv) / (Fy * LamA ^ 2)
                        End If         'kv depende de sin tiene atiesador
                    End If
                    ' When both ratios are small the denominator leaves out the at/h term.
                    If Aw / (b * tp) <= 2.5 And h / b <= 6 Then
                        VnTension = 0.6 * Fy * Aw * (Cv2 + (1 - Cv2) / (1.15 * (1 + (at / h) ^ 2) ^ 0.5))
                    Else
                        VnTension = 0.6 * Fy * Aw * (Cv2 + (1 - Cv2) / (1.15 * (at / h + (1 + (at / h) ^ 2) ^ 0.5)))
                    End If
                    VrTension = 0.9 * VnTension
                End If
            Case "IR", "IS"
                ' The stockier web takes Cv1 = 1 and a resistance factor of 1.0; a slenderer one
                ' takes Cv1 for kv = 5.34, as the unstiffened 3PL web does, and 0.9.
                If LamA <= 2.24 * (E / Fy) ^ 0.5 Then
                    VnSinAtiesador = 0.6 * Fy * Aw
                    VrSinAtiesador = VnSinAtiesador
                Else
                    VnSinAtiesador = 0.6 * Fy * Aw * Math.Min(1, (1.1 * (5.34 * E / Fy) ^ 0.5) / LamA)
                    VrSinAtiesador = 0.9 * VnSinAtiesador      'solo se usa cuando no hay atiesadores
                End If
                ' Rolled shapes have no stiffened case, so the stiffened resistance mirrors the
                ' unstiffened one.
                VrConAtiesador = VrSinAtiesador
                Tension = False        'Variable booleana usada para inferir si se va a factorizar el resultado final
        End Select
    End Sub
End Class
