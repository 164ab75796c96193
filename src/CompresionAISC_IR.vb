Public Class CompresionAISC_IR
    Const E = 2040000 '[kg/cm2] C
    Sub Compresion(ByVal Lx As Double, ByVal Ly As Double, ByVal Lz As Double, ByVal Fy As Double, ByVal Sec As Seccion, ByRef Fexy As Double, ByRef Fez As Double, ByRef Fe As Double, ByRef Fcr As Double, ByRef Pn As Double, ByRef Rc As Double, ByRef TipoSec As Integer, ByRef be As Double, ByRef he As Double, ByRef Ae As Double, ByRef FelP As Double, ByRef FelA As Double, ByRef c1 As Double, ByRef c2 As Double, ByRef lamplamrp As Double, ByRef lamalamra As Double)
        Dim lamrp As Double
        Dim lamra As Double
        Dim Area As Double
        Dim b As Double
        Dim tp As Double
        Dim d As Double
        Dim h As Double
        Dim ta As Double
        Dim Ix As Double
        Dim Iy As Double
        Dim rx As Double
        Dim ry As Double
        Dim rz As Double
        Dim Ca As Double
        Dim J As Double
        Dim X As Double
        Dim y As Double
        Dim Hc As Double
        Dim LamP As Double
        Dim LamA As Double
        Dim KySCa As Double
        Dim KySCb As Double
        Dim KySCc As Double
        With Sec
            Area = .Area
            b = .b
            tp = .tp
            d = .d
            h = .h
            ta = .ta
            Ix = .Ix
            Iy = .Iy
            rx = .rx
            ry = .ry
            rz = .rz
            Ca = .Ca
            J = .J
            X = .x
            y = .y
            Hc = .Hc
            LamP = .LamP
            LamA = .LamA
            Forma = .Forma
            KySCa = (Lx / rx)
            KySCb = (Ly / ry)
            KySCc = Lz
        End With
        'Elementos con esbeltez menores a 1.49  (Kitamoto)
        Select Case Forma
            Case "IR", "IE"
                ' With Fy = 2530, lamrp is about 15.9 and lamra about 42.3.
                lamrp = 0.56 * (E / Fy) ^ 0.5
                If LamP > lamrp Then
                    TipoSec = 4
                Else
                    TipoSec = 3
                End If
                lamra = 1.49 * (E / Fy) ^ 0.5
                If LamA > lamra Then
                    TipoSec = 4
                End If
        End Select
        Sec.TipoCom = TipoSec
        ' Torsional buckling stress from the warping term over Lz plus a J term, divided by Ix +
        ' Iy.
        Fez = (((Math.PI ^ 2) * E * Ca) / (Lz ^ 2) + 784000 * J) * (1 / (Ix + Iy))          'pandeo flexotorsional
        Fe = Fez
        ' The larger of Lx/rx and Ly/ry gives the lower flexural buckling stress.
        If KySCa > KySCb Then
            Fexy = (Math.PI ^ 2 * E) / KySCa ^ 2
        Else
            Fexy = (Math.PI ^ 2 * E) / KySCb ^ 2
        End If
        If Fexy < Fe Then
            Fe = Fexy
        End If
        ' Both branches meet at Fy/Fe = 2.25: 0.658^2.25 and 0.877/2.25 are each about 0.39.
        If Fy / Fe < 2.25 Then
            Fcr = (0.658 ^ (Fy / Fe)) * Fy
        Else
            Fcr = 0.877 * Fe
        End If
        If TipoSec = 1 Or TipoSec = 2 Or TipoSec = 3 Then
            Pn = Fcr * Area                  'Carga nominal a compresión
            Rc = 0.9 * Pn
        Else
            c1 = 0.22                  'Paráemtro de reducción de AISC
            c2 = 1.49
            ' Scaling by (Fy/Fcr)^0.5 raises the slenderness limit for columns that buckle well
            ' below yield; Fcr = Fy/4 doubles it.
            lamplamrp = lamrp * (Fy / Fcr) ^ 0.5                   'Esbeltez límite para sustituir en la formula de pandeo del patín
            lamalamra = lamra * (Fy / Fcr) ^ 0.5
            If LamP > lamplamrp Then                        'Pandeo local del patín
                FelP = Fy * (c2 * (lamrp / LamP)) ^ 2              'Esfuerzo de pandeo elástico del patín
                ' The factor x * (1 - 0.22 * x), with x = (FelP/Fcr)^0.5, can exceed 1, up to
                ' about 1.14, hence the cap at b.
                be = b * (1 - c1 * (FelP / Fcr) ^ 0.5) * (FelP / Fcr) ^ 0.5         'Fórmula para pandeo elástico Kitamoto
                If be > b Then
                    be = b 'Acotamos un valor máximo para be
                End If
            Else
                be = b   'Si el patín es no esbelto se pone total
            End If
            If LamA > lamalamra Then            'Pandeo local del alma
                c1 = 0.18                  'Parámetros del alma (atiesado)
                c2 = 1.31
                FelA = Fy * (c2 * (lamra / LamA)) ^ 2               'Esfuerzo elástico del alma
                he = h * (1 - c1 * (FelA / Fcr) ^ 0.5) * (FelA / Fcr) ^ 0.5       'Fórmula para pandeo elástico Kitamoto
                If he > h Then
                    he = h
                End If
            Else
                he = h
            End If
            ' The flange width loss is counted twice and the web loss once.
            Ae = Area - 2 * (b - be) * tp - (h - he) * ta               'Área efectiva
            Pn = Fcr * Ae                  'Carga nominal a compresión
            Rc = 0.9 * Pn                'Carga nominal reducida de diseño a compresión
        End If
    End Sub
End Class
