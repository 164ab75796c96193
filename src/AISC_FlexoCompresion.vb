''' <summary>
''' Second-order amplification of member and story effects, and the combined axial and bending
''' interaction sum.
''' </summary>
Public Class AISC_FlexoCompresion
    Const E = 2040000 '[kg/cm2] C
    Sub SegundoOrdenX(ByVal Lx As Double, ByVal Ix As Double, ByVal L As Double, ByVal Pentrepiso As Double, ByVal Pcv As Double, ByVal Pchx As Double, ByVal Vx As Double, ByVal Deltax As Double, ByVal Mcvx As Double, ByVal Mchx As Double, ByVal Rm As Double, ByRef Pex As Double, ByRef B2x As Double, ByRef Pe1x As Double, ByRef B1x As Double, ByRef Prx As Double, ByRef Mrx As Double)
        ' Story buckling load from shear, height and drift; with nonzero shear, a drift of zero
        ' makes Pex infinite in Double arithmetic, so B2 becomes 1.
        Pex = (Rm * Vx * L) / Deltax        'Carga elástica de pandeo
        ' B2 rises without limit as Pentrepiso nears Pex and turns negative past it.
        B2x = 1 / (1 - (Pentrepiso / Pex))     'factor de amplificación por pandeo
        Prx = B2x * Pchx
        ' The division by 1000 gives Pe1x in thousands of the force unit of E, so Pcv and Prx must be in
        ' that unit too.
        Pe1x = (3.1416 ^ 2 * E * Ix) / Lx ^ 2 / 1000     'Carga crítica de pandeo elástico
        B1x = 1 / (1 - (Pcv + Prx) / Pe1x)                                   'Factor de amplificación de miembros
        Mrx = B1x * Mcvx + B2x * Mchx                 'Flexión en sentido x
    End Sub
    Sub SegundoOrdenY(ByVal Ly As Double, ByVal Iy As Double, ByVal L As Double, ByVal Pentrepiso As Double, ByVal Pcv As Double, ByVal Pchy As Double, ByVal Vy As Double, ByVal Deltay As Double, ByVal Mcvy As Double, ByVal Mchy As Double, ByVal Rm As Double, ByRef Pey As Double, ByRef B2y As Double, ByRef Pe1y As Double, ByRef B1y As Double, ByRef Pry As Double, ByRef Mry As Double)
        Pey = (Rm * Vy * L) / Deltay      'Carga de pandeo elastico
        B2y = 1 / (1 - (Pentrepiso / Pey))    'factor de amplificación por pandeo lateral
        Pry = B2y * Pchy
        Pe1y = (3.1416 ^ 2 * E * Iy) / Ly ^ 2 / 1000     'Carga crítica de pandeo elástico
        B1y = 1 / (1 - (Pcv + Pry) / Pe1y)                                  'Factor de amplificación de miembros
        Mry = B1y * Mcvy + B2y * Mchy           'Flexión en sentido y
    End Sub
    Sub FlexoCompresion(ByVal Pr As Double, ByVal Pc As Double, ByVal Pcy As Double, ByVal Mrx As Double, ByVal Mcx As Double, ByVal Mry As Double, ByVal Mcy As Double, ByRef Suma As Double, ByRef Suma2 As Double)
        ' With Pr/Pc = 0.3, Mrx/Mcx = 0.5 and no minor moment, Suma = 0.3 + 8/9 * 0.5 = 0.744.
        If Pr / Pc >= 0.2 Then
            Suma = Pr / Pc + (8 / 9) * ((Mrx / Mcx) + (Mry / Mcy))
        Else
            Suma = Pr / (2 * Pc) + ((Mrx / Mcx) + (Mry / Mcy))
        End If
        ' For uniaxial bending a second sum is also formed and the larger governs.
        If Mry = 0 Then
            Suma2 = ((Pr / Pcy) * (1.5 - 0.5 * (Pr / Pcy))) + (((Mrx / Mcx)) ^ 2)
            If Suma2 > Suma Then
                Suma = Suma2
            End If
        End If
    End Sub
    Sub MrxAumentado(ByVal Lx As Double, ByVal Ix As Double, ByVal Pr As Double, ByVal Mrx As Double, ByRef Pe1x As Double, ByRef B1x As Double, ByRef Mrx2 As Double)
        Pe1x = (3.1416 ^ 2 * E * Ix) / Lx ^ 2 / 1000            'Carga crítica de pandeo elástico
        B1x = 1 / (1 - Pr / Pe1x)        'Factor de amplificación de miembros
        ' B1x below 1, including the negative value when Pr exceeds Pe1x, never reduces the
        ' moment.
        If B1x > 1 Then
            Mrx2 = B1x * Mrx
        Else
            Mrx2 = Mrx
        End If
    End Sub
    Sub MryAumentado(ByVal Ly As Double, ByVal Iy As Double, ByVal Pr As Double, ByVal Mry As Double, ByRef Pe1y As Double, ByRef B1y As Double, ByRef Mry2 As Double)
        Pe1y = (3.1416 ^ 2 * E * Iy) / Ly ^ 2 / 1000       'Carga crítica de pandeo elástico
        B1y = 1 / (1 - Pr / Pe1y)                                     'Factor de amplificación de miembros
        If B1y > 1 Then
            Mry2 = B1y * Mry
        Else
            Mry2 = Mry
        End If
    End Sub
End Class
