' Walks the user through a beam flexure check one button click at a time, filling and revealing
' this form's controls for each stage. Stages run from profile properties and plastic moment,
' through the Lp and Lr limit lengths, lateral and local buckling, to the final resistance. It
' computes nothing itself: it formats and shows values already held in Perfil and the form's
' fields. The field Paso records which stage the next click shows. Each stage sets Paso to the
' next one, skipping stages that the Lb, Lr and slenderness checks rule out, and the last stage
' copies the results onto one of two data forms chosen by Fuerza.
Partial Public Class frmFlexionAISC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click runs only the Case that matches Paso and then moves Paso forward, so stages
    ''' appear in order and controls from earlier stages stay visible. A Paso outside 1 to 11
    ''' matches no Case, so the click does nothing.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        ' Every stage formats with "##,##0.00" or "##,##0", which adds thousands grouping and
        ' rounds. For example, 12345.678 shows as 12,345.68 with two decimals and as 12,346 with
        ' none.
        Select Case Paso
            ' The slenderness limits LamdaP2, LamdaP3, LamdaA2 and LamdaA3 are shown beside the
            ' profile's own ratios LamP and LamA, so the user can compare them by eye before the
            ' next stages act on the comparison.
            Case 1 'Muestra las caracteristicas del perfil y llama la propiedad del perfil de la viga
                With Perfil
                    lblNombre.Text = .Nombre
                    lblb.Text = Format(.b, "##,##0.00")
                    lbltp.Text = Format(.tp, "##,##0.00")
                    lbld.Text = Format(.d, "##,##0.00")
                    lblta.Text = Format(.ta, "##,##0.00")
                    lblZx.Text = Format(.Zx, "##,##0")
                    lblSx.Text = Format(.Sx, "##,##0")
                    lblIy.Text = Format(.Iy, "##,##0")
                    lblry.Text = Format(.ry, "##,##0.00")
                    lblCa.Text = Format(.Ca, "##,##0")
                    lblJ.Text = Format(.J, "##,##0")
                    lblb2t.Text = Format(.LamP, "##,##0.00")
                    lblht.Text = Format(.LamA, "##,##0.00")
                    txtLpp.Text = Format(LamdaP2, "##,##0.00")
                    txtLrp.Text = Format(LamdaP3, "##,##0.00")
                    txtLpa.Text = Format(LamdaA2, "##,##0.00")
                    txtLra.Text = Format(LamdaA3, "##,##0.00")

                End With
                pbxMp.Visible = True
                ' Moments appear twice: divided by 100000, and multiplied by 9.806 before the same
                ' division for the "Int" box. For example, Mpp = 2,500,000 shows 25.00 and 245.15.
                txtMp.Text = Format(Mpp / (100000), "##,##0.00")
                txtMpInt.Text = Format(Mpp * 9.806 / (100000), "##,##0.00")
                txtMp.Visible = True
                txtMpInt.Visible = True
                lblcmMp.Visible = True
                lblcmMpInt.Visible = True

                ' TipoPatin 1 or 2 shows the yielding moment MrFF. Any other value shows only the
                ' notice that Mp is kept for calculation. Both branches continue to the Lp stage,
                ' so Lp is always shown.
                If TipoPatin = 1 Or TipoPatin = 2 Then  ' 1Compacto solo Fluencia,2 Compacto Fluencia y Pandeo Lateral
                    lblFluencia.Visible = True
                    lblFluencia.Text = "La sección es Compacta existe Momento por Fluencia"
                    lblLetreroMrFluencia.Visible = True
                    lblLetreroMp.Visible = True
                    lblPatinesCompctos.Visible = True
                    txtFluencia.Text = Format(MrFF / (100000), "##,##0.00")
                    txtFluenciaInt.Text = Format(MrFF * 9.806 / (100000), "##,##0.00")
                    pbxFluencia.Visible = True
                    txtFluencia.Visible = True
                    txtFluenciaInt.Visible = True
                    lblcmFluencia.Visible = True
                    lblcmFluenciaInt.Visible = True

                    'SI el perfil es Compacta muestra el Lp y lo compara con el Lb para saber si tiene pandeo lateral
                    Paso = 2
                Else
                    lblFluencia.Visible = True
                    lblFluencia.Text = "El patín es No Compacto, no hay falla por fluencia, pero se obtiene Mp para fines de cálculo"
                    Paso = 2
                End If

            ' This stage always runs right after stage 1 and only reveals Lpp. The Lb comparison
            ' waits for the next click.
            Case 2 ' Si es compacto pone donde van los limites de Lp
                lblLetreroLp.Visible = True
                txtLp.Text = Format(Lpp, "##,##0.00")
                pbxLp.Visible = True
                txtLp.Visible = True
                lblcmLp.Visible = True

                Paso = 3

            Case 3 'Muestra el Lb o longitud no arriostrada y la compara con Lp si es Pandeo Lateral lo muestra
                lblLetreroLb.Visible = True
                lblLb.Visible = True
                lblcmLb.Visible = True
                txtLb.Visible = True
                txtLb.Text = Format(Lbb, "##,##0.00")

                ' Lbb equal to Lpp falls into the Else branch and is treated as lateral buckling.
                ' With Lbb below Lpp, Paso jumps to 8, so the Lr, Cb, lateral moment and Fcr
                ' stages (4 to 7) never appear.
                If Lbb < Lpp Then
                    lblLetreroLateral.Visible = True
                    lblLetreroLateral.Text = "Lb es menor que Lp no hay pandeo lateral"

                    Paso = 8
                Else
                    lblLetreroLateral.Visible = True
                    lblLetreroLateral.BackColor = Color.Tomato
                    lblLetreroLateral.Text = "Lb es mayor que Lp, existe Pandeo Lateral, se calcula Lr"
                    lblFormulas.Visible = True
                    ' In the buckling branch, rts and ho are shown first so that the Lr value
                    ' revealed by stage 4 has its inputs already on screen.
                    txtrt.Text = Format(rtss, "##,##0.00")
                    pbxrt.Visible = True
                    txtrt.Visible = True
                    lblcmrt.Visible = True
                    txtho.Text = Format(Perfil.ho, "##,##0.00")
                    pbxho.Visible = True
                    txtho.Visible = True
                    lblcmho.Visible = True

                    txtrt.Text = Format(rtss, "##,##0.00")
                    pbxrt.Visible = True
                    txtrt.Visible = True
                    lblcmrt.Visible = True
                    txtho.Text = Format(Perfil.ho, "##,##0.00")
                    pbxho.Visible = True
                    txtho.Visible = True
                    lblcmho.Visible = True
                    Paso = 4
                End If

            ' Stage 4 is reached only from the Else branch of stage 3, so Lr is shown only when Lb
            ' is at least Lp.
            Case 4 ' Muestra el Limite de Lr, posteriormente si es Lb>Lr calculará Mr de pandeo elástico
                txtLr.Text = Format(Lrr, "##,##0.00")
                pbxLr.Visible = True
                txtLr.Visible = True
                lblcmLr.Visible = True
                Paso = 5

            Case 5
                ' The Cb, lateral Mn and Fcr rows are made visible before the branch, so both
                ' headings show either way. Only the branch decides which boxes get values and
                ' which heading is highlighted.
                lblLetreroPandeoLateral.Visible = True
                lblCb.Visible = True
                txtCb.Visible = True
                txtCb.Text = Format(Cbb, "##,##0.00")

                lblLateralMn.Visible = True
                pbxMLat.Visible = True
                txtMnLat.Visible = True
                txtMnLatInt.Visible = True
                lblcmMnLat.Visible = True
                lblcmMnLatInt.Visible = True

                lblLetreroFcr.Visible = True
                pbxFcr.Visible = True
                txtFcr.Visible = True
                txtFcrInt.Visible = True
                lblcmFcr.Visible = True
                lblcmFcrInt.Visible = True

                ' With Lbb below Lrr, MnLatt is shown here and Paso skips stage 6 straight to 7.
                ' Lbb equal to or above Lrr takes the Else branch, which shows FcrLat and leaves
                ' MnLatt for stage 6.
                If Lbb < Lrr Then
                    'MnLatt es Pandeo Lateral si es Elástico o Inelástico
                    lblLateralMn.Text = "Como Lb < Lr se cálcula de Mn"
                    lblLateralMn.BackColor = Color.Tomato
                    lblLetreroFcr.Text = "Como Lb < Lr   NO   se calcula Fcr"
                    txtMnLat.Text = Format(MnLatt / (100000), "##,##0.00")
                    txtMnLatInt.Text = Format(MnLatt * 9.806 / (100000), "##,##0.00")
                    Paso = 7
                Else
                    lblLateralMn.Text = "Como Lb > Lr   NO   se calcula Mn"
                    lblLetreroFcr.Text = " Cálculo de Fcrítico y el Momento nominal"
                    lblLetreroFcr.BackColor = Color.Tomato
                    txtFcr.Text = Format(FcrLat, "##,##0")
                    ' Fcr uses 0.09806 in place of 9.806 / 100000 with no division, and the
                    ' "##,##0" format drops decimals. For example, FcrLat = 2,530 shows 2,530 and
                    ' 248.
                    txtFcrInt.Text = Format(FcrLat * 0.09806, "##,##0")
                    pbxFcr.Visible = True
                    txtFcr.Visible = True
                    txtFcrInt.Visible = True
                    lblcmFcr.Visible = True
                    lblcmFcrInt.Visible = True

                    Paso = 6
                End If

            ' Stage 6 is reached only when Lb is at least Lr. It shows the same MnLatt field that
            ' stage 5 shows in the other branch, but in the Fcr moment boxes.
            Case 6
                txtMFcr.Text = Format(MnLatt / (100000), "##,##0.00")
                txtMFcrInt.Text = Format(MnLatt * 9.806 / (100000), "##,##0.00")
                pbxMFcr.Visible = True

                txtMFcr.Visible = True
                txtMFcrInt.Visible = True
                lblcmMFcr.Visible = True
                lblcmMFcrInt.Visible = True
                Paso = 7
            ' Both lateral paths, from stage 5 directly or through stage 6, end here to show the
            ' lateral resistance MrLatt. Stage 8 follows.
            Case 7  ' PASO DE PANDEO LATERAL CON Fcrritico, MrLatt = MLatcr
                LblMrLateral.Visible = True
                txtMrLateral.Text = Format(MrLatt / (100000), "##,##0.00")
                txtMrLateralInt.Text = Format(MrLatt * 9.806 / (100000), "##,##0.00")
                txtMrLateral.Visible = True
                txtMrLateralInt.Visible = True
                lblcmMrLateral.Visible = True
                lblcmMrLateralInt.Visible = True
                pbxMrLateral.Visible = True
                Paso = 8
            Case 8
                lblLocal.Visible = True
                ' The local buckling check compares the profile's LamP with LamdaP2 directly. It
                ' does not reuse TipoPatin from stage 1. LamP equal to LamdaP2 counts as
                ' non-compact and goes on to show MnLocc.
                If Perfil.LamP < LamdaP2 Then  ' Compacta
                    lblLocal.Text = "El patín es Compacto, no hay pandeo local"
                    ' A compact flange skips the local resistance stage 9 and goes straight to the
                    ' final resistance.
                    Paso = 10
                Else 'No Compacta Pandeo Local Mn menor a Mp
                    lblLocal.Text = "Momento nominal al Pandeo Local cuando el patín es No Compacta"
                    lblLetreroEntreLimites.Visible = True
                    pbxLamdapLamdaf.Visible = True
                    txtMLoc.Text = Format(MnLocc / (100000), "##,##0.00")
                    txtMLocInt.Text = Format(MnLocc * 9.806 / (100000), "##,##0.00")
                    pbxMLoc.Visible = True
                    txtMLoc.Visible = True
                    txtMLocInt.Visible = True
                    lblcmMLoc.Visible = True
                    lblcmMLocInt.Visible = True
                    Paso = 9
                End If
            ' Reached only from the non-compact branch of stage 8. It shows the local resistance
            ' MrLocc after the nominal MnLocc.
            Case 9
                lblMrLocal.Visible = True
                txtMrLocal.Text = Format(MrLocc / (100000), "##,##0.00")
                txtMrLocalInt.Text = Format(MrLocc * 9.806 / (100000), "##,##0.00")
                pbxMrLocal.Visible = True
                txtMrLocal.Visible = True
                lblcmMrLocal.Visible = True
                txtMrLocalInt.Visible = True
                lblcmMrLocalInt.Visible = True
                Paso = 10

            Case 10  'Pandeo elástico o inelástico o nada si no hubiera
                lblResistencia.Visible = True
                ' The wording is picked from TipoFlexion together with the Lbb and Lpp comparison.
                ' Whatever text is chosen, the value shown below is always Mrr.
                If TipoFlexion = 1 Or TipoFlexion = 2 Then ' 1Compacto solo Fluencia,2 Compacto Fluencia y Pandeo Lateral
                    If Lbb < Lpp Then
                        lblResistencia.Text = "Como no hay pandeo lateral ni local, la resistencia máxima es Fluencia"
                    Else
                        lblResistencia.Text = "La resistencia máxima es la menor de Fluencia y Pandeo Lateral"
                    End If
                Else
                    If Lbb < Lpp Then
                        lblResistencia.Text = "Como no hay pandeo lateral, la resistencia máxima es por Pandeo local"
                    Else
                        lblResistencia.Text = "La resistencia máxima es la menor de Pandeo Lateral o Pandeo Local"
                    End If

                End If
                txtMr.Text = Format(Mrr / (100000), "##,##0.00")
                txtMrInt.Text = Format(Mrr * 9.806 / (100000), "##,##0.00")
                ' The resistance picture is copied from one of two picture boxes holding the
                ' formula images. Any Fuerza other than exactly "Flexion" gets the
                ' flexocompression image.
                If Fuerza = "Flexion" Then
                    pbxResistencia.Image = pbxResistenciaFlexion.Image
                Else 'Flexocompresion
                    pbxResistencia.Image = pbxResistenciaFlexocom.Image
                End If
                pbxResistencia.Visible = True
                txtMr.Visible = True
                txtMrInt.Visible = True
                lblcmMr.Visible = True
                lblcmMrInt.Visible = True
                ' The second-axis resistance Mrry is shown only for the exact text
                ' "Flexocompresion". String comparisons here are exact, so a value that differs in
                ' spelling or case gets the flexocompression image above but no Mcy row.
                If Fuerza = "Flexocompresion" Then
                    lblLetreroMcy.Visible = True

                    pbxMcy.Visible = True
                    txtMcy.Visible = True
                    txtMcyInt.Visible = True
                    lblcmMcy.Visible = True
                    lblcmMcyInt.Visible = True
                    txtMcy.Text = Format(Mrry / (100000), "##,##0.00")
                    txtMcyInt.Text = Format(Mrry * 9.806 / (100000), "##,##0.00")
                End If
                ' Stage 11 is the final stage. Paso is never changed past this point, so later
                ' clicks on the Flexion path repeat stage 11.
                Paso = 11

            Case 11
                ' For flexure, results go to FormaDatosIRFlexion, but only when Tema is
                ' "Compacta". Any other Tema leaves that form untouched and nothing appears to
                ' happen on the click.
                If Fuerza = "Flexion" Then
                    Select Case Tema
                        Case "Compacta"
                            With FormaDatosIRFlexion
                                ' TipoPatin above 2 matches the non-compact branch of stage 1,
                                ' where no yielding moment was shown, so the yielding row on the
                                ' data form is hidden to match.
                                If TipoPatin > 2 Then
                                    .lblFlexión.Visible = False
                                    .lblMf.Visible = False
                                    .lbltxtMf.Visible = False
                                    .lbltxtMfInt.Visible = False
                                    .lblcmMf.Visible = False
                                    .lblcmMfInt.Visible = False
                                Else
                                    .lblFlexión.Visible = True
                                    .lblMf.Visible = True
                                    .lbltxtMf.Visible = True
                                    .lbltxtMfInt.Visible = True
                                    .lblcmMf.Visible = True
                                    .lblcmMfInt.Visible = True
                                    .lbltxtMf.Text = Format(MrFF / (100000), "##,##0.00")
                                    .lbltxtMfInt.Text = Format(MrFF * 9.806 / (100000), "##,##0.00")
                                    .lbltxtMf.Text = Format(MrFF / (100000), "##,##0.00")
                                End If

                                ' A MrLatt of exactly zero is what marks "no lateral buckling"
                                ' here. Any nonzero value, even a tiny one, shows the lateral row.
                                If MrLatt = 0 Then
                                    .lblLateral.Visible = True
                                    .lblLateral.Text = "No existe pandeo lateral"
                                    .lblMLat.Visible = False
                                    .lbltxtMLat.Visible = False
                                    .lbltxtMLatInt.Visible = False
                                    .lblcmMLat.Visible = False
                                    .lblcmMLatInt.Visible = False
                                Else
                                    .lblLateral.Visible = True
                                    .lblLateral.Text = "Resistencia a flexión por pandeo lateral"
                                    .lblMLat.Visible = True
                                    .lbltxtMLat.Visible = True
                                    .lbltxtMLatInt.Visible = True
                                    .lblcmMLat.Visible = True
                                    .lblcmMLatInt.Visible = True
                                    .lbltxtMLat.Text = Format(MrLatt / (100000), "##,##0.00")
                                    .lbltxtMLatInt.Text = Format(MrLatt * 9.806 / (100000), "##,##0.00")
                                End If

                                ' Likewise, MrLocc equal to zero hides the local buckling row.
                                ' Both rows rely on these fields holding zero when their case did
                                ' not apply.
                                If MrLocc = 0 Then
                                    .lblLocal.Visible = True
                                    .lblLocal.Text = "No existe pandeo local"
                                    .lblMLoc.Visible = False
                                    .lbltxtMLoc.Visible = False
                                    .lbltxtMLocInt.Visible = False
                                    .lblcmMLoc.Visible = False
                                    .lblcmMLocInt.Visible = False
                                Else
                                    .lblLocal.Visible = True
                                    .lblLocal.Text = "Resistencia a Flexión por pandeo local"
                                    .lblMLoc.Visible = True
                                    .lbltxtMLoc.Visible = True
                                    .lbltxtMLocInt.Visible = True
                                    .lblcmMLoc.Visible = True
                                    .lblcmMLocInt.Visible = True
                                    .lbltxtMLoc.Text = Format(MrLocc / (100000), "##,##0.00")
                                    .lbltxtMLocInt.Text = Format(MrLocc * 9.806 / (100000), "##,##0.00")
                                End If
                                ' The final resistance row is always shown regardless of the
                                ' branches above. Show and Focus then bring the data form forward.
                                .lblRsistencia.Visible = True
                                .lblMr.Visible = True
                                .lbltxtMr.Visible = True
                                .lbltxtMrInt.Visible = True
                                .lblcmMr.Visible = True
                                .lblcmMrInt.Visible = True
                                .lbltxtMr.Text = Format(Mrr / (100000), "##,##0.00")
                                .lbltxtMrInt.Text = Format(Mrr * 9.806 / (100000), "##,##0.00")
                                .Show()
                                .Focus()
                            End With
                    End Select

                Else 'Flexocompresion
                    ' For flexocompression, Mrr becomes the x-axis capacity Mcx and Mrry the
                    ' y-axis capacity Mcy on FormaDatosIRFlexoCompresion. This form is only
                    ' focused, not shown, at this point.
                    With FormaDatosIRFlexoCompresion
                        FormaDatosIRFlexoCompresion.lblMcx.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcx.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcxInt.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcx.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcxInt.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcx.Text = Format(Mrr / (100000), "##,##0.00")
                        FormaDatosIRFlexoCompresion.txtMcxInt.Text = Format(Mrr * 9.806 / (100000), "##,##0.00")
                        FormaDatosIRFlexoCompresion.lblMcy.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcy.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcyInt.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcy.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcyInt.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcy.Text = Format(Mrry / (100000), "##,##0.00")
                        FormaDatosIRFlexoCompresion.txtMcyInt.Text = Format(Mrry * 9.806 / (100000), "##,##0.00")

                        ' Revealing the form's resistance button and results group lets the user
                        ' continue the combined check on that form.
                        FormaDatosIRFlexoCompresion.btnCalculaResistenciaFlexoCompresion.Visible = True
                        FormaDatosIRFlexoCompresion.Focus()
                        FormaDatosIRFlexoCompresion.grbResistencias.Visible = True

                        ' Hiding the forward button ends the walk-through on this path, so stage
                        ' 11 cannot be repeated for flexocompression.
                        btnAdelante.Visible = False
                    End With
                End If
        End Select

    End Sub

End Class
