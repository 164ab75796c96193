Partial Public Class SegundoOrdenNTC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click runs the single step chosen by Paso and then advances it. A step that finds an
    ''' empty or non-numeric field exits without changing Paso, so the next click repeats that step.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        ' Steps run 1 through 7, then 15, then 8 through 13, because step 7 jumps to 15 and step
        ' 15 returns to 8. Step 13 never changes Paso, so every further click refills the other
        ' form and shows it again.
        Select Case Paso
            Case 1
                ' Only empty text is rejected here; the later steps reject any text that is not a number.
                If txtL.Text = "" Then
                    MsgBox("Anota la longitud del entrepiso, L")
                    txtL.Focus()
                    Exit Sub
                End If
                ' The box is overwritten with the current L, which is the value later passed to
                ' SegundoOrdenX and SegundoOrdenY; the typed text is only checked for being empty
                ' and is not parsed here.
                txtL.Text = L
                lblCargaVertical.Visible = True
                lblPstory.Visible = True
                txtPstory.Visible = True
                txtPstoryInt.Visible = True
                lblcmPstory.Visible = True
                lblcmPstoryInt.Visible = True
                txtPstory.Focus()
                Paso = 2
            Case 2
                If Not IsNumeric(txtPstory.Text) Then
                    MsgBox("Anota la carga vertical total del entrepiso, Pstory")
                    Exit Sub
                End If
                ' The text is stored in PentreP and the box is then reformatted with thousands
                ' separators and no decimals, so 12345.6 displays as 12,346; the second box shows
                ' the value scaled by 9.806 in the same format.
                PentreP = txtPstory.Text
                txtPstory.Text = Format(PentreP, "##,##0")
                txtPstoryInt.Text = Format(PentreP * 9.806, "##,##0")
                lblPAxial.Visible = True
                lblPu.Visible = True
                txtPcv.Visible = True
                txtPcvInt.Visible = True
                lblcmPcv.Visible = True
                lblcmPcvInt.Visible = True
                txtPcv.Focus()
                Paso = 3
            Case 3
                If Not IsNumeric(txtPcv.Text) Then
                    MsgBox("Anota la carga vertical total de la columna, Pti")
                    Exit Sub
                End If
                Pti = txtPcv.Text
                txtPcv.Text = Format(Pti, "##,##0")
                txtPcvInt.Text = Format(Pti * 9.806, "##,##0")
                grbX.Visible = True
                txtHx.Focus()
                Paso = 4
            ' Each of the five fields is checked and stored in order, so if a later field fails,
            ' the earlier values stay stored and Paso remains 4; the next click starts again at Hx
            ' and overwrites them.
            Case 4
                If Not IsNumeric(txtHx.Text) Then
                    MsgBox("Anota el valor de Cortante de entrepiso en X, Hx")
                    Exit Sub
                End If
                Hx = txtHx.Text
                txtHxInt.Text = Format(Hx * 9.806, "##,##0")
                If Not IsNumeric(txtPltx.Text) Then
                    MsgBox("Anota el valor de la Carga axial por desplazamiento horizontal en X, Pltx")
                    Exit Sub
                End If
                Pltxx = txtPltx.Text
                txtPltxInt.Text = Format(Pltxx * 9.806, "##,##0")
                If Not IsNumeric(txtMntx.Text) Then
                    MsgBox("Anota el valor del Momemnto por carga vertical en X, Mntx")
                    Exit Sub
                End If
                Mntx = txtMntx.Text
                txtMntxInt.Text = Format(Mntx * 9.806, "##,##0")
                If Not IsNumeric(txtMltx.Text) Then
                    MsgBox("Anota el valor del Momemnto por carga horizontal en X, Mltx")
                    Exit Sub
                End If
                Mltx = txtMltx.Text
                txtMltxInt.Text = Format(Mltx * 9.806, "##,##0")
                If Not IsNumeric(txtDeltaX.Text) Then
                    MsgBox("Anota el valor del Desplazamiento de entrepiso en X, Deltax")
                    Exit Sub
                End If
                DeltaXx = txtDeltaX.Text
                ' A new object is created on every successful pass of step 4, and step 5 calls
                ' SegundoOrdenY on this same instance, so step 5 depends on step 4 having finished
                ' first.
                FlexocompresionNTC = New NTC_Flexocompresion
                ' Later steps display Isx, B2xx, Muoxx, P1xx, B1xx and Mxuoxx, the variables
                ' passed after DeltaXx, and no other code in this form assigns them.
                FlexocompresionNTC.SegundoOrdenX(L, Perfil.Ix, PentreP, Pti, Hx, Qxx, Pltxx, Mntx, Mltx, DeltaXx, Isx, B2xx, Muoxx, P1xx, B1xx, Mxuoxx)
                grbY.Visible = True
                txtHy.Focus()
                Paso = 5
            Case 5
                If Not IsNumeric(txtHy.Text) Then
                    MsgBox("Anota el valor de Cortante de entrepiso en Y, Hy")
                    txtHy.Focus()
                    Exit Sub
                End If
                Hy = txtHy.Text
                txtHyInt.Text = Format(Hy * 9.806, "##,##0")
                If Not IsNumeric(txtPlty.Text) Then
                    MsgBox("Anota el valor de la Carga axial por desplazamiento horizontal en Y, Plty")
                    Exit Sub
                End If
                Pltyy = txtPlty.Text
                txtPltyInt.Text = Format(Pltyy * 9.806, "##,##0")
                If Not IsNumeric(txtMntY.Text) Then
                    MsgBox("Anota el valor del Momemnto por carga vertical en Y, Mnty")
                    Exit Sub
                End If
                Mnty = txtMntY.Text
                txtMntYInt.Text = Format(Mnty * 9.806, "##,##0")
                If Not IsNumeric(txtMltY.Text) Then
                    MsgBox("Anota el valor del Momemnto por carga horizontal en Y, Mlty")
                    Exit Sub
                End If
                Mlty = txtMltY.Text
                txtMltYInt.Text = Format(Mlty * 9.806, "##,##0")
                If Not IsNumeric(txtDeltaY.Text) Then
                    MsgBox("Anota el valor del Desplazamiento de entrepiso en Y, Deltay")
                    Exit Sub
                End If
                DeltaYy = txtDeltaY.Text
                FlexocompresionNTC.SegundoOrdenY(L, Perfil.Iy, PentreP, Pti, Hy, Qyy, Pltyy, Mnty, Mlty, DeltaYy, Isy, B2yy, Muoyy, P1yy, B1yy, Mxuoyy)
                ' Prr adds the column load to the two lateral-displacement axial loads, so Pti =
                ' 50, Pltxx = 8 and Pltyy = 5 give 63. Step 12 displays it and step 13 passes it
                ' to the other form as Pr.
                Prr = Pti + Pltxx + Pltyy
                pbxTexto.Image = pbxTextoIesB2NTC.Image
                btnTexto.Visible = True
                btnCargas.Visible = True
                pbxEjemplo.Visible = False
                lblLetreroFactoresAmplificacion.Visible = True
                lblQ.Visible = True
                lblLetreroIndiceX.Visible = True
                pbxIesX.Visible = True
                txtIesX.Visible = True
                txtIesX.Text = Format(Isx, "##,##0.00")
                lblLetreroB2x.Visible = True
                pbxB2x.Visible = True
                txtB2x.Visible = True
                ' B2 values keep three decimals, so 1.0847 displays as 1.085, while the index
                ' above keeps two.
                txtB2x.Text = Format(B2xx, "##,##0.000")
                Paso = 6
            Case 6
                pbxTexto.Image = pbxTextoMuoNTC.Image
                lblLetreroMuox.Visible = True
                pbxMuox.Visible = True
                txtMuox.Visible = True
                txtMuoxInt.Visible = True
                lblcmMuox.Visible = True
                lblcmMuoxInt.Visible = True
                txtMuox.Text = Format(Muoxx, "##,##0.00")
                txtMuoxInt.Text = Format(Muoxx * 9.806, "##,##0.00")
                Paso = 7
            Case 7
                pbxTexto.Image = pbxTextoB1NTC.Image
                lblLetreroK.Visible = True
                lblLx.Visible = True
                txtLx.Visible = True
                lblIx.Visible = True
                txtIx.Visible = True
                lblcmLx.Visible = True
                lblcmIx.Visible = True
                txtLx.Text = Format(Lxx, "##,##0.00")
                txtIx.Text = Format(Perfil.Ix, "##,##0")
                lblEulerX.Visible = True
                pbxPe1x.Visible = True
                txtPe1x.Visible = True
                txtPe1xInt.Visible = True
                txtPe1x.Text = Format(P1xx, "##,##0.00")
                txtPe1xInt.Text = Format(P1xx * 9.806, "##,##0.00")
                lblcmPe1x.Visible = True
                lblcmPe1xInt.Visible = True
                Paso = 15
            ' Only reveals the B1x value already produced in step 4; no input is read.
            Case 15
                lblLetreroCm.Visible = True
                lblLetreroB1X.Visible = True
                pbxB1x.Visible = True
                txtB1x.Visible = True
                txtB1x.Text = Format(B1xx, "##,##0.000")
                Paso = 8
            Case 8
                pbxTexto.Image = pbxTextoMxuoxNTC.Image
                lblLetreroMxuox.Visible = True
                pbxMxuox.Visible = True
                txtMxuox.Visible = True
                txtMxuoxInt.Visible = True
                lblcmMxuox.Visible = True
                lblcmMxuoxInt.Visible = True
                txtMxuox.Text = Format(Mxuoxx, "##,##0.00")
                txtMxuoxInt.Text = Format(Mxuoxx * 9.806, "##,##0.00")
                Paso = 9
            Case 9
                pbxTexto.Image = pbxTextoIesB2NTC.Image
                lblLetreroIndiceY.Visible = True
                pbxIesY.Visible = True
                txtIesY.Visible = True
                txtIesY.Text = Format(Isy, "##,##0.00")
                lblLetreroB2y.Visible = True
                pbxB2y.Visible = True
                txtB2y.Visible = True
                txtB2y.Text = Format(B2yy, "##,##0.000")
                Paso = 10
            Case 10
                pbxTexto.Image = pbxTextoMuoNTC.Image
                lblLetreroMuoy.Visible = True
                pbxMuoy.Visible = True
                txtMuoy.Visible = True
                txtMuoyInt.Visible = True
                lblcmMuoy.Visible = True
                lblcmMuoyInt.Visible = True
                txtMuoy.Text = Format(Muoyy, "##,##0.00")
                txtMuoyInt.Text = Format(Muoyy * 9.806, "##,##0.00")
                Paso = 11
            Case 11
                pbxTexto.Image = pbxTextoB1NTC.Image
                lblLy.Visible = True
                txtLy.Visible = True
                lblcmLy.Visible = True
                txtLy.Text = Format(Lyy, "##,##0.00")
                txtIy.Text = Format(Perfil.Iy, "##,##0")
                lblIy.Visible = True
                txtIy.Visible = True
                lblcmIy.Visible = True
                txtIy.Text = Format(Perfil.Iy, "##,##0")
                lblEulerY.Visible = True
                pbxPe1y.Visible = True
                txtPe1y.Visible = True
                txtPe1yInt.Visible = True
                txtPe1y.Text = Format(P1yy, "##,##0.00")
                txtPe1yInt.Text = Format(P1yy * 9.806, "##,##0.00")
                lblcmPe1y.Visible = True
                lblcmPe1yInt.Visible = True
                lblLetreroB1Y.Visible = True
                pbxB1y.Visible = True
                txtB1y.Visible = True
                txtB1y.Text = Format(B1yy, "##,##0.000")
                Paso = 12
            Case 12
                ' Pu shows Prr from step 5, and Mxuoy is filled from the result of SegundoOrdenY.
                pbxTexto.Image = pbxTextoPuMxuoNTC.Image
                lblLetreroPu.Visible = True
                pbxPu.Visible = True
                txtPu.Visible = True
                txtPuInt.Visible = True
                lblcmPu.Visible = True
                lblcmPuInt.Visible = True
                txtPu.Text = Format(Prr, "##,##0.00")
                txtPuInt.Text = Format(Prr * 9.806, "##,##0.00")
                lblLetreroMxuoy.Visible = True
                pbxMxuoy.Visible = True
                txtMxuoy.Visible = True
                txtMxuoyInt.Visible = True
                lblcmMxuoy.Visible = True
                lblcmMxuoyInt.Visible = True
                txtMxuoy.Text = Format(Mxuoyy, "##,##0.00")
                txtMxuoyInt.Text = Format(Mxuoyy * 9.806, "##,##0.00")
                Paso = 13
            Case 13
                ' Prr becomes Pr, Muoxx and Muoyy fill Mrx and Mry, and Mxuoxx and Mxuoyy fill the
                ' column moment boxes. The other form is then shown and focused, with its
                ' compression button made visible.
                With FormaDatosIRFlexoCompresion
                    .lblLetreroPr.Visible = True
                    .lblPr.Visible = True
                    .txtPr.Visible = True
                    .txtPrInt.Visible = True
                    .lblcmPr.Visible = True
                    .lblcmPrInt.Visible = True
                    .txtPr.Text = Format(Prr, "##,##0.00")
                    .txtPrInt.Text = Format(Prr * 9.806, "##,##0.00")
                    .grbFuerzas.Visible = True
                    .lblMrx.Visible = True
                    .txtMrx.Visible = True
                    .txtMrxInt.Visible = True
                    .lblcmMrx.Visible = True
                    .lblcmMrxInt.Visible = True
                    .txtMrx.Text = Format(Muoxx, "##,##0.00")
                    .txtMrxInt.Text = Format(Muoxx * 9.806, "##,##0.00")
                    .lblLetreroMomExt.Visible = True
                    .lblMry.Visible = True
                    .txtMry.Visible = True
                    .txtMryInt.Visible = True
                    .lblcmMry.Visible = True
                    .lblcmMryInt.Visible = True
                    .txtMry.Text = Format(Muoyy, "##,##0.00")
                    .txtMryInt.Text = Format(Muoyy * 9.806, "##,##0.00")
                    .lblLetreroMcolumna.Visible = True
                    .lblMxuox.Visible = True
                    .txtMxuox.Visible = True
                    .lblcmMxuox.Visible = True
                    .txtMxuoxInt.Visible = True
                    .lblcmMxuoxInt.Visible = True
                    .txtMxuox.Text = Format(Mxuoxx, "##,##0.00")
                    .txtMxuoxInt.Text = Format(Mxuoxx * 9.806, "##,##0.00")
                    .lbltxtMxuoy.Visible = True
                    .txtMxuoy.Visible = True
                    .lblcmMxuoy.Visible = True
                    .lblcmMxuoyInt.Visible = True
                    .txtMxuoyInt.Visible = True
                    .lblcmMxuoy.Visible = True
                    .txtMxuoy.Text = Format(Mxuoyy, "##,##0.00")
                    .txtMxuoyInt.Text = Format(Mxuoyy * 9.806, "##,##0.00")
                    .btnCalculaResistenciaCompresion.Visible = True
                    .Show()
                    .Focus()
                End With
        End Select
    End Sub

    Private Sub btnTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTexto.Click
        ' Hides both input groups so the picture chosen by the most recent step can be read.
        ' AutoSize lets the picture box take on the image's own size.
        grbX.Visible = False
        grbY.Visible = False
        pbxTexto.Visible = True
        pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
    End Sub

    Private Sub btnCargas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargas.Click
        ' Reverses btnTexto: it hides the picture and brings back both input groups with their
        ' values intact.
        pbxTexto.Visible = False
        grbX.Visible = True
        grbY.Visible = True
    End Sub

End Class

''' <summary>
''' Tension strength of a section with hole deductions and a shear-lag factor.
''' </summary>
Public Class TensionAISC_IR

    Const ModuloE As Integer = 2.04 * 10 ^ 6

    Sub New()
    End Sub

    ''' <summary>
    ''' All results come back through the ByRef arguments. If Aqui matches none of the three cases,
    ''' An, Ane, U and the shear-lag outputs keep whatever the caller passed in, and Rt2 is then
    ''' computed from that incoming Ane.
    ''' </summary>
    Sub Tension(ByVal Aqui As String, ByVal Conecta As String, ByVal w As Double, ByVal e As Double, ByVal Seccion As Seccion, ByVal Dt As Double, ByVal na As Double, ByVal nh As Double, ByRef An As Double, ByRef Ane As Double, ByVal g1 As Double, ByVal L1 As Double, ByRef d1 As Double, ByRef Dh As Double, ByRef Ap As Double, ByRef Aa As Double, ByRef X As Double, ByRef U1 As Double, ByRef U2 As Double, ByRef U As Double, ByRef Rt1 As Double, ByRef Rt2 As Double, ByRef Rt As Double)
        Dim a, b, c, d, g, h, f As Double
        ' The local names differ from the Seccion members they hold: h takes .tp, c takes .d, d
        ' takes .h and g takes .ta, so read the formulas below in terms of these locals.
        With Seccion
            a = .Area
            b = .b
            h = .tp
            c = .d
            d = .h
            g = .ta
        End With
        ' The hole width is the given diameter plus 0.2, so Dt = 1.9 gives Dh = 2.1.
        Dh = Dt + 0.2
        Select Case Aqui
            Case "Alma"
                If Conecta = "Tornillo" Then
                    ' Removes na holes through thickness g; with a = 20, na = 2, Dh = 2.1 and g =
                    ' 0.8 this gives 20 − 3.36 = 16.64.
                    An = a - na * Dh * g
                    d1 = g1 - h - Dh / 2
                    Ap = b * h / 2
                    Aa = g * d1 / 2
                    ' X is the area-weighted centroid of Ap at arm b/4 and Aa at arm g/2. U1 = 1 −
                    ' X/L1 shrinks as X grows or L1 shortens, so X = 2 and L1 = 10 give 0.8.
                    X = (Ap * b / 4 + Aa * g / 2) / (Ap + Aa)
                    U1 = 1 - X / L1
                    ' Four or more fasteners set a floor of 0.7. With fewer, U2 = 0, so U is
                    ' simply U1 unless U1 is negative.
                    If nh >= 4 Then
                        U2 = 0.7
                    Else
                        U2 = 0
                    End If
                    If U1 > U2 Then U = U1 Else U = U2
                    Ane = U * An
                Else
                    ' Any Conecta other than "Tornillo" takes this branch, where Ane is based on
                    ' the gross area a and An is left as passed in.
                    X = e + g / 2
                    If Especificacion = "AISC" Then
                        ' For example, L1 = 10, X = 2 and w = 4 give 3·100·0.8 / (300 + 16) =
                        ' 240/316 ≈ 0.759.
                        U = 3 * L1 ^ 2 * (1 - X / L1) / (3 * L1 ^ 2 + w ^ 2)
                    Else
                        U1 = 1 - X / L1
                        ' U2 steps down as L1 shortens relative to w. With L1 = 10: w = 4 meets 2w
                        ' = 8 and gives 1; w = 6 meets only 1.5w = 9 and gives 0.87; w = 8 meets
                        ' neither and gives 0.75.
                        If L1 >= 2 * w Then
                            U2 = 1
                        Else
                            If L1 >= 1.5 * w Then
                                U2 = 0.87
                            Else
                                U2 = 0.75
                            End If
                        End If
                        If U1 > U2 Then U = U1 Else U = U2
                    End If
                    Ane = U * a
                End If
            Case "Patin"
                ' A fixed count of four holes is deducted through thickness h, which holds .tp,
                ' whatever na is.
                f = 4
                An = a - f * Dh * h
                Ap = b * h
                Aa = g * d / 2
                ' Same centroid weighting as above, with Ap at arm h/2 and Aa at arm h + d/4,
                ' where d holds .h.
                X = (Ap * h / 2 + Aa * (h + d / 4)) / (Ap + Aa)
                U1 = 1 - X / L1
                ' When b is at least two thirds of c, which holds .d, the floor is 0.9; b = 20 and
                ' c = 30 meet 20 ≥ 20.
                If b >= 2 * c / 3 Then
                    U2 = 0.9
                Else
                    U2 = 0.85
                End If
                If U1 > U2 Then U = U1 Else U = U2
                Ane = U * An
            Case "Todo"
                f = 4
                ' Sets Ane directly from both hole deductions with no shear-lag factor, and An, U
                ' and X are not assigned here. With a = 20, Dh = 2.1, h = 1, na = 2 and g = 0.8,
                ' Ane is 20 − 8.4 − 3.36 = 8.24.
                Ane = a - f * Dh * h - na * Dh * g
        End Select
        ' Rt is the smaller of 0.9·Fy on the gross area and 0.75·Fu on Ane; a tie takes Rt2. For
        ' example, Fy = 2500, Fu = 4000, a = 20 and Ane = 14 give 45,000 and 42,000, so Rt =
        ' 42,000.
        Rt1 = 0.9 * Fy * a
        Rt2 = 0.75 * Fu * Ane
        If Rt1 < Rt2 Then Rt = Rt1 Else Rt = Rt2
    End Sub

End Class
