''' <summary>
''' Computes the major-axis flexural design strength of an I-shaped section read from Sec. The web
''' slenderness LamA picks one of three paths: a compact web using Mp, a noncompact web scaled by
''' Rpc, or a slender web scaled by Rpg. Each path derives a yielding moment, a lateral-torsional
''' buckling moment from Lb and Cb, and a flange local-buckling moment, each multiplied by 0.9. The
''' smallest nonzero of these becomes Mr. The section class is written back to Sec.TipoFlex, and
''' ByRef outputs not assigned on the chosen path keep the values passed in.
''' </summary>
Public Class AISCFlexionIR
    ''' <summary>
    ''' E is in kg/cm2, so Fy and the section properties must use kg and cm; the moments then come
    ''' out in kg·cm.
    ''' </summary>
    Const E = 2040000 '[kg/cm2] C
    Sub Flexion(ByVal Lb As Double, ByVal Sec As Seccion, ByVal Cb As Double, ByRef TipoSec As Integer, ByRef TipoP As Integer, ByRef TipoA As Integer, ByRef Lp As Double, ByRef Lr As Double, ByRef rt As Double, ByRef rts As Double, ByRef LamP2 As Double, ByRef LamP3 As Double, ByRef LamA2 As Double, ByRef LamA3 As Double, ByRef kc As Double, ByRef Mp As Double, ByRef MnFluencia As Double, ByRef MnLateral As Double, ByRef MnLocal As Double, ByRef Mrp As Double, ByRef Mr As Double, ByRef Mry As Double, ByRef MrLat As Double, ByRef MrLoc As Double, ByRef FcrLateral As Double, ByRef FcrLocal As Double, ByVal Rpc As Double, ByRef Rpg As Double, ByRef aw As Double)
        Dim Forma As String
        Dim Fy As Double
        Dim Area As Double
        Dim b As Double
        Dim tp As Double
        Dim d As Double
        Dim h As Double
        Dim ho As Double
        Dim ta As Double
        Dim Ix As Double
        Dim Zx As Double
        Dim Sx As Double
        Dim Iy As Double
        Dim Zy As Double
        Dim Sy As Double
        Dim rx As Double
        Dim ry As Double
        Dim rz As Double
        Dim Ca As Double
        Dim J As Double
        Dim LamP As Double
        Dim LamA As Double
        With Sec
            Forma = .Forma
            Fy = .Fy
            Area = .Area
            b = .b
            tp = .tp
            d = .d
            h = .h
            ho = .ho
            ta = .ta
            Ix = .Ix
            Zx = .Zx
            Sx = .Sx
            Iy = .Iy
            Zy = .Zy
            Sy = .Sy
            rx = .rx
            ry = .ry
            rz = .rz
            Ca = .Ca
            J = .J
            LamP = .LamP
            LamA = .LamA
        End With
        'Sección compacta I

        LamP2 = 0.38 * (E / Fy) ^ 0.5   'Lambda límite para que sea compacta
        ' Every limit scales with sqrt(E/Fy). For Fy = 2530 that root is about 28.4, giving LamP2
        ' ≈ 10.8, LamP3 ≈ 28.4, LamA2 ≈ 106.8 and LamA3 ≈ 161.9.
        LamP3 = 1 * (E / Fy) ^ 0.5 'Lambda límite para que sea esbelta
        LamA2 = 3.76 * (E / Fy) ^ 0.5
        LamA3 = 5.7 * (E / Fy) ^ 0.5
        ' The flange is class 2 below LamP2, class 3 from LamP2 through LamP3, and class 4 above
        ' LamP3; the web test below uses a strict > at LamA2 instead.
        If LamP > LamP3 Then
            TipoP = 4
        ElseIf LamP >= LamP2 Then
            TipoP = 3
        Else
            TipoP = 2
        End If
        If LamA > LamA3 Then
            TipoA = 4
        ElseIf LamA > LamA2 Then
            TipoA = 3
        Else : TipoA = 2
        End If
        ' The governing class is the larger (worse) of the flange and web classes, and it is
        ' stored in Sec so other code reading Sec sees it.
        If TipoP > TipoA Then
            TipoSec = TipoP
        Else
            TipoSec = TipoA
        End If
        Sec.TipoFlex = TipoSec
        Mp = Fy * Zx
        Dim fL As Double = 0.7 * Fy
        ' kc depends only on h/ta and is clamped to 0.35..0.76. For example, h/ta = 100 gives 0.4,
        ' which is kept, while h/ta = 16 gives 1.0, which is cut to 0.76.
        kc = (4 / (h / ta) ^ 0.5)
        ' aw is the ratio of web area to compression flange area; it feeds rt and Rpg.
        aw = (h * ta) / (b * tp)
        If kc < 0.35 Then
            kc = 0.35
        ElseIf kc > 0.76 Then
            kc = 0.76
        End If
        If LamA <= LamA2 Then
            Lp = 1.76 * ry * (E / Fy) ^ 0.5
            rts = (((Iy * Ca) ^ 0.5) / Sx) ^ 0.5     'Factor r de diseño en el pandeo lateral
            Lr = 1.95 * rts * (E / (0.7 * Fy)) * ((J / (Sx * ho)) + ((J / (Sx * ho)) ^ 2 + 6.76 * (0.7 * Fy / E) ^ 2) ^ 0.5) ^ 0.5
            FcrLateral = ((Cb * Math.PI ^ 2 * E) / ((Lb / rts) ^ 2)) * Math.Sqrt(1 + 0.078 * ((J * 1) / (Sx * ho)) * (Lb / rts) ^ 2)
            If FcrLateral > Fy Then
                FcrLateral = Fy
            End If
            If LamP <= LamP2 Then               'Comparación para sección compacta
                MnFluencia = Mp
                Mrp = 0.9 * MnFluencia
            End If
            ' Below Lp lateral buckling does not reduce the strength, so MnLateral is 0; MrLat is
            ' not assigned here, so the selection at the end sees whatever value was passed in.
            If Lb < Lp Then
                MnLateral = 0
            ElseIf Lb <= Lr Then
                ' This interpolates linearly from Mp at Lp to 0.7·Fy·Sx at Lr and scales by Cb,
                ' capped at Mp. With Mp = 100, 0.7·Fy·Sx = 60, Cb = 1 and Lb midway, the result is
                ' 80.
                MnLateral = Cb * (Mp - (Mp - (0.7 * Fy * Sx)) * ((Lb - Lp) / (Lr - Lp)))
                If MnLateral > Mp Then
                    MnLateral = Mp
                End If
                MrLat = 0.9 * MnLateral
            Else
                MnLateral = FcrLateral * Sx
                If MnLateral > Mp Then
                    MnLateral = Mp
                End If
                MrLat = 0.9 * MnLateral
            End If
            If LamP > LamP2 Then
                If LamP <= LamP3 Then
                    ' This interpolates from Mp at LamP2 down to 0.7·Fy·Sx at LamP3.
                    MnLocal = Mp - ((Mp - 0.7 * Fy * Sx) * ((LamP - LamP2) / (LamP3 - LamP2)))   'Comportamiento inelástico
                    MrLoc = 0.9 * MnLocal
                Else
                    MnLocal = ((0.9 * E * kc) / LamP ^ 2) * Sx     'Comportamiento elástico
                    MrLoc = 0.9 * MnLocal
                End If
            End If
        ElseIf LamA <= LamA3 Then
            ' Sxc holds Fy·Sx, the yield moment, so Mp/Sxc is a dimensionless ratio. Capping Mp
            ' first at 1.6 of that moment keeps Rpc at or below 1.6, and the capped Mp is
            ' returned.
            Dim Sxc As Double = Fy * Sx
            If Mp > 1.6 * Sx * Fy Then
                Mp = 1.6 * Sx * Fy
            End If
            'Sección compacta
            If LamA <= LamA2 Then
                Rpc = (Mp / Sxc)
            Else
                ' Rpc runs from Mp/Sxc at LamA2 to 1 at LamA3. With Mp/Sxc = 1.2 and LamA halfway
                ' between the limits, Rpc is 1.1.
                Rpc = (Mp / Sxc - (Mp / Sxc - 1) * ((LamA - LamA2) / (LamA3 - LamA2)))
                If Rpc > Mp / Sxc Then
                    Rpc = Mp / Sxc
                End If
            End If
            MnFluencia = Rpc * Sxc
            Mrp = 0.9 * MnFluencia
            ' rt depends on the flange width b and on the web-to-flange area ratio aw.
            rt = b / Math.Sqrt(12 * ((ho / d) + ((aw * h ^ 2) / (6 * ho * d))))
            FcrLateral = ((Cb * Math.PI ^ 2 * E) / ((Lb / rt) ^ 2)) * Math.Sqrt(1 + 0.078 * ((J * 1) / (Sx * ho)) * (Lb / rt) ^ 2)
            If FcrLateral > Fy Then
                FcrLateral = Fy
            End If
            Lp = 1.1 * rt * (E / Fy) ^ 0.5          'Longitudes límite
            Lr = 1.95 * rt * (E / fL) * (J / (Sx * ho) + ((J / (Sx * ho)) ^ 2 + 6.76 * (fL / E) ^ 2) ^ 0.5) ^ 0.5
            If Lb <= Lp Then
                MnFluencia = Rpc * Sxc         'El patín a compresión alcanza fluencia MAX Cslorexistente
                Mrp = 0.9 * MnFluencia
            ElseIf Lb <= Lr Then
                ' This path uses the same linear drop as the compact-web path, but from Rpc·Sxc at
                ' Lp down to fL·Sx at Lr.
                MnLateral = Cb * (Rpc * Sxc - (Rpc * Sxc - fL * Sx) * ((Lb - Lp) / (Lr - Lp)))
                If MnLateral > Rpc * Sxc Then
                    MnLateral = Rpc * Sxc
                End If
                MrLat = 0.9 * MnLateral
            Else
                MnLateral = FcrLateral * Sx
                If MnLateral > Rpc * Sxc Then
                    MnLateral = Rpc * Sxc
                End If
                MrLat = 0.9 * MnLateral
            End If
            If LamP > LamP2 Then
                If LamP <= LamP3 Then
                    MnLocal = Rpc * Sxc - (Rpc * Sxc - fL * Sx) * ((LamP - LamP2) / (LamP3 - LamP2))                              'ElsLp que existe un comportamiento inelástico
                    MrLoc = 0.9 * MnLocal
                Else
                    MnLocal = ((0.9 * E * kc) / LamP ^ 2) * Sx      'Comportamiento elástico
                    MrLoc = 0.9 * MnLocal
                End If
            End If
        Else
            ' Rpg falls below 1 only when h/ta exceeds 5.7·sqrt(E/Fy), and it drops faster for
            ' larger aw; smaller h/ta gives a value above 1, which is capped.
            Rpg = 1 - (aw / (1200 + 300 * aw)) * ((h / ta) - 5.7 * (E / Fy) ^ 0.5)
            If Rpg > 1 Then
                Rpg = 1
            End If
            MnFluencia = Rpg * (Fy * Sx)
            Mrp = 0.9 * MnFluencia
            rt = b / Math.Sqrt(12 * ((ho / d) + ((aw * h ^ 2) / (6 * ho * d))))
            Lp = 1.1 * rt * (E / Fy) ^ 0.5
            Lr = Math.PI * rt * (E / fL) ^ 0.5
            If Lb <= Lp Then
                MnLateral = 0
                MrLat = 0
            ElseIf Lb <= Lr Then
                ' The critical stress falls linearly from Fy at Lp to 0.7·Fy at Lr, is scaled by
                ' Cb, and is capped at Fy.
                FcrLateral = Cb * (Fy - (0.3 * Fy * ((Lb - Lp) / (Lr - Lp))))
                If FcrLateral > Fy Then
                    FcrLateral = Fy
                End If
                MnLateral = Rpg * FcrLateral * Sx
                MrLat = 0.9 * MnLateral
            Else
                FcrLateral = (Cb * Math.PI ^ 2 * E) / ((Lb / rt) ^ 2)
                If FcrLateral > Fy Then
                    FcrLateral = Fy
                End If
                MnLateral = Rpg * FcrLateral * Sx
                MrLat = 0.9 * MnLateral
            End If
            ' With a compact flange the local-buckling results are set to 0, so the selection
            ' below skips them.
            If LamP <= LamP2 Then
                MnLocal = 0
                MrLoc = 0
            ElseIf LamP <= LamP3 Then
                FcrLocal = Fy - (0.3 * Fy * ((LamP - LamP2) / (LamP3 - LamP2)))
                MnLocal = Rpg * FcrLocal * Sx
                MrLoc = 0.9 * MnLocal
            Else
                FcrLocal = (0.9 * E * kc) / LamP ^ 2
                MnLocal = Rpg * FcrLocal * Sx
                MrLoc = 0.9 * MnLocal
            End If
        End If
        'Punto 5: Mr es el menor valor entre MrLat, MrLoc y Mrp

        If Not (Mrp = 0) Then
            Mr = Mrp
            If Not (MrLat = 0) Then
                If MrLat < Mr Then
                    Mr = MrLat
                End If
                If Not (MrLoc = 0) Then
                    If MrLoc < Mr Then
                        Mr = MrLoc
                    End If
                End If
            Else
                If Not (MrLoc = 0) Then
                    If MrLoc < Mr Then
                        Mr = MrLoc
                    End If
                End If
            End If
        Else
            If Not (MrLat = 0) Then
                Mr = MrLat
                If Not (MrLoc = 0) Then
                    If MrLoc < Mr Then
                        Mr = MrLoc
                    End If
                End If
            Else
                Mr = MrLoc
            End If
        End If
        ' The minor-axis design moment 0.9·Fy·Zy is computed on every path, whatever the section
        ' class.
        Mry = 0.9 * Fy * Zy         'Estudio en el eje menor
    End Sub
End Class
