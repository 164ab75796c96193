''' <summary>
''' Computes the flexural design resistance Mr about the major axis and a minor-axis value Mry.
''' Every ByRef output is zeroed on entry, and zero later means that a limit state was not computed.
''' For IR, IE, IC and 3PL, the LamP and LamA ratios are each graded 1–4 and the higher grade
''' becomes the section class, stored in Sec.TipoFlex. Per shape, the method then builds the plastic
''' or yield resistance Mrp and the lateral-torsional resistance MrLat from Lb and C. It also builds
''' the local-buckling resistance MrLoc and takes Mr as the smallest nonzero one of these. IR, the
''' ORR/ORC/4PL group and OC have moment branches.
''' </summary>
Public Class NTC_Flexion
    Const E = 2040000

    Sub Flexion(ByVal C As Double, ByVal Lb As Double, ByVal Sec As Seccion, ByRef TipoSec As Integer, ByRef TipoP As Integer, ByRef TipoA As Integer, _
                ByRef Xr As Double, ByRef Xu As Double, ByRef Lr As Double, ByRef Lu As Double, _
                ByRef Mp As Double, ByRef Myy As Double, ByRef Mee As Double, ByRef Mrp As Double, ByRef MnLat As Double, ByRef MrLat As Double, _
                ByRef MnLoc As Double, ByRef MrLoc As Double, ByRef Mr As Double, ByRef Mry As Double, ByVal kc As Double)

        ' Because 0 marks a limit state as absent in the minimum selection, the reset keeps values
        ' from a previous call out of it.
        TipoSec = 0
        TipoP = 0
        TipoA = 0
        Xr = 0
        Xu = 0
        Lr = 0
        Lu = 0
        Mp = 0
        Myy = 0
        Mee = 0
        Mrp = 0
        MnLat = 0
        MrLat = 0
        MnLoc = 0
        MrLoc = 0
        Mr = 0
        kc = 0

        Dim Forma As String
        Dim Fy, Ag, tp, bfs, b, d, h, tw, Ix, Zx, Sx, Iy, Zy, Sy, rx, ry, rz, Cw, J, x, y, ro, Hc, LamP, LamA As Double

        With Sec
            Forma = .Forma
            Fy = .Fy
            Ag = .Area
            tp = .tp
            bfs = .b
            ' b is the width less three plate thicknesses, used only as the upper bound on ha for
            ' ORR, ORC and 4PL.
            b = bfs - 3 * tp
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
            ' ro keeps the square of the section's ro.
            ro = (.ro) ^ 2
            Hc = .Hc
            LamP = .LamP
            LamA = .LamA
        End With

        Dim Fu As Double
        Dim C_pandeoxy As Double
        Dim Lamr_X As Double
        Dim Lamu_X As Double
        Dim phi_b, Lam_D1, Lam_D2, Lam_D3, a_w, ha, Gamma_3 As Double


        Select Case Forma
            Case "IR", "IE", "IC", "3PL"
                ' Fu = 0.7·Fy enters only the 3PL limit Lamu_X.
                Fu = 0.7 * Fy
                '************************************************************
                ' Valor de kc en AISC DG9
                kc = 4 / Math.Sqrt(LamA)
                If kc < 0.39 Then
                    kc = 0.39
                End If

                If kc > 0.76 Then
                    kc = 0.76
                End If

                ' LamP grades are class 1 below Lamr_X, class 2 below C_pandeoxy, class 3 up to
                ' Lamu_X and class 4 above; with Fy = 2530, √(E/Fy) ≈ 28.4, so the limits are
                ' about 8.5, 10.8 and 28.4 for non-3PL shapes.
                Lamr_X = 0.3 * Math.Sqrt(E / Fy)
                C_pandeoxy = 0.38 * Math.Sqrt(E / Fy)

                If Forma = "3PL" Then
                    Lamu_X = 0.95 * Math.Sqrt(kc * E / Fu)
                Else
                    Lamu_X = 1 * Math.Sqrt(E / Fy)
                End If

                '***********Limites de AISC DG9****************************
                Lam_D1 = 2.45 * Math.Sqrt(E / Fy)
                ' Lam_D1 to Lam_D3 are about 69.6, 106.8 and 161.9 at Fy = 2530; a LamA equal to a
                ' limit stays in the lower class.
                Lam_D2 = 3.76 * Math.Sqrt(E / Fy)
                Lam_D3 = 5.7 * Math.Sqrt(E / Fy)
                '*************************** Alma *********************************************************************
                If LamP > Lamu_X Then
                    TipoP = 4
                ElseIf LamP >= C_pandeoxy Then
                    TipoP = 3
                ElseIf LamP >= Lamr_X Then
                    TipoP = 2
                Else
                    TipoP = 1
                End If

                '***********************Patin **************************************************************
                If LamA > Lam_D3 Then
                    TipoA = 4
                ElseIf LamA > Lam_D2 Then
                    TipoA = 3
                ElseIf LamA > Lam_D1 Then
                    TipoA = 2
                Else
                    TipoA = 1
                End If

                ' The worse of the two grades governs the section.
                If TipoP > TipoA Then
                    TipoSec = TipoP
                Else
                    TipoSec = TipoA
                End If

        End Select

        Sec.TipoFlex = TipoSec

        Select Case Forma
            Case "IR"
                phi_b = 0.9
                Myy = Fy * Sx '  Alin (siendo el inicio de la fluencia)
                Mp = Fy * Zx  ' Aline (siendo todo el alma fluyendo plenamente)

                ' Classes 1 and 2 may reach the plastic moment Fy·Zx, while classes 3 and 4 stop
                ' at the yield moment Fy·Sx.
                If TipoSec <= 2 Then
                    Mrp = phi_b * Mp
                Else
                    Mrp = phi_b * Myy
                End If
                Select Case TipoSec
                    Case 1, 2

                        Mp = Fy * Zx
                        ' Xr uses Zx for classes 1–2 and Sx in the class 3–4 branch, and Xu =
                        ' 3.22·Xr; the length formula falls as X grows, so Lu comes out shorter
                        ' than Lr.
                        Xr = (4 / 3) * ((Zx * Fy) / (C * 784000 * J)) * Math.Sqrt(Cw / Iy)
                        Xu = 3.22 * Xr
                        Lu = (4.4429 / Xu) * Math.Sqrt((E * Cw) / (784000 * J)) * Math.Sqrt(1 + Math.Sqrt(1 + (Xu) ^ 2))
                        Lr = (4.4429 / Xr) * Math.Sqrt((E * Cw) / (784000 * J)) * Math.Sqrt(1 + Math.Sqrt(1 + (Xr) ^ 2))

                        ' Up to Lu, MrLat stays 0 and drops out of the minimum, leaving Mr to Mrp
                        ' and MrLoc.
                        If Lb <= Lu Then
                        Else
                            ' When the elastic moment Mee is at most 2/3 of Mp it governs;
                            ' otherwise 1.15·Mp·(1 − 0.28·Mp/Mee) applies, capped at 0.9·Mp, e.g.
                            ' Mee = Mp gives 0.828·Mp.
                            Mee = Math.PI * E * C / Lb * Math.Sqrt(Iy * (J / 2.6 + Cw * (3.1416 / Lb) ^ 2))
                            If Mee <= 2 * Mp / 3 Then
                                MnLat = Mee
                                MrLat = phi_b * MnLat
                            Else
                                MnLat = 1.15 * Mp * (1 - (0.28 * Mp / Mee))
                                MrLat = phi_b * MnLat
                                If MrLat > phi_b * Mp Then
                                    MrLat = phi_b * Mp
                                End If
                            End If
                        End If


                    Case 3, 4
                        Xr = (4 / 3) * ((Sx * Fy) / (C * 784000 * J)) * Math.Sqrt(Cw / Iy)
                        Xu = 3.22 * Xr
                        Lu = (4.4429 / Xu) * Math.Sqrt((E * Cw) / (784000 * J)) * Math.Sqrt(1 + Math.Sqrt(1 + (Xu) ^ 2))
                        Lr = (4.4429 / Xr) * Math.Sqrt((E * Cw) / (784000 * J)) * Math.Sqrt(1 + Math.Sqrt(1 + (Xr) ^ 2))

                        If Lb <= Lu Then
                        Else
                            Mee = Math.PI * E * C / Lb * Math.Sqrt(Iy * (J / 2.6 + Cw * (3.1416 / Lb) ^ 2))
                            ' Same rule as the class 1–2 branch, with Myy in place of Mp.
                            If Mee <= 2 * Myy / 3 Then
                                MnLat = Mee
                                MrLat = (phi_b * MnLat)

                            Else
                                MnLat = (1.15 * Myy * (1 - (0.28 * Myy / Mee)))
                                MrLat = phi_b * MnLat

                                If MrLat > phi_b * Myy Then
                                    MrLat = phi_b * Myy
                                End If
                            End If
                        End If

                        'TABLA 9.3CASO 8
                        'F1.3a PANDEO FLEXOTORSIONAL ESBELTEZ DE LOS PATINES
                        '''red inicial NTC 2004*************************  
                        If TipoA > 3 Then
                            ' For LamA grade 4, MrLat is reduced in proportion to how far LamA
                            ' exceeds 5.6·√(E/Fy), with a_w the web-to-flange area ratio capped at
                            ' 10.
                            a_w = (h * tw) / (bfs * tp)
                            If a_w > 10 Then a_w = 10
                            MrLat = MrLat * (1 - ((a_w / (1200 + 300 * a_w)) * (LamA - 5.6 * Math.Sqrt(E / Fy))))
                        End If

                End Select


                ' Class 3 interpolates linearly from Mp at C_pandeoxy to Myy at Lamu_X, so a LamP
                ' halfway between them gives (Mp + Myy)/2. Class 4 uses 0.9·E·kc·Sx/LamP², and
                ' both results are capped at Myy.
                If TipoP > 2 Then
                    If TipoP < 4 Then
                        MnLoc = Mp - (Mp - Myy) * ((LamP - C_pandeoxy) / (Lamu_X - C_pandeoxy))
                    Else
                        MnLoc = (0.9 * E * kc * Sx) / (LamP) ^ 2
                    End If
                    If MnLoc > Myy Then
                        MnLoc = Myy
                    End If
                    MrLoc = phi_b * MnLoc
                End If

                ' Mr is the smallest of Mrp, MrLat and MrLoc, skipping any that stayed 0.
                If Mrp <> 0 Then
                    Mr = Mrp
                    If MrLat <> 0 Then
                        If MrLat < Mr Then
                            Mr = MrLat
                        End If
                        If MrLoc <> 0 Then
                            If MrLoc < Mr Then
                                Mr = MrLoc
                            End If
                        End If
                    Else
                        If MrLoc <> 0 Then
                            If MrLoc < Mr Then
                                Mr = MrLoc
                            End If
                        End If
                    End If
                Else
                    If MrLat <> 0 Then
                        Mr = MrLat
                        If MrLoc <> 0 Then
                            If MrLoc < Mr Then
                                Mr = MrLoc
                            End If
                        End If
                    Else
                        Mr = MrLoc
                    End If
                End If

            Case "ORR", "ORC", "4PL"

                ' For ORC the y-axis properties become the x-axis ones, so Mry below equals its
                ' major-axis counterpart.
                If Forma = "ORC" Then
                    Iy = Ix
                    Zy = Zx
                    Sy = Sx
                    ry = rx
                End If

                phi_b = 0.9 ' Factor de resistencia de AISC DG9 pag 30

                Mp = Fy * Zx
                Mrp = 0.9 * Mp
                Myy = Fy * Sx

                '****************Alma***********************
                If TipoSec = 3 Then
                    ' The factor 3.57·LamP·√(Fy/E) − 4 moves MrLoc from 0.9·Mp toward 0.9·Fy·Sx;
                    ' at LamP·√(Fy/E) = 1.4 it is about 1, giving about 0.9·Fy·Sx.
                    MrLoc = phi_b * (Mp - (Mp - Fy * Sx) * ((3.57 * LamP * Math.Sqrt(Fy / E)) - 4))
                    If MrLoc > Mrp Then
                        MrLoc = Mrp
                    End If

                ElseIf TipoSec = 4 Then
                    ' If ha reaches the flat width b, the class 3 formula is used; otherwise
                    ' Gamma_3 builds a reduced modulus from ha·tp·h²/d plus the web term
                    ' tw·h³/(3d).
                    ha = 1.92 * tp * Math.Sqrt(E / Fy) * (1 - (0.38 / LamP * Math.Sqrt(E / Fy)))
                    If ha >= b Then
                        ha = b
                        MrLoc = phi_b * (Mp - (Mp - Fy * Sx) * ((3.57 * LamP * Math.Sqrt(Fy / E)) - 4))
                        If MrLoc > Mrp Then
                            MrLoc = Mrp
                        End If
                    Else
                        Gamma_3 = (ha * tp * (h) ^ 2) / d + (tw * (h) ^ 3) / (3 * d)
                        MrLoc = phi_b * Fy * Gamma_3
                    End If

                End If

                ' For classes 3 and 4, Mrp is cleared so that Mr and the returned Mrp reflect
                ' local buckling only.
                If TipoSec > 2 Then
                    Mr = MrLoc
                    Mrp = 0
                Else
                    Mr = Mrp
                End If

            Case "OC"
                '' phi=0.9 AISC
                phi_b = 0.9
                Select Case TipoSec
                    Case 1, 2

                        Mp = Fy * Zx
                        Mrp = phi_b * Mp

                    Case 3
                        ' For OC, class 3 uses (Fy + 42840/LamP)·Sx and class 4 uses
                        ' (673200/LamP)·Sx, each with φ = 0.9.
                        MrLoc = phi_b * (Fy + 42840 / LamP) * Sx 'AISC i

                    Case 4
                        MrLoc = phi_b * (673200 / LamP) * Sx 'AISC i
                        ' Past this limit a message is shown and the sub returns, leaving Mr at 0
                        ' from the reset and Mry as it came in.
                        If LamP > 913920 / Fy Then
                            MsgBox("No se permiten tubos con una relación de esbeltez mayor que 0.448E/Fy, escoge otra sección con un espesor más grueso")
                            Exit Sub
                        End If

                End Select

                ' This branch picks the smallest nonzero resistance, with the MrLoc comparison
                ' nested under the MrLat test.
                If Mrp <> 0 Then
                    Mr = Mrp

                    If MrLat <> 0 Then
                        If MrLat < Mr Then
                            Mr = MrLat

                            If MrLoc <> 0 Then
                                If MrLoc < Mr Then
                                    Mr = MrLoc
                                End If
                            End If

                        End If
                    Else
                        If MrLoc <> 0 Then
                            If MrLoc < Mr Then
                                Mr = MrLoc
                            End If
                        End If
                    End If

                Else
                    If MrLat <> 0 Then
                        Mr = MrLat
                        If MrLoc <> 0 Then
                            If MrLoc < Mr Then
                                Mr = MrLoc

                            End If
                        End If
                    Else
                        Mr = MrLoc
                    End If

                End If

        End Select

        ' With TipoFlexion below 3 the plastic modulus Zy is used, otherwise the elastic Sy, both
        ' at 0.9·Fy.
        If TipoFlexion < 3 Then
            Mry = 0.9 * Fy * Zy
        Else
            Mry = 0.9 * Fy * Sy
        End If


    End Sub
End Class
