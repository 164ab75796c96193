' Drives a step-by-step second-order analysis of a column, one click of btnAdelante at a time. The
' shared field Paso picks which stage runs, and each stage either checks typed loads and stores
' them in fields, or reveals the next batch of computed results. Story and column loads are read
' first. The X-direction group is then checked and passed to a new AISC_FlexoCompresion object,
' and the Y-direction call reuses that same object, so X must finish before Y. The KeyPress
' handlers filter keys typed into the input boxes, the picture buttons swap the explanation image
' and the load groups, and the last stage copies Prr, Mrxx and Mryy into
' FormaDatosIRFlexoCompresion and shows it.
Partial Public Class SegundoOrden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click runs only the case matching Paso and then advances it; a failed check exits
    ''' before Paso changes, so the same step runs again on the next click. Paso jumps 4 to 6, 8 to
    ''' 10, 10 to 12, 14 to 17 and 18 to 20, each landing on an existing case, so the skipped
    ''' numbers are never visited.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        Select Case Paso
            Case 1
                ' Only emptiness is checked here, not whether the text is numeric.
                If txtL.Text = "" Then
                    MsgBox("Anota la longitud del entrepiso, L")
                    txtL.Focus()
                    Exit Sub
                Else
                    txtL.Text = L
                    ' Reveals the vertical-load row only now, so each input appears once the one
                    ' before it is accepted.
                    lblCargaVertical.Visible = True
                    lblPstory.Visible = True
                    txtPstory.Visible = True
                    txtPstoryInt.Visible = True
                    lblcmPstory.Visible = True
                    lblcmPstoryInt.Visible = True
                    txtPstory.Focus()
                    Paso = 2
                End If
            Case 2
                If Not IsNumeric(txtPstory.Text) Then
                    MsgBox("Anota la carga vertical total del entrepiso, Pstory")
                    Exit Sub
                Else
                    ' CDbl parses with the current culture. Text it can't read, such as "1..2",
                    ' which the key filter lets through, is refused above, as in the later steps.
                    PentreP = CDbl(txtPstory.Text)
                    ' The Int box repeats the value scaled by 9.806 and rounded to a whole number
                    ' with a group separator: 1,234.5 gives 12,105.507, shown as 12,106.
                    txtPstoryInt.Text = Format(PentreP * 9.806, "##,##0")
                    lblPAxial.Visible = True
                    lblPnt.Visible = True
                    txtPnt.Visible = True
                    txtPntInt.Visible = True
                    lblcmPnt.Visible = True
                    lblcmPntInt.Visible = True
                    txtPnt.Focus()
                    Paso = 3
                End If
            Case 3
                If Not IsNumeric(txtPnt.Text) Then
                    MsgBox("Anota la carga vertical total de la columna, Pti")
                    Exit Sub
                Else
                    ' Pti is passed to both second-order calls and is also added directly into Prr
                    ' at step 6.
                    Pti = CDbl(txtPnt.Text)
                    txtPntInt.Text = Format(Pti * 9.806, "##,##0")
                    grbX.Visible = True
                    txtHx.Focus()
                    Paso = 4
                End If
            Case 4
                ' The five X inputs are checked in a fixed order. Each accepted value is stored
                ' and its scaled copy shown before the next check, so a failure midway keeps the
                ' earlier values, and the next click re-reads all five from the start.
                If Not IsNumeric(txtHx.Text) Then
                    MsgBox("Anota el valor de Cortante de entrepiso en X, Hx")
                    Exit Sub
                Else
                    Hx = CDbl(txtHx.Text)
                    txtHxInt.Text = Format(Hx * 9.806, "##,##0")
                    If Not IsNumeric(txtPltx.Text) Then
                        MsgBox("Anota el valor de la Carga axial por desplazamiento horizontal en X, Pltx")
                        Exit Sub
                    Else
                        Pltxx = CDbl(txtPltx.Text)
                        txtPltxInt.Text = Format(Pltxx * 9.806, "##,##0")
                        If Not IsNumeric(txtMntx.Text) Then
                            MsgBox("Anota el valor del Momemnto por carga vertical en X, Mntx")
                            Exit Sub
                        Else
                            Mntx = CDbl(txtMntx.Text)
                            txtMntxInt.Text = Format(Mntx * 9.806, "##,##0")
                            If Not IsNumeric(txtMltx.Text) Then
                                MsgBox("Anota el valor del Momemnto por carga horizontal en X, Mltx")
                                Exit Sub
                            Else
                                Mltx = CDbl(txtMltx.Text)
                                txtMltxInt.Text = Format(Mltx * 9.806, "##,##0")
                                If Not IsNumeric(txtDeltaX.Text) Then
                                    MsgBox("Anota el valor del Desplazamiento de entrepiso en X, Deltax")
                                    Exit Sub
                                Else
                                    ' DeltaX gets no scaled copy, unlike the other four X inputs.
                                    DeltaXx = CDbl(txtDeltaX.Text)
                                    ' A fresh AISC_FlexoCompresion is created each time this
                                    ' branch succeeds; step 6 calls SegundoOrdenY on this same
                                    ' instance.
                                    FlexocompresionAISC = New AISC_FlexoCompresion
                                    ' 0.85 is passed as a fixed argument beside the story and
                                    ' column data; the last six arguments are the variables the
                                    ' later display steps read: Pesx, B2xx, P1xx, B1xx, Prrx and
                                    ' Mrxx.
                                    FlexocompresionAISC.SegundoOrdenX(Lxx, Perfil.Ix, Lentre, PentreP, Pti, Pltxx, Hx, DeltaXx, Mntx, Mltx, 0.85, _
                            Pesx, B2xx, P1xx, B1xx, Prrx, Mrxx)
                                    grbY.Visible = True
                                    txtHy.Focus()
                                    ' Goes straight to 6; there is no case 5.
                                    Paso = 6
                                End If
                            End If
                        End If
                    End If
                End If
            Case 6
                ' Same ordered check as the X group, but only a failure on Hy puts focus back on
                ' its box.
                If Not IsNumeric(txtHy.Text) Then
                    MsgBox("Anota el valor de Cortante de entrepiso en Y, Hy")
                    txtHy.Focus()
                    Exit Sub
                Else
                    Hy = CDbl(txtHy.Text)
                    txtHyInt.Text = Format(Hy * 9.806, "##,##0")
                    If Not IsNumeric(txtPlty.Text) Then
                        MsgBox("Anota el valor de la Carga axial por desplazamiento horizontal en Y, Plty")
                        Exit Sub
                    Else
                        Pltyy = CDbl(txtPlty.Text)
                        txtPltyInt.Text = Format(Pltyy * 9.806, "##,##0")
                        If Not IsNumeric(txtMntY.Text) Then
                            MsgBox("Anota el valor del Momemnto por carga vertical en Y, Mnty")
                            Exit Sub
                        Else
                            Mnty = CDbl(txtMntY.Text)
                            txtMntYInt.Text = Format(Mnty * 9.806, "##,##0")
                            If Not IsNumeric(txtMltY.Text) Then
                                MsgBox("Anota el valor del Momemnto por carga horizontal en Y, Mlty")
                                Exit Sub
                            Else
                                Mlty = CDbl(txtMltY.Text)
                                txtMltYInt.Text = Format(Mlty * 9.806, "##,##0")
                                If Not IsNumeric(txtDeltaY.Text) Then
                                    MsgBox("Anota el valor del Desplazamiento de entrepiso en Y, Deltay")
                                    Exit Sub
                                Else
                                    DeltaYy = CDbl(txtDeltaY.Text)
                                ' Uses the FlexocompresionAISC instance built in step 4; in this
                                ' handler Paso only becomes 6 at the end of step 4, so the
                                ' instance exists by the time this runs.
                                FlexocompresionAISC.SegundoOrdenY(Lyy, Perfil.Iy, Lentre, PentreP, Pti, Pltyy, Hy, DeltaYy, Mnty, Mlty, 0.85, _
                        Pesy, B2yy, P1yy, B1yy, Prry, Mryy)
                                    ' Prr adds the column load to the two directional results: Pti
                                    ' 100, Prrx 20 and Prry 15 give 135.
                                    Prr = Pti + Prrx + Prry
                                    ' The example picture is hidden here because the results that
                                    ' follow take its place on the form.
                                    pbxEjemplo.Visible = False
                                    lblLetreroFactoresAmplificacion.Visible = True
                                    Paso = 7
                                End If
                            End If
                        End If
                    End If
                End If
            ' From here on each click only reveals results already computed in steps 4 and 6.
            ' Nothing is recalculated, so editing an input box after step 6 changes none of the
            ' values shown.
            Case 7
                btnTexto.Visible = True
                btnCargas.Visible = True
                lblRm.Visible = True
                ' pbxTexto copies its image from pbxTextoB2 here; later steps copy from
                ' pbxTextoB1, pbxTextoMrx and pbxTextoFinal to match the result being revealed.
                pbxTexto.Image = pbxTextoB2.Image
                pbxPeX.Visible = True
                txtPeX.Visible = True
                txtPeXInt.Visible = True
                ' The first box shows the computed value as it is and the Int box repeats it
                ' scaled by 9.806, both rounded to whole numbers.
                txtPeX.Text = Format(Pesx, "##,##0")
                txtPeXInt.Text = Format(Pesx * 9.806, "##,##0")
                lblcmPeX.Visible = True
                lblcmPeXInt.Visible = True
                Paso = 8
            Case 8
                lblLetreroB2x.Visible = True
                pbxB2x.Visible = True
                txtB2x.Visible = True
                ' Amplification factors keep three decimals, so 1.0734 is shown as 1.073.
                txtB2x.Text = Format(B2xx, "##,##0.000")
                Paso = 10
            Case 10
                pbxTexto.Image = pbxTextoB1.Image
                lblLx.Visible = True
                txtLx.Visible = True
                lblcmLx.Visible = True
                lblIx.Visible = True
                txtIx.Visible = True
                lblcmIx.Visible = True
                txtLx.Text = Format(Lxx, "##,##0.00")
                ' Ix and Iy are read from Perfil, the same values that were passed into the
                ' second-order calls.
                txtIx.Text = Format(Perfil.Ix, "##,##0")
                lblKx.Visible = True
                lblCm.Visible = True
                lblK1.Visible = True
                pbxPe1x.Visible = True
                lblEulerX.Visible = True
                txtPe1x.Visible = True
                txtPe1xInt.Visible = True
                txtPe1x.Text = Format(P1xx, "##,##0")
                txtPe1xInt.Text = Format(P1xx * 9.806, "##,##0")
                lblcmPe1x.Visible = True
                lblcmPe1xInt.Visible = True
                lblLetreroB1X.Visible = True
                pbxB1x.Visible = True
                txtB1x.Visible = True
                txtB1x.Text = Format(B1xx, "##,##0.000")
                Paso = 12
            Case 12
                pbxTexto.Image = pbxTextoMrx.Image
                lblLetreroMxuox.Visible = True
                pbxMrx.Visible = True
                txtMrx.Visible = True
                txtMrxInt.Visible = True
                ' Moments keep two decimals in both boxes, unlike the whole-number loads.
                txtMrx.Text = Format(Mrxx, "##,##0.00")
                txtMrxInt.Text = Format(Mrxx * 9.806, "##,##0.00")
                lblcmMrx.Visible = True
                lblcmMrxInt.Visible = True
                Paso = 13
            Case 13
                ' The Y results reuse the B2 and B1 explanation images in the same order as X.
                pbxTexto.Image = pbxTextoB2.Image
                lblEulerY.Visible = True
                pbxPeY.Visible = True
                txtPeY.Visible = True
                txtPeYInt.Visible = True
                txtPeY.Text = Format(Pesy, "##,##0")
                txtPeYInt.Text = Format(Pesy * 9.806, "##,##0")
                lblcmPeY.Visible = True
                lblcmPeYInt.Visible = True
                Paso = 14
            Case 14
                lblLetreroB2y.Visible = True
                pbxB2y.Visible = True
                txtB2y.Visible = True
                txtB2y.Text = Format(B2yy, "##,##0.000")
                Paso = 17
            Case 17
                pbxTexto.Image = pbxTextoB1.Image
                lblLy.Visible = True
                txtLy.Visible = True
                lblcmLy.Visible = True
                lblIy.Visible = True
                txtIy.Visible = True
                lblcmIy.Visible = True
                txtLy.Text = Format(Lyy, "##,##0.00")
                txtIy.Text = Format(Perfil.Iy, "##,##0")
                lblLetreroEulenEntreY.Visible = True
                pbxPe1y.Visible = True
                txtPe1y.Visible = True
                txtPe1yInt.Visible = True
                txtPe1y.Text = Format(P1yy, "##,##0")
                txtPe1yInt.Text = Format(P1yy * 9.806, "##,##0")
                lblcmPe1y.Visible = True
                lblcmPe1yInt.Visible = True
                lblLetreroB1Y.Visible = True
                pbxB1y.Visible = True
                txtB1y.Visible = True
                txtB1y.Text = Format(B1yy, "##,##0.000")
                Paso = 18
            Case 18
                pbxTexto.Image = pbxTextoFinal.Image
                lblLetreroMxuoy.Visible = True
                pbxMry.Visible = True
                txtMry.Visible = True
                txtMryInt.Visible = True
                txtMry.Text = Format(Mryy, "##,##0.00")
                txtMryInt.Text = Format(Mryy * 9.806, "##,##0.00")
                lblcmMry.Visible = True
                lblcmMryInt.Visible = True

                ' Prr is revealed last, after both moments, because it combines the results of
                ' both directions.
                lblLetreroPr.Visible = True
                pbxPr.Visible = True
                txtPr.Visible = True
                txtPrInt.Visible = True
                lblcmPr.Visible = True
                lblcmPrInt.Visible = True
                txtPr.Text = Format(Prr, "##,##0.00")
                txtPrInt.Text = Format(Prr * 9.806, "##,##0.00")
                Paso = 20
            ' Paso stays at 20, so every later click copies the values again and shows the other
            ' form again.
            Case 20
                ' FormaDatosIRFlexoCompresion is used through its default instance, so repeated
                ' clicks fill the same form; Prr, Mrxx and Mryy are written as text with two
                ' decimals, each with its scaled copy.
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
                    .txtMrx.Text = Format(Mrxx, "##,##0.00")
                    .txtMrxInt.Text = Format(Mrxx * 9.806, "##,##0.00")

                    .lblLetreroMomExt.Visible = True
                    .lblMry.Visible = True
                    .txtMry.Visible = True
                    .txtMryInt.Visible = True
                    .lblcmMry.Visible = True
                    .lblcmMryInt.Visible = True
                    .txtMry.Text = Format(Mryy, "##,##0.00")
                    .txtMryInt.Text = Format(Mryy * 9.806, "##,##0.00")
                    .btnCalculaResistenciaCompresion.Visible = True
                    .Show()
                    .Focus()
                End With
        End Select
    End Sub
    ''' <summary>
    ''' Shows the example picture at its natural size and hides the explanation and both load
    ''' groups; step 6 hides the picture again once the Y results are computed.
    ''' </summary>
    Private Sub btnEjemplo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pbxEjemplo.Visible = True
        pbxEjemplo.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTexto.Visible = False
        grbX.Visible = False
        grbY.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the explanation image and hides both load groups; btnCargas does the reverse, and
    ''' neither button changes Paso.
    ''' </summary>
    Private Sub btnTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTexto.Click
        pbxTexto.Visible = True
        pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
        grbX.Visible = False
        grbY.Visible = False
    End Sub
    ''' <summary>
    ''' pbxEjemplo is left as it is, so if the example picture is showing it stays visible beside
    ''' the groups.
    ''' </summary>
    Private Sub btnCargas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargas.Click
        pbxTexto.Visible = False
        grbX.Visible = True
        grbY.Visible = True
    End Sub
    ''' <summary>
    ''' Accepts digits (48 to 57), the period (46), the comma (44) and backspace (8). The test first
    ''' rejects everything below 46, above 57, and the slash (47), then lets comma and backspace
    ''' through. A rejected key shows a message, clears the whole box and is suppressed, so typing
    ''' '-' after '12' leaves the box empty. KeyAscii is a shared field that every handler
    ''' overwrites.
    ''' </summary>
    Private Sub txtL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub
            If KeyAscii = 8 Then Exit Sub
            MsgBox("Anota un número")
            ' Clearing throws away everything typed so far, not only the refused key.
            txtL.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same filter as txtL; the eleven handlers after txtL are identical copies, so a change to the
    ''' allowed keys must be repeated in each.
    ''' </summary>
    Private Sub txtPstory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPstory.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub
            If KeyAscii = 8 Then Exit Sub
            MsgBox("Anota un número")
            txtPstory.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtPnt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPnt.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtPnt.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtHx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHx.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtHx.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtPltx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPltx.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtPltx.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtMntx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMntx.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtMntx.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtMltx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMltx.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtMltx.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Pasting does not raise KeyPress, so a box can still hold text this filter would refuse; the
    ''' IsNumeric check in step 4 is what stops it.
    ''' </summary>
    Private Sub txtDeltaX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeltaX.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtDeltaX.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtHy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHy.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtHy.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtPlty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPlty.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtPlty.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub txtMntY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMntY.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtMntY.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Delete does not raise KeyPress, so it works in every filtered box without passing through
    ''' this check.
    ''' </summary>
    Private Sub txtMltY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMltY.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then Exit Sub 'para coma
            If KeyAscii = 8 Then Exit Sub 'para retroceso de borrado
            MsgBox("Anota un número")
            txtMltY.Text = ""
            e.Handled = True
        End If
    End Sub
End Class
