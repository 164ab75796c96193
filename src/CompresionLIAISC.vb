''' <summary>
''' Computes the design axial compression strength about the x axis. The slenderness Lx/rx is turned
''' into a modified slenderness Lcrx by one of two bilinear rules selected by Almas, and the routine
''' stops with a message if Lcrx exceeds 200. The flange ratio LamP is then classed against
''' 0.45·sqrt(E/Fy), and the class is written to Sec.TipoCom. The Euler stress for Lcrx gives the
''' critical stress, which multiplies the full area, or for slender flanges a reduced effective
''' area. Results return through the ByRef arguments.
''' </summary>
Public Class CompresionLIAISC
    Const E = 2040000 '[kg/cm2]
    Sub Compresion(ByVal Almas As String, ByVal Lx As Double, ByVal Fy As Double, ByVal Sec As Seccion, ByRef Fex As Double, ByRef Lrx As Double, ByRef Fcrx As Double, ByRef Rn As Double, ByRef Rc As Double, ByRef TipoSec As Integer, ByRef be As Double, ByRef Ae As Double, ByRef Fela As Double, ByRef lamalamra As Double, ByRef Lcrx As Double)
        Dim Forma As String
        Dim Area As Double
        Dim b As Double
        Dim tp As Double
        Dim Ix As Double
        Dim rx As Double
        Dim Ca As Double
        Dim J As Double
        Dim x As Double
        Dim y As Double
        Dim LamP As Double
        Dim lamrp As Double
        Dim c1 As Double
        Dim c2 As Double

        With Sec
            Area = .Area
            b = .b
            tp = .tp
            Ix = .Ix
            rx = .rx
            Ca = .Ca
            J = .J
            x = .x
            y = .y
            LamP = .LamP
            Forma = .Forma
            Lrx = Lx / rx
            Select Case Almas
                Case "Plana"
                    ' For "Plana", Lrx = 100 gives Lcrx = 32 + 125 = 157; for "Cajon", Lrx = 60
                    ' gives Lcrx = 108. Any other Almas value leaves Lcrx as passed in.
                    If Lrx <= 80 Then
                        Lcrx = 72 + 0.75 * Lrx
                    Else
                        Lcrx = 32 + 1.25 * Lrx
                    End If
                    If Lcrx > 200 Then
                        ' Exiting here happens before any strength output or Sec.TipoCom is
                        ' assigned, so the caller keeps the values it passed.
                        MsgBox("Lc / r es mayor de 200, escoge una sección más grande")
                        Exit Sub
                    End If
                Case "Cajon"
                    If Lrx <= 75 Then
                        Lcrx = 60 + 0.8 * Lrx
                    Else
                        Lcrx = 45 + 1 * Lrx
                    End If
                    If Lcrx > 200 Then
                        MsgBox("Lc / r es mayor de 200, escoge una sección más grande")
                        Exit Sub
                    End If
            End Select
        End With
        lamrp = 0.45 * (E / Fy) ^ 0.5
        If LamP > lamrp Then
            TipoSec = 4
        Else
            TipoSec = 3
        End If
        Sec.TipoCom = TipoSec
        Fex = (Math.PI ^ 2 * E) / Lcrx ^ 2               'Esfuerzo elástico
        ' At Fy/Fex = 2.25 both branches give about 0.39 times Fy, so the curve is continuous
        ' there.
        If Fy / Fex <= 2.25 Then
            Fcrx = 0.658 ^ (Fy / Fex) * Fy       'Esfuerzo crítico inelástico
        Else
            Fcrx = 0.877 * Fex                 'Esfuerzo crítico elástico
        End If
        If TipoSec < 4 Then
            Rn = Fcrx * Area                'Carga nominal a compresión
            Rc = 0.9 * Rn
        Else
            ' The slender-flange limit grows as Fcrx drops below Fy. A flange classed 4 may
            ' therefore still use the full area when the critical stress is low.
            lamalamra = lamrp * (Fy / Fcrx) ^ 0.5                   'Esbeltez límite para sustituir en la formula de pandeo del patín
            If LamP <= lamalamra Then
                be = b
                Rn = Fcrx * Area                'Carga nominal a compresión
                Rc = 0.9 * Rn
            Else
                c1 = 0.22                  'Paráemtro de reducción de AISC
                c2 = 1.49
                Fela = Fy * (c2 * (lamrp / LamP)) ^ 2                        'Esfuerzo elastico de placas esbeltas
                be = b * (1 - c1 * (Fela / Fcrx) ^ 0.5) * (Fela / Fcrx) ^ 0.5         'Fórmula para pandeo elástico Kitamoto
                If be > b Then
                    be = b                              'Acotamos un valor máximo para be
                End If
                ' Both flange halves lose (b - be) over the thickness tp, which is why the
                ' reduction is doubled; the web is not reduced.
                Ae = Area - 2 * (b - be) * tp           'Area efectiva
                Rn = Fcrx * Ae                      'Carga nominal a compresión
                Rc = 0.9 * Rn                         'Carga nominal reducida de diseño a compresión
            End If
        End If
    End Sub
End Class
