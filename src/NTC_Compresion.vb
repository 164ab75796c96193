''' <summary>
''' Computes the axial compression design resistance Rc of IR, 3PL and LI sections, returning
''' intermediate values through ByRef arguments. The first Select turns each buckling mode into an
''' Euler stress and the reduction X = (1 + (Fy/Fe)^nc)^(-1/nc). IR and 3PL check buckling about x
''' and y plus torsion, while LI uses a single mode, and the smallest X times Fy gives Fn. The
''' second Select classifies the section as 3 or 4 from LamP and LamA and stores the class in
''' Sec.TipoCom. For class 4, effective widths that depend on Fn reduce the area, so Fn must exist
''' before that block runs. Fy comes in as an argument, not from Sec.
''' </summary>
Public Class NTC_Compresion

    Const E = 2040000

    Sub Compresion(ByVal Kx As Double, ByVal Ky As Double, ByVal Kz As Double, ByVal Lx As Double, ByVal Ly As Double, ByVal Lz As Double, ByVal KLrx As Double, ByVal Klry As Double, ByVal Klrz As Double, ByVal Fy As Double, ByVal Sec As Seccion, _
                   ByRef Fe As Double, ByRef Klmax As Double, ByRef Fex As Double, ByRef Xx As Double, ByRef Fey As Double, ByRef Xy As Double, ByRef Fez As Double, ByRef Xz As Double, _
                   ByRef Fn As Double, ByRef Fet As Double, ByRef Xmin As Double, ByRef Ae As Double, ByRef Rc As Double, ByRef TipoSec As Integer, ByRef kc As Double, ByRef lamdaPatin As Double, ByRef lamdaAlma As Double, ByRef roPatin As Double, ByRef roAlma As Double, ByRef be As Double, ByRef de As Double)

        Dim FacRes, LamCr1, LamCr2, LamCr5, nc, Py As Double

        'NTCS
        'Selecciona los datos del perfil analizado y se calculan las siguientes variables

        Dim Forma As String
        Dim Ag, bfs, tf, d, h, tw, Ix, Iy, rx, ry, rz, Cw, J, x, y, ro, Hc, LamP, LamA As Double

        With Sec
            Ag = .Area
            bfs = .b
            tf = .tp
            d = .d
            h = .h
            tw = .ta
            Ix = .Ix
            Iy = .Iy
            rx = .rx
            ry = .ry
            rz = .rz
            Cw = .Ca
            J = .J
            x = .x
            y = .y
            ' ro keeps the square of the section's ro, not ro itself.
            ro = (.ro) ^ 2
            Hc = .Hc
            LamP = .LamP
            LamA = .LamA
            Forma = .Forma

            'Limiste inferior tabla 4.5.1
            Py = Fy * Ag
        End With

        Select Case Forma
            Case "IR"
                ' Uses the KLrx slenderness from the caller, not Kx, Lx and rx; KLrx = 100 gives
                ' π²·2040000/10000 ≈ 2013.
                Fex = (Math.PI ^ 2 * E) / (KLrx) ^ 2
                ' nc depends on the Fy band and on whether tf is below 5.1; for a given Fy/Fe a
                ' larger nc gives a larger X.
                If Fy <= 2530 Then
                    If tf < 5.1 Then
                        nc = 1.4
                    Else
                        nc = 1
                    End If
                ElseIf Fy < 3515 Then
                    nc = 1.4
                ElseIf tf < 5.1 Then
                    nc = 2
                Else
                    nc = 1.4
                End If
                ' With Fy/Fex = 1 and nc = 1.4, Xx = 2^(-1/1.4) ≈ 0.61, while nc = 1 gives 0.5.
                Xx = (1 + (Fy / Fex) ^ nc) ^ (-1 / nc)

                Fey = (Math.PI ^ 2 * E) / (Klry) ^ 2
                ' The y-axis rule differs from the x-axis one, because every Fy of 3515 or more
                ' takes nc = 1.4.
                If Fy < 3515 Then
                    If tf < 5.1 Then
                        nc = 1.4
                    Else
                        nc = 1
                    End If
                Else
                    nc = 1.4
                End If
                Xy = (1 + (Fy / Fey) ^ nc) ^ (-1 / nc)

                If Xx < Xy Then
                    Xmin = Xx
                Else
                    Xmin = Xy
                End If

                nc = 1.4
                ' The torsional stress is the warping term over the squared effective length Kz·Lz
                ' plus 784000·J, divided by Ix + Iy; Klrz is not used here.
                Fet = ((Math.PI ^ 2 * E * Cw) / (Kz * Lz) ^ 2 + 784000 * J) * (1 / (Ix + Iy))
                LamCr5 = Math.Sqrt(Fy / Fet)
                Xz = (1 + (Fy / Fet) ^ nc) ^ (-1 / nc)
                If Xz < Xmin Then
                    Xmin = Xz
                End If
                ' Fn follows the governing mode, the smallest of Xx, Xy and Xz.
                Fn = Xmin * Fy

            Case "3PL"
                'Revision pandeo flexionante
                Fex = (Math.PI ^ 2 * E) / (KLrx) ^ 2
                LamCr1 = Math.Sqrt(Fy / Fex)
                If Fy < 3515 Then
                    If tf < 5.1 Then
                        nc = 1.4
                    Else
                        nc = 1
                    End If
                ElseIf Fy = 3515 Then
                    nc = 1.4
                ElseIf tf < 5.1 Then
                    nc = 2
                Else
                    nc = 1.4
                End If
                Xx = (1 + (Fy / Fex) ^ nc) ^ (-1 / nc)

                Fey = (Math.PI ^ 2 * E) / (Klry) ^ 2
                LamCr2 = Math.Sqrt(Fy / Fey)
                ' For the 3PL y axis, a thin flange (tf below 5.1) or Fy above 3515 gives 1.4, and
                ' anything else gives 1.
                If tf < 5.1 Then
                    nc = 1.4
                ElseIf Fy > 3515 Then
                    nc = 1.4
                Else
                    nc = 1
                End If
                Xy = (1 + (Fy / Fey) ^ nc) ^ (-1 / nc)

                If Xx < Xy Then
                    Xmin = Xx
                Else
                    Xmin = Xy
                End If

                'Revisión pandeo flexotorsional
                nc = 1.4
                Fet = ((Math.PI ^ 2 * E * Cw) / (Kz * Lz) ^ 2 + 784000 * J) * (1 / (Ix + Iy))
                LamCr5 = Math.Sqrt(Fy / Fet)
                Xz = (1 + (Fy / Fet) ^ nc) ^ (-1 / nc)
                If Xz < Xmin Then
                    Xmin = Xz
                End If
                Fn = Xmin * Fy

            Case "LI"
                'obtención del factor de carga crítico nc
                nc = 1.4
                'DEFINICION DE LA VARIABLE KLR MAYOR
                If KLrx > Klrz Then
                    Klmax = KLrx
                Else
                    Klmax = Klrz
                End If
                'ESFUERZO DE PANDEO DE EULER
                Fe = (Math.PI ^ 2 * E) / ((Klmax) ^ 2)
                'ESFUERZO AXIAL DE RESISTENCIA DE LA COLUMNA ESBELTA
                Xmin = (1 + (Fy / Fe) ^ (nc)) ^ (-1 / (nc))
                Fn = Xmin * Fy
        End Select

        Select Case Forma
            Case "IR"
                ' IR becomes class 4 when either LamP exceeds 0.56·√(E/Fy) or LamA exceeds
                ' 1.47·√(E/Fy); otherwise it stays class 3, and classes 1 and 2 are never assigned
                ' here.
                If LamP > 0.56 * Math.Sqrt(E / Fy) Then
                    TipoSec = 4 'Muy esbelto 1
                Else
                    TipoSec = 3 'No compacta*      1
                End If

                If LamA > 1.47 * Math.Sqrt(E / Fy) Then
                    TipoSec = 4 'Muy esbelto 1
                End If

            Case "3PL"
                ''Valor de kc en AISC DG9
                kc = 4 / Math.Sqrt(LamA)
                If kc < 0.39 Then
                    kc = 0.39
                End If
                If kc > 0.76 Then
                    kc = 0.76
                End If
                '3PL
                If LamP > 0.64 * Math.Sqrt(kc * E / Fy) Then
                    TipoSec = 4 'Muy esbelto 1
                Else
                    TipoSec = 3 'No compacta*      1
                End If

                If LamA > 1.47 * Math.Sqrt(E / Fy) Then
                    TipoSec = 4 'Muy esbelto 1
                Else
                    TipoSec = 3 'No compacta
                End If
            Case "LI"
                'Clasificacion
                If LamP > 0.45 * Math.Sqrt(2.04 * 10 ^ 6 / Fy) Then
                    TipoSec = 4 'Muy esbelto 1
                Else
                    TipoSec = 3 'No compacta*      1
                End If

        End Select

        ' The class is written back onto the section object as well as returned.
        Sec.TipoCom = TipoSec
        If TipoSec = 4 Then
            Select Case Forma
                Case "IR", "3PL"
                    '******************************************************************************************************
                    'Elementos atiesados comprimidos tabla 93.2-
                    'Patín
                    lamdaPatin = 1.6 * LamP * Math.Sqrt(Fn / E) 'Esfeltez tabla 93.2
                    ' The reduced slenderness is 1.6·LamP·√(Fn/E); up to 0.673 the full width bfs
                    ' acts, and above it rho = (1 − 0.22/λ)/λ, e.g. λ = 1 gives be = 0.78·bfs.
                    If lamdaPatin <= 0.673 Then
                        be = bfs
                    Else
                        roPatin = (1 - 0.22 / lamdaPatin) / lamdaPatin
                        be = bfs * roPatin
                        ' The cap keeps be from exceeding the gross width.
                        If be > bfs Then be = bfs

                    End If
                    'Alma
                    lamdaAlma = 0.53 * LamA * Math.Sqrt(Fn / E)
                    If lamdaAlma <= 0.673 Then
                        de = h
                    Else
                        roAlma = (1 - 0.22 / lamdaAlma) / lamdaAlma
                        de = h * roAlma
                        If de > h Then de = h
                    End If
                    ' Removes the lost width of two flanges of thickness tf and the lost web depth
                    ' of thickness tw, e.g. Ag = 100, bfs − be = 5, tf = 1, h − de = 10 and tw =
                    ' 0.8 give 100 − 18 = 82.
                    Ae = Ag - (2 * (bfs - be) * tf + (h - de) * tw)

                Case "LI"
                    'Elementos atiesados comprimidos tabla 93.2-
                    lamdaPatin = 1.6 * LamP * Math.Sqrt(Fn / E) 'Esfeltez tabla 93.2
                    If lamdaPatin <= 0.673 Then
                        be = bfs
                    Else
                        roPatin = (1 - 0.22 / lamdaPatin) / lamdaPatin
                        be = bfs * roPatin
                        If be > bfs Then be = bfs

                    End If
                    ' The LI effective area takes the width lost in both legs, of thickness tf, off
                    ' the gross area.
                    Ae = Ag - 2 * (bfs - be) * tf

            End Select

            'T`Factor de resisntecia 3PL y IR factor Res para LI 0.9 TABLA 95.1 2DA PARTE
            FacRes = 0.9
            ' Class 4 resistance uses the effective area Ae.
            Rc = FacRes * Fn * Ae
        End If

        If TipoSec <> 4 Then
            'Factor de resisntecia 3PL y IR Para 95.1-1
            FacRes = 0.9
            ' Class 3 uses the gross area with the same 0.9 factor.
            Rc = FacRes * Fn * Ag
            ' No effective area: zero tells the results forms to show the gross-area formula.
            Ae = 0
        End If

    End Sub
End Class
