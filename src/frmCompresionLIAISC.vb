''' <summary>
''' Walks the user one click at a time through a compression strength check, revealing intermediate
''' results already held in shared variables rather than computing them here. The Load handler
''' resets the shared step counter Paso to 1 and shows the section properties. Each click of
''' btnAdelante then runs the Case matching Paso, makes that step's controls visible, fills them and
''' sets Paso to the next step. Steps 7 and 9 can jump ahead, skipping the effective-width steps
''' when they do not apply. Values such as Lrxx, Fexy, Aee and Rcc must be set before the form
''' opens, and the last step writes the strength and slenderness back onto FormaDatosLICompresion.
''' </summary>
Public Class frmCompresionLIAISC

    ''' <summary>
    ''' Resetting Paso here means the walkthrough restarts from step 1 each time the form loads.
    ''' Every value uses the pattern ##,##0.00, so 12345.678 shows as 12,345.68.
    ''' </summary>
    Private Sub frmCompresionLIAISC_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Paso = 1
        With Perfil
            lblNombre.Text = .Nombre
            lblArea.Text = Format(.Area, "##,##0.00")
            lblrx.Text = Format(.rx, "##,##0.00")
            lblb.Text = Format(.b, "##,##0.00")
            lbltp.Text = Format(.tp, "##,##0.00")
            lblLx.Text = Format(Lxx, "##,##0.00")
        End With
    End Sub

    Private Sub btnAdelante_Click(sender As System.Object, e As System.EventArgs) Handles btnAdelante.Click
        ' Paso selects the single step run per click. Each Case ends by assigning the next value,
        ' and a Case that assigns nothing leaves the form on the same step.
        Select Case Paso

            Case 1
                ' Only the strings Plana and Cajon are handled. Any other Alma value leaves Paso
                ' at 1, so further clicks repeat this step with no visible change.
                Select Case Alma

                    Case "Plana"
                        lblLetreroPlana.Visible = True
                        lblPlana.Visible = True
                        lblPlana.BackColor = Color.Green
                        ' Both branches show Lrxx in the same box, and only the picture differs:
                        ' one for values below 80, the other for 80 and above. For example, Lrxx =
                        ' 80 takes the Else branch.
                        If Lrxx < 80 Then
                            pbxLr80.Visible = True
                            txtLr80.Visible = True
                            txtLr80.Text = Format(Lrxx, "##,##0.00")
                            pbxLr80.Image = pbxLr80Menor.Image
                        Else
                            pbxLr80.Visible = True
                            txtLr80.Visible = True
                            txtLr80.Text = Format(Lrxx, "##,##0.00")
                            pbxLr80.Image = pbxLr80Mayor.Image
                        End If
                        Paso = 2

                    Case "Cajon"
                        lblLetreroCajon.Visible = True
                        lblEspacio.Visible = True
                        lblEspacio.BackColor = Color.Green
                        ' Same pattern as the Plana case but with 75 as the dividing value, so
                        ' Lrxx = 74.99 shows the lower image.
                        If Lrxx < 75 Then
                            pbxLr75.Visible = True
                            txtLr75.Visible = True
                            txtLr75.Text = Format(Lrxx, "##,##0.00")
                            pbxLr75.Image = pbxLr75Menor.Image
                        Else
                            pbxLr75.Visible = True
                            txtLr75.Visible = True
                            txtLr75.Text = Format(Lrxx, "##,##0.00")
                            pbxLr75.Image = pbxLr75Mayor.Image
                        End If
                        Paso = 2
                End Select


            Case 2
                Select Case Alma
                    Case "Plana"
                        ' The same Lrxx < 80 test as step 1 decides which of the two boxes
                        ' receives Lcrxx. That box is highlighted and the other is reset to white,
                        ' while both pictures stay visible for comparison.
                        If Lrxx < 80 Then
                            pbxKLr72.Visible = True
                            txtKLr72.Visible = True
                            txtKLr72.Text = Format(Lcrxx, "##,##0.00")
                            txtKLr72.BackColor = Color.YellowGreen
                            txtKLr32.BackColor = Color.White
                            pbxKLr32.Visible = True
                            txtKLr32.Visible = True

                        Else
                            pbxKLr72.Visible = True
                            txtKLr72.Visible = True
                            txtKLr32.Text = Format(Lcrxx, "##,##0.00")
                            txtKLr32.BackColor = Color.YellowGreen
                            pbxKLr32.Visible = True
                            txtKLr32.Visible = True
                            txtKLr72.BackColor = Color.White
                            ' The 200 limit is checked only in this Else branch. When it is
                            ' exceeded, the Next button is hidden so the walkthrough stops, and
                            ' Klrr is shown on the data form so the input can be changed. Paso is
                            ' still set to 3 below, but that step cannot be reached without the
                            ' button.
                            If Klrr > 200 Then
                                MsgBox("La relación de esbeltez equivalente KL/r es mayor de 200, aumenta la sección o disminuye la longitud")
                                FormaDatosLICompresion.lblKLx.Visible = True
                                FormaDatosLICompresion.txtKLx.Visible = True
                                FormaDatosLICompresion.txtKLx.Text = Format(Klrr, "##,##0.00")
                                FormaDatosLICompresion.Focus()
                                btnAdelante.Visible = False
                            End If
                        End If
                        Paso = 3

                    Case "Cajon"
                        ' These three lines repeat what step 1 already made visible for Cajon, so
                        ' they change nothing when step 1 ran.
                        lblLetreroCajon.Visible = True
                        lblEspacio.Visible = True
                        lblEspacio.BackColor = Color.Green
                        ' Mirror of the Plana logic with 75 as the dividing value: txtKLr60
                        ' receives Lcrxx below 75, and txtKLr45 receives it otherwise.
                        If Lrxx < 75 Then
                            pbxKLr60.Visible = True
                            txtKLr60.Visible = True
                            txtKLr60.Text = Format(Lcrxx, "##,##0.00")
                            txtKLr60.BackColor = Color.YellowGreen
                            txtKLr45.BackColor = Color.White
                            pbxKLr45.Visible = True
                            txtKLr45.Visible = True

                        Else
                            pbxKLr45.Visible = True
                            txtKLr45.Visible = True
                            txtKLr45.Text = Format(Lcrxx, "##,##0.00")
                            txtKLr45.BackColor = Color.YellowGreen
                            pbxKLr60.Visible = True
                            txtKLr60.Visible = True
                            txtKLr60.BackColor = Color.White
                            ' Same stop as in the Plana branch. The button is hidden and Klrr is
                            ' sent to the data form when it exceeds 200.
                            If Klrr > 200 Then
                                MsgBox("La relación de esbeltez equivalente KL/r es mayor de 200, aumenta la sección o disminuye la longitud")
                                FormaDatosLICompresion.lblKLx.Visible = True
                                FormaDatosLICompresion.txtKLx.Visible = True
                                FormaDatosLICompresion.txtKLx.Text = Format(Klrr, "##,##0.00")
                                FormaDatosLICompresion.Focus()
                                btnAdelante.Visible = False
                            End If
                        End If

                        Paso = 3

                End Select
            Case 3
                lblEsfuerzoPandeo.Visible = True
                pbxFex.Visible = True
                txtFex.Visible = True
                lblcmFex.Visible = True
                txtFexInt.Visible = True
                lblcmFexInt.Visible = True
                ' The Int box shows the same value multiplied by 0.09806; for example, Fexy = 2000
                ' gives 196.12.
                txtFex.Text = Format(Fexy, "##,##0.00")
                txtFexInt.Text = Format((Fexy * 0.09806), "##,##0.00")
                Paso = 4

            Case 4
                pbxLimite.Visible = True
                txtLimite.Visible = True
                ' The ratio Fy / Fexy picks which of the two boxes receives FcrCompresionLI. Both
                ' get the same number, so the choice only moves the green highlight. For example,
                ' Fy = 2530 and Fexy = 1500 give 1.69, below 2.25, so txtFcrx is filled. These
                ' boxes are filled here but only made visible in step 5.
                If Fy / Fexy < 2.25 Then
                    pbxLimite.Image = pbxLimiteMenor.Image
                    txtFcrx.Text = Format(FcrCompresionLI, "##,##0.00")
                    txtFcrxInt.Text = Format((FcrCompresionLI * 0.09806), "##,##0.00")
                    txtFcrx.BackColor = Color.YellowGreen
                    txtFcrxInt.BackColor = Color.YellowGreen
                    txtF87x.BackColor = Color.White
                    txtF87xInt.BackColor = Color.White
                Else
                    pbxLimite.Image = pbxLimiteMayor.Image
                    txtF87x.Text = Format(FcrCompresionLI, "##,##0.00")
                    txtF87xInt.Text = Format((FcrCompresionLI * 0.09806), "##,##0.00")
                    txtF87x.BackColor = Color.YellowGreen
                    txtF87xInt.BackColor = Color.YellowGreen
                    txtFcrx.BackColor = Color.White
                    txtFcrxInt.BackColor = Color.White
                End If
                ' A displayed 2.25 can come from either branch because of rounding; for example,
                ' 2.249 is below the limit but shows as 2.25.
                txtLimite.Text = Format((Fy / Fexy), "##,##0.00")
                Paso = 5


            Case 5
                ' Reveals both candidate boxes filled in step 4, with the chosen one already
                ' highlighted.
                lblLimite.Visible = True
                pbxFcrx.Visible = True
                txtFcrx.Visible = True
                lblcmFcrx.Visible = True
                txtFcrxInt.Visible = True
                lblcmFcrxInt.Visible = True
                pbxF87x.Visible = True
                txtF87x.Visible = True
                lblcmF87x.Visible = True
                txtF87xInt.Visible = True
                lblcmF87xInt.Visible = True
                Paso = 6

            Case 6
                lblPandeoLocal.Visible = True
                lblLetreroLimite.Visible = True
                pbxLra.Visible = True
                txtLra.Visible = True
                ' LamdaLI is shown as the limit and Perfil.LamP as the section's ratio. They are
                ' not compared here; step 7 decides through TipoCompresion.
                txtLra.Text = Format(LamdaLI, "##,##0.00")
                pbxhta.Visible = True
                txthta.Visible = True
                txthta.Text = Format(Perfil.LamP, "##,##0.00")
                Paso = 7


            Case 7
                lblLetreroPatines.Visible = True
                ' A TipoCompresion below 4 jumps straight to step 10, skipping steps 8 and 9.
                ' Otherwise LamP is compared with lamalamraa to decide whether those steps run.
                If TipoCompresion < 4 Then
                    lblLetreroPatines.Text = "Como  b / t   es menor que el límite, no existe pandeo lateral"
                    lblLetreroPatines.BackColor = Color.Green
                    Paso = 10
                Else
                    lblLetreroPatines.Text = "Como  b / t   es mayor que el límite, se revisará la relación de esfuerzos"
                    lblLetreroPatines.BackColor = Color.Red
                    pbxLamdaaLamdara.Visible = True
                    txtLamdaaLamdara.Visible = True
                    txtLamdaaLamdara.Text = Format(lamalamraa, "##,##0.00")

                    ' Equality counts as the smaller case, so LamP = lamalamraa skips to step 11
                    ' without an effective width. A larger LamP goes on to step 8.
                    If Perfil.LamP <= lamalamraa Then
                        pbxLamdaaLamdara.Image = pbxLamdaLamraMenor.Image
                        lblrelacionbt.Visible = True
                        lblrelacionbt.Text = "La relación  b / t  es menor ;  el ancho efectivo es igual al ancho total, no hay pandeo local"
                        Paso = 11
                    Else
                        pbxLamdaaLamdara.Image = pbxLamdaLamraMayor.Image
                        lblrelacionbt.Visible = True
                        lblrelacionbt.Text = "La relación  b / t  es mayor ;  se calculará el ancho efectivo"
                        Paso = 8
                    End If
                End If


            Case 8
                lblConstantesCpatines.Visible = True
                lblc1patin.Visible = True
                lblc2Patin.Visible = True
                pbxFelp.Visible = True
                txtFela.Visible = True
                txtFelaInt.Visible = True
                lblcmFela.Visible = True
                lblcmFelaInt.Visible = True
                ' Felaa and its 0.09806-scaled twin are displayed; for example, 3000 gives 294.18.
                txtFela.Text = Format(Felaa, "##,##0.00")
                txtFelaInt.Text = Format((Felaa * 0.09806), "##,##0.00")
                Paso = 9

            Case 9
                lblCalculobe.Visible = True
                pbxbe.Visible = True
                txtbe.Visible = True
                txtbe.Text = Format(bee, "##,##0.00")
                lblbangulo.Visible = True
                txtb.Visible = True
                lblcmb.Visible = True
                txtb.Text = Format(Perfil.b, "##,##0.00")
                ' When bee exceeds the full width b, a notice is shown and step 10 is skipped. A
                ' bee equal to or below b continues to step 10, which shows Aee against the gross
                ' area.
                If bee > Perfil.b Then
                    lblletrerobe.Visible = True
                    Paso = 11
                Else
                    Paso = 10
                End If


            Case 10
                ' Reached either from step 7 (TipoCompresion < 4) or from step 9 (bee not above
                ' b).
                lblCalculoAeAlma.Visible = True
                pbxAe.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True
                txtAe.Text = Format(Aee, "##,##0.00")
                lblAg.Visible = True
                txtAg.Visible = True
                txtAg.Text = Format(Perfil.Area, "##,##0.00")
                Paso = 11

            Case 11
                ' A positive Area - Aee means the effective area is smaller, so the effective-area
                ' image is used; zero or negative uses the gross-area image. This is the exact
                ' complement of the Aee >= Perfil.Area test in step 13, so the two steps always
                ' agree.
                If Perfil.Area - Aee > 0 Then
                    pbxPn.Image = pbxPnAe.Image
                Else
                    pbxPn.Image = pbxPnAg.Image
                End If
                lblRnCompresion.Visible = True
                pbxPn.Visible = True
                txtPn.Visible = True
                lblcmPn.Visible = True
                txtPnInt.Visible = True
                lblcmPnInt.Visible = True
                ' Pnc is divided by 1000 for display, and the second box also multiplies by 9.806;
                ' for example, Pnc = 50000 shows 50.00 and 490.30.
                txtPn.Text = Format(Pnc / 1000, "##,##0.00")
                txtPnInt.Text = Format(((Pnc * 9.806) / 1000), "##,##0.00")
                Paso = 12

            Case 12
                lblResistenciaMaxima.Visible = True
                pbxPc.Visible = True
                txtPc.Visible = True
                lblcmPc.Visible = True
                txtPcInt.Visible = True
                lblcmPcInt.Visible = True
                ' Rcc uses the same scaling as Pnc, and step 13 copies these same two numbers to
                ' the data form.
                txtPc.Text = Format(Rcc / 1000, "##,##0.00")
                txtPcInt.Text = Format(((Rcc * 9.806) / 1000), "##,##0.00")
                Paso = 13

            Case 13
                ' Hiding the button ends the walkthrough. Only reloading the form resets Paso to
                ' 1.
                btnAdelante.Visible = False
                FormaDatosLICompresion.lblLetreroRc.Visible = True
                ' The heading says local buckling entered the result only when Aee is below the
                ' gross area, matching the image choice in step 11.
                If Aee >= Perfil.Area Then
                    FormaDatosLICompresion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión"
                Else
                    FormaDatosLICompresion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
                End If
                FormaDatosLICompresion.lblRc.Visible = True
                FormaDatosLICompresion.txtRc.Visible = True
                FormaDatosLICompresion.txtRcInt.Visible = True
                FormaDatosLICompresion.lblcmRc.Visible = True
                FormaDatosLICompresion.lblcmRcInt.Visible = True
                FormaDatosLICompresion.txtRc.Text = Format(Rcc / 1000, "##,##0.00")
                FormaDatosLICompresion.txtRcInt.Text = Format((Rcc * 9.806 / 1000), "##,##0.00")
                FormaDatosLICompresion.lblKLrEquivalente.Visible = True
                ' For AISC, only the equivalent Klrr is reported back to the data form. For other
                ' specifications, both KLrxx and KLrzz are shown.
                If Especificacion = "AISC" Then
                    FormaDatosLICompresion.lblKLrEquivalente.Text = "Lc/r equivalente"
                    FormaDatosLICompresion.lblKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Text = Format(Klrr, "##,##0.00")

                Else
                    FormaDatosLICompresion.lblKLrEquivalente.Text = "KL/r equivalente"
                    FormaDatosLICompresion.lblKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Text = Format(KLrxx, "##,##0.00")
                    FormaDatosLICompresion.lblKLz.Visible = True
                    FormaDatosLICompresion.txtKLz.Visible = True
                    FormaDatosLICompresion.txtKLz.Text = Format(KLrzz, "##,##0.00")
                End If
                ' Focus returns to the data form so the results just written there are seen, while
                ' this form stays open.
                FormaDatosLICompresion.Focus()
        End Select
    End Sub
End Class
