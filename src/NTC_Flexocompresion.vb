''' <summary>
''' Checks members under axial load combined with bending about both axes. SegundoOrdenX and
''' SegundoOrdenY amplify the first-order moments of one axis each. A stability index built from
''' story load, drift and shear gives B2 for the Mtp moments, and the column's Euler load gives B1,
''' which multiplies the total. Flexocompresion grades an IR section with flange limits that shrink
''' as Pu/Py grows, then forms the interaction sums Suma, Suma3 and Suma2. Resistances enter these
''' sums scaled by 1/1000 for forces and 1/100000 for moments.
''' </summary>
Public Class NTC_Flexocompresion
    Const E = 2040000
    '*****************************************************************************************************
    Sub SegundoOrdenX(ByVal Lcol As Double, ByVal Ix As Double, ByVal SumaPu As Double, ByVal Pu As Double, ByVal SumaHx As Double, _
                      ByVal Qx As Double, ByVal Ptpx As Double, ByVal Mtix As Double, ByVal Mtpx As Double, ByVal Deltax As Double, _
                      ByRef Iesx As Double, ByRef B2x As Double, ByRef Muox As Double, ByRef Pe1x As Double, ByRef B1x As Double, ByRef Mxuox As Double)

        ' For example, ΣPu = 500, Qx = 2, Δx = 1.5, ΣHx = 40 and L = 300 give 1500/12000 = 0.125.
        Iesx = SumaPu * Qx * Deltax / (SumaHx * Lcol)

        ' Above 0.3 a message is shown and the sub returns before any output besides Iesx is set.
        If Iesx > 0.3 Then
            MsgBox("El índice de estabilidad Isx es mayor que 0.3, escoge un perfil más rígido")
            Exit Sub
        End If

        ' For Iesx = 0.125, B2x = 1/0.85 ≈ 1.18, and it multiplies only the Mtpx part.
        B2x = 1 / (1 - 1.2 * Iesx)
        Muox = Mtix + B2x * Mtpx
        ' Pe1x is the Euler load scaled by 1/1000 before it is compared with Pu.
        Pe1x = (3.1416 ^ 2 * E * Ix) / ((Lcol) ^ 2) / 1000
        ' B1x = 0.85/(1 − Pu/(0.9·Pe1x)), so Pu = 0.45·Pe1x gives 1.7 and Pu = 0 gives 0.85.
        B1x = 0.85 / (1 - Pu / (0.9 * Pe1x))
        Mxuox = B1x * (Mtix + B2x * Mtpx)
    End Sub

    Sub SegundoOrdenY(ByVal Lcol As Double, ByVal Iy As Double, ByVal SumaPu As Double, ByVal Pu As Double, ByVal SumaHy As Double, _
                    ByVal Qy As Double, ByVal Ptpy As Double, ByVal Mtiy As Double, ByVal Mtpy As Double, ByVal Deltay As Double, _
                    ByRef Iesy As Double, ByRef B2y As Double, ByRef Muoy As Double, ByRef Pe1y As Double, ByRef B1y As Double, ByRef Mxuoy As Double)


        ' Same sequence as the x axis, using Iy, SumaHy, Qy and Deltay.
        Iesy = SumaPu * Qy * Deltay / (SumaHy * Lcol)

        If Iesy > 0.3 Then
            MsgBox("El índice de estabilidad Isy es mayor que 0.3, escoge un perfil más rígido")
            Exit Sub
        End If

        B2y = 1 / (1 - 1.2 * Iesy)
        Muoy = Mtiy + B2y * Mtpy
        Pe1y = (3.1416 ^ 2 * E * Iy) / ((Lcol) ^ 2) / 1000
        B1y = 0.85 / (1 - Pu / (0.9 * Pe1y))
        Mxuoy = B1y * (Mtiy + B2y * Mtpy)
    End Sub

    Sub Flexocompresion(ByVal Sec As Seccion, ByVal Py As Double, ByVal Pu As Double, ByVal Rc As Double, ByVal Muox As Double, ByVal Mmuox As Double, ByVal Mcx As Double, _
                       ByVal Muoy As Double, ByVal Mmuoy As Double, ByVal Mcy As Double, ByRef Suma As Double, ByRef Suma3 As Double, ByRef Suma2 As Double)

        Dim Mchx, Mchy As Double
        Dim F4cAlm1, F4cAlm2, F4cAlm3, F4cPatn1, F4cPatn2, F4cPatn3 As Double
        Dim Tipo1, Tipo2 As Double

        Dim Forma As String
        Dim Ag, bfs, tf, d, h, tw, Ix, Zx, Sx, Iy, Zy, Sy, rx, ry, rz, Cw, J, x, y, ro, Hc, LamP, LamA As Double

        With Sec
            Forma = .Forma
            Ag = .Area
            bfs = .b
            tf = .tp
            d = .d
            h = .h
            tw = .ta
            Ix = .Ix
            Zx = .Zx
            Sx = .Sx
            Iy = .Iy
            Zy = .Zy
            Sy = .Sy
            rx = .rx
            ry = .ry
            rz = .rz
            Cw = .Ca
            J = .J
            x = .x
            y = .y
            ro = (.ro) ^ 2
            Hc = .Hc
            LamP = .LamP
            LamA = .LamA
            '4.4.2
            Py = Fy * Ag / 1000
        End With

        Select Case Forma
            '*************ALMA*********************************
            Case "IR"
                ' LamP limits are fixed multiples of √(E/Fy), while the LamA limits shrink with
                ' Pu/Py, e.g. Pu/Py = 0.5 lowers the first one to 1.96·√(E/Fy).
                F4cAlm1 = 0.32 * Math.Sqrt(E / Fy)
                F4cAlm2 = 0.38 * Math.Sqrt(E / Fy)
                F4cAlm3 = 0.58 * Math.Sqrt(E / Fy)
                '***********PATIN*********************************
                F4cPatn1 = 2.45 * Math.Sqrt(E / Fy) * (1 - 0.4 * Pu / Py)
                F4cPatn2 = 3.75 * Math.Sqrt(E / Fy) * (1 - 0.6 * Pu / Py)
                F4cPatn3 = 5.6 * Math.Sqrt(E / Fy) * (1 - 0.74 * Pu / Py)

                If LamP > F4cAlm3 Then
                    Tipo1 = 4
                ElseIf LamP >= F4cAlm2 Then
                    Tipo1 = 3
                ElseIf LamP >= F4cAlm1 Then
                    Tipo1 = 2
                Else
                    Tipo1 = 1
                End If

                ' A LamA equal to a limit stays in the lower class.
                If LamA <= 2.45 * Math.Sqrt(E / Fy) * (1 - 0.4 * Pu / Py) Then
                    Tipo2 = 1
                ElseIf LamA <= 3.75 * Math.Sqrt(E / Fy) * (1 - 0.6 * Pu / Py) Then
                    Tipo2 = 2
                ElseIf LamA <= 5.6 * Math.Sqrt(E / Fy) * (1 - 0.74 * Pu / Py) Then
                    Tipo2 = 3
                Else
                    Tipo2 = 4
                End If

                ' The worse grade becomes the class.
                If Tipo1 >= Tipo2 Then
                    Tipo = CInt(Tipo1)
                Else
                    Tipo = CInt(Tipo2)
                End If

        End Select

        Sec.TipoFlexoCom = Tipo
        Select Case Tipo
            Case 1, 2
                ' Classes 1 and 2 use plastic moduli at 0.9·Fy.
                Mchx = 0.9 * Zx * Fy / 100000 'TONEL
                Mchy = 0.9 * Zy * Fy / 100000 'TONEL

                Select Case Forma
                    'CASO SENCILLO
                    Case "IR"
                        ' With Analisis set to "Segundo", the Mmuo moments take the Muo values, so
                        ' both sums see the same moments.
                        If Analisis = "Segundo" Then
                            Mmuox = Muox
                            Mmuoy = Muoy
                        End If

                        ' E.g. Pu/Py = 0.3, Muox/Mchx = 0.5 and Muoy/Mchy = 0.2 give 0.3 + 0.425 +
                        ' 0.12 = 0.845; the bending-only Suma3 replaces the sum when it is larger.
                        Suma = Pu / Py + 0.85 * Muox / Mchx + 0.6 * Muoy / Mchy
                        Suma3 = Mmuox / Mchx + Mmuoy / Mchy
                        If Suma3 > Suma Then
                            Suma = Suma3
                        End If
                        ' Suma2 uses the caller's Rc and Mcx, scaled to the same units, and Mchy
                        ' for the y axis; Mcy takes Mchy only inside this call.
                        Suma2 = Pu / (Rc / 1000) + Mmuox / (Mcx / 100000) + Mmuoy / Mchy
                        Mcy = Mchy


                End Select
            Case 3, 4
                ' Classes 3 and 4 use elastic moduli, in t·m as the class 1-2 branch. Mcx and
                ' Mcy are ByVal, so these values never reach the caller.
                Mcx = 0.9 * Sx * Fy / 100000 'TONEL
                Mcy = 0.9 * Sy * Fy / 100000 'TONEL
                Suma = Pu / (Rc / 1000) + Muox / Mcx + Muoy / Mcy
                Suma2 = Pu / (Rc / 1000) + Mmuox / Mcx + Mmuoy / Mcy
        End Select

    End Sub

End Class
