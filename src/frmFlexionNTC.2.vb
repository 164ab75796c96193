' Walks the user through a steel bending-resistance check one stage per click of the forward
' button, revealing and formatting values that are already computed rather than computing them.
' Paso is the only field the handler advances: each click reads it to choose which labels, text
' boxes and formula pictures to show, then sets the next stage, skipping stages when the section
' type or unbraced length rules them out. Perfil and the moment and length fields (Mpp, Lrr, Luu,
' Mrr and the rest) must hold their results before the first click, since they are only read here.
' The last stage copies a summary into one of two result forms, chosen by Fuerza.
Partial Public Class frmFlexionNTC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click runs exactly one stage. Paso values outside 1 to 13 match no case, so the click
    ''' does nothing. Stage 13 never changes Paso, so every later click repeats it and fills the
    ''' result form again.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        Select Case Paso
            Case 1
                ' Lengths and ratios get two decimals, while section moduli, inertia and the
                ' torsion and warping constants are rounded to whole numbers by the "##,##0"
                ' pattern.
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
                End With
                pbxMp.Visible = True
                ' Every moment is shown in two fields: the stored value divided by 100000, and the
                ' same value times 9.806 divided by 100000 in the Int field. For example, Mpp =
                ' 2,500,000 shows "25.00" in txtMp and "245.15" in txtMpInt.
                txtMp.Text = Format(Mpp / 100000, "##,##0.00")
                txtMpInt.Text = Format(Mpp * 9.806 / 100000, "##,##0.00")
                txtMp.Visible = True
                txtMpInt.Visible = True
                lblcmMp.Visible = True
                lblcmMpInt.Visible = True

                ' Only types 1 and 2 stop at Mp and use Zx. Every other value, including 0 or
                ' anything above 2, takes the Else branch, which also reveals My and says the
                ' formulas use Sx.
                If TipoFlexion = 1 Or TipoFlexion = 2 Then
                    lblFluencia.Visible = True
                    lblFluencia.Text = "La sección es Tipo:" & TipoFlexion & " se Calula solo Mp"
                    lblLetreroZx.Text = "Como la sección es tipo:" & TipoFlexion & " se calculan las fórmulas con Zx"
                Else
                    lblFluencia.Visible = True
                    lblFluencia.Text = "La sección es Tipo:" & TipoFlexion & " se Calulan Mp y My"
                    lblLetreroZx.Text = "Como la sección es tipo:" & TipoFlexion & " se calculan las fórmulas con Sx"
                    pbxMy.Visible = True
                    txtMy.Text = Format(Myyy / 100000, "##,##0.00")
                    txtMyInt.Text = Format(Myyy * 9.806 / 100000, "##,##0.00")
                    txtMy.Visible = True
                    txtMyInt.Visible = True
                    lblcmMy.Visible = True
                    lblcmMyInt.Visible = True
                End If
                ' Stage 1 always moves on to stage 2, whichever branch ran above.
                lblLpLr.Visible = True
                Paso = 2
            Case 2
                lblLetreroZx.Visible = True
                lblLetreroCb.Visible = True
                lblCb.Visible = True
                txtCb.Visible = True
                txtCb.Text = Format(Cbb, "##,##0.00")
                ' The Xr and Xu pictures are copied from pbxXr1/pbxXu1 or pbxXr3/pbxXu3 according
                ' to TipoFlexion. Only pbxXr is made visible now; pbxXu already has its image but
                ' stays hidden until stage 4. The "< 3" test agrees with stage 1 for types 1 and
                ' 2.
                If TipoFlexion < 3 Then
                    pbxXr.Image = pbxXr1.Image
                    pbxXu.Image = pbxXu1.Image
                Else
                    pbxXr.Image = pbxXr3.Image
                    pbxXu.Image = pbxXu3.Image
                End If
                txtXr.Text = Format(Xrr, "##,##0.00")
                pbxXr.Visible = True
                txtXr.Visible = True
                Paso = 3
            ' Stages 3, 4 and 5 each reveal one more intermediate value (Lr, then Xu, then Lu) in
            ' a fixed order, so the Xu formula picture chosen in stage 2 appears before Lu.
            Case 3
                txtLr.Text = Format(Lrr, "##,##0.00")
                pbxLr.Visible = True
                txtLr.Visible = True
                lblcmLr.Visible = True
                Paso = 4
            Case 4
                txtXu.Text = Format(Xuu, "##,##0.00")
                pbxXu.Visible = True
                txtXu.Visible = True
                Paso = 5
            Case 5
                txtLu.Text = Format(Luu, "##,##0.00")
                pbxLu.Visible = True
                txtLu.Visible = True
                lblcmLu.Visible = True
                Paso = 6
            Case 6
                lblLetreroLb.Visible = True
                lblLbLr.Visible = True
                lblLb.Visible = True
                lblcmLb.Visible = True
                txtLb.Visible = True
                txtLb.Text = Format(Lbb, "##,##0.00")
                ' When Lbb < Luu there is no lateral buckling, so Paso jumps to 9 and stages 7 and
                ' 8 never run. Equal lengths fall to the Else branch. For example, Lbb = 250 and
                ' Luu = 300 go straight to stage 9, while Lbb = Luu = 300 show Me and continue to
                ' stage 7.
                If Lbb < Luu Then
                    lblLbLr.Text = "La longitud libre de pandeo L es menor qu Lu no existe pandeo lateral"
                    Paso = 9
                Else
                    lblLbLr.Text = "La longitud libre de pandeo L es mayor que Lu existe pandeo lateral"
                    txtMe.Text = Format(Meee / 100000, "##,##0.00")
                    txtMeInt.Text = Format(Meee * 9.806 / 100000, "##,##0.00")
                    pbxMe.Visible = True
                    txtMe.Visible = True
                    lblcmMe.Visible = True
                    txtMeInt.Visible = True
                    lblcmMeInt.Visible = True
                    Paso = 7
                End If

            Case 7
                pbxMeMp.Visible = True
                lblLetreroMnMe.Visible = True
                ' Lbb against Lrr decides which comparison picture goes into pbxMeMp and which
                ' pair of fields is revealed. Both branches show the same MnLatt value; only the
                ' labels and pictures differ. Lbb equal to Lrr takes the Else branch.
                If Lbb < Lrr Then
                    pbxLuLbLr.Visible = True
                    pbxMeMp.Image = pbxMeMayor.Image
                    txtMnLateral.Text = Format(MnLatt / 100000, "##,##0.00")
                    txtMnLateralInt.Text = Format(MnLatt * 9.806 / 100000, "##,##0.00")
                    pbxMnLateral.Visible = True
                    txtMnLateral.Visible = True
                    lblcmMnLateral.Visible = True
                    txtMnLateralInt.Visible = True
                    lblcmMnLateralInt.Visible = True
                Else
                    lblLmayorLr.Visible = True
                    pbxLmayorLr.Visible = True
                    pbxMeMp.Image = pbxMeMenor.Image
                    txtMnMe.Text = Format(MnLatt / 100000, "##,##0.00")
                    txtMnMeInt.Text = Format(MnLatt * 9.806 / 100000, "##,##0.00")
                    pbxMnMe.Visible = True
                    txtMnMe.Visible = True
                    lblcmMnMe.Visible = True
                    txtMnMeInt.Visible = True
                    lblcmMnMeInt.Visible = True
                End If
                Paso = 8
            Case 8
                ' This test is strict, while stage 6 sent equal lengths down the buckling path. So
                ' with Lbb = Luu the lateral MrLatt row stays hidden and the flow still moves on
                ' to stage 9.
                If Lbb > Luu Then
                    LblMrLateral.Visible = True
                    txtMrLateral.Text = Format(MrLatt / 100000, "##,##0.00")
                    txtMrLateralInt.Text = Format(MrLatt * 9.806 / 100000, "##,##0.00")
                    pbxMrLateral.Visible = True
                    txtMrLateral.Visible = True
                    lblcmMrLateral.Visible = True
                    txtMrLateralInt.Visible = True
                    lblcmMrLateralInt.Visible = True
                End If

                Paso = 9
            Case 9
                lblLocal.Visible = True
                ' The branch is chosen by TipoFlexion, but the message text reports TipoPatin.
                ' Types below 3 skip local buckling and jump to stage 11; any other type shows
                ' MnLocc and goes through stage 10.
                If TipoFlexion < 3 Then
                    lblLocal.Text = "El patín es Tipo:" & TipoPatin & " no hay pandeo local"
                    Paso = 11
                Else
                    lblLocal.Text = "El patín es Tipo:" & TipoPatin & " hay pandeo local"
                    pbxLamdapLamdaf.Visible = True
                    txtMLoc.Text = Format(MnLocc / 100000, "##,##0.00")
                    txtMLocInt.Text = Format(MnLocc * 9.806 / 100000, "##,##0.00")
                    pbxMLoc.Visible = True
                    txtMLoc.Visible = True
                    lblcmMLoc.Visible = True
                    txtMLocInt.Visible = True
                    lblcmMLocInt.Visible = True
                    Paso = 10
                End If
            ' Reached only from the local-buckling branch of stage 9, so MrLocc is shown only for
            ' sections of type 3 or above.
            Case 10
                lblMrLocal.Visible = True
                txtMrLocal.Text = Format(MrLocc / 100000, "##,##0.00")
                txtMrLocalInt.Text = Format(MrLocc * 9.806 / 100000, "##,##0.00")
                pbxMrLocal.Visible = True
                txtMrLocal.Visible = True
                lblcmMrLocal.Visible = True
                txtMrLocalInt.Visible = True
                lblcmMrLocalInt.Visible = True
                Paso = 11
            ' Stage 11 runs on both paths out of stage 9 and always shows the yielding resistance
            ' MrFF.
            Case 11
                lblMrFluencia.Visible = True
                txtFluencia.Text = Format(MrFF / 100000, "##,##0.00")
                txtFluenciaInt.Text = Format(MrFF * 9.806 / 100000, "##,##0.00")
                pbxFluencia.Visible = True
                txtFluencia.Visible = True
                lblcmFluencia.Visible = True
                txtFluenciaInt.Visible = True
                lblcmFluenciaInt.Visible = True
                Paso = 12
            Case 12
                ' Only the exact string "Flexocompresion" selects the x-axis combined value MrxDF.
                ' Any other Fuerza value shows Mrr instead.
                If Fuerza = "Flexocompresion" Then
                    txtMr.Text = Format(MrxDF / 100000, "##,##0.00")
                    txtMrInt.Text = Format(MrxDF * 9.806 / 100000, "##,##0.00")
                Else
                    txtMr.Text = Format(Mrr / 100000, "##,##0.00")
                    txtMrInt.Text = Format(Mrr * 9.806 / 100000, "##,##0.00")
                End If

                lblResistencia.Visible = True
                pbxMr.Visible = True
                txtMr.Visible = True
                lblcmMr.Visible = True
                txtMrInt.Visible = True
                lblcmMrInt.Visible = True

                If Fuerza = "Flexocompresion" Then
                    ' Types up to 2 use the Zy formula picture and higher types the Sy picture.
                    ' MryDF is written below whichever picture is chosen.
                    If TipoFlexoCompresion <= 2 Then
                        pbxMcy.Image = pbxMcyZy.Image
                    Else
                        pbxMcy.Image = pbxMcySy.Image
                    End If
                    lblLetreroMcy.Visible = True
                    pbxMcy.Visible = True
                    txtMcy.Visible = True
                    txtMcyInt.Visible = True
                    lblcmMcy.Visible = True
                    lblcmMcyInt.Visible = True

                    txtMcy.Text = Format(MryDF / 100000, "##,##0.00")
                    txtMcyInt.Text = Format(MryDF * 9.806 / 100000, "##,##0.00")
                End If
                Paso = 13
            Case 13
                ' Only the exact string "Flexion" fills the flexion summary form. Every other
                ' Fuerza value, not just "Flexocompresion", goes to the flexo-compression form in
                ' the Else branch.
                If Fuerza = "Flexion" Then

                    With FormaDatosIRFlexion

                        ' The yielding row is hidden only when the flange type is above 2 and
                        ' Especificacion is exactly "AISC". All other combinations show MrFF in
                        ' both fields.
                        If TipoPatin > 2 Then
                            If Especificacion = "AISC" Then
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
                                .lbltxtMf.Text = Format(MrFF / 100000, "##,##0.00")
                                .lbltxtMfInt.Text = Format(MrFF * 9.806 / 100000, "##,##0.00")
                                .lbltxtMf.Text = Format(MrFF / 100000, "##,##0.00")
                            End If
                        Else
                            .lblFlexión.Visible = True
                            .lblMf.Visible = True
                            .lbltxtMf.Visible = True
                            .lbltxtMfInt.Visible = True
                            .lblcmMf.Visible = True
                            .lblcmMfInt.Visible = True
                            .lbltxtMf.Text = Format(MrFF / 100000, "##,##0.00")
                            .lbltxtMfInt.Text = Format(MrFF * 9.806 / 100000, "##,##0.00")
                            .lbltxtMf.Text = Format(MrFF / 100000, "##,##0.00")
                        End If

                        ' A zero MrLatt is read as "no lateral buckling" and hides that row. Any
                        ' nonzero value, including a negative one, is shown. Because the summary
                        ' is rebuilt on every click, a row hidden earlier is shown again if the
                        ' value later becomes nonzero.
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
                            .lbltxtMLat.Text = Format(MrLatt / 100000, "##,##0.00")
                            .lbltxtMLatInt.Text = Format(MrLatt * 9.806 / 100000, "##,##0.00")
                        End If

                        ' MrLocc follows the same rule as MrLatt: zero hides the local-buckling
                        ' row and any other value is formatted into both fields.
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
                            .lbltxtMLoc.Text = Format(MrLocc / 100000, "##,##0.00")
                            .lbltxtMLocInt.Text = Format(MrLocc * 9.806 / 100000, "##,##0.00")
                        End If


                        ' The governing resistance row is always shown and always uses Mrr, even
                        ' though stage 12 may have displayed MrxDF on this form.
                        .lblRsistencia.Visible = True
                        .lblMr.Visible = True
                        .lbltxtMr.Visible = True
                        .lbltxtMrInt.Visible = True
                        .lblcmMr.Visible = True
                        .lblcmMrInt.Visible = True
                        .lbltxtMr.Text = Format(Mrr / 100000, "##,##0.00")
                        .lbltxtMrInt.Text = Format(Mrr * 9.806 / 100000, "##,##0.00")

                    End With

                    ' The summary form is shown and then given focus. Since Paso stays at 13, each
                    ' further click rebuilds the summary and brings the form forward again.
                    FormaDatosIRFlexion.Show()
                    FormaDatosIRFlexion.Focus()
                Else ' de flexo compresion

                    ' The flexo-compression form receives both axis resistances, MrxDF and MryDF,
                    ' with the same two conversions as above. It also has its calculation button
                    ' and resistances group made visible, so they become available only after this
                    ' stage.
                    With FormaDatosIRFlexoCompresion
                        FormaDatosIRFlexoCompresion.lblMcx.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcx.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcx.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcxInt.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcx.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcxInt.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcx.Text = Format(MrxDF / 100000, "##,##0.00")
                        FormaDatosIRFlexoCompresion.txtMcxInt.Text = Format(MrxDF * 9.806 / 100000, "##,##0.00")
                        FormaDatosIRFlexoCompresion.lblMcy.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcy.Visible = True
                        FormaDatosIRFlexoCompresion.txtMcyInt.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcy.Visible = True
                        FormaDatosIRFlexoCompresion.lblcmMcyInt.Visible = True

                        FormaDatosIRFlexoCompresion.txtMcy.Text = Format(MryDF / 100000, "##,##0.00")
                        FormaDatosIRFlexoCompresion.txtMcyInt.Text = Format(MryDF * 9.806 / 100000, "##,##0.00")

                        FormaDatosIRFlexoCompresion.btnCalculaResistenciaFlexoCompresion.Visible = True
                        FormaDatosIRFlexoCompresion.Focus()
                        FormaDatosIRFlexoCompresion.grbResistencias.Visible = True
                    End With

                End If

        End Select

    End Sub
End Class
