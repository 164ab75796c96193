' Walks a student through a compression strength check one click at a time. Each press of
' btnAdelante reads the shared step counter ModuloGuiaEstudiantil.Paso, reveals the next group of
' labels, pictures and text boxes, fills them from values held in ModuloGuiaEstudiantil, and sets
' Paso to the next step. The form computes little itself: apart from setting Fee to the smaller
' elastic stress and FxFy to Fy / Fee, it only displays and branches on stored results, so those
' module values must be set before the first click. Steps run 1, 2, 3, 5 and 6, then branch
' through the flange checks (7, 81, 8) and the web checks (9, 82, 10, 11) by type codes and
' slenderness ratios, and rejoin at 12 or 13 before 14 and 15. Step 15 hands the final strength
' Rcc to FormaSeccion or FormaDatosIRFlexoCompresion, chosen by Fuerza, and leaves Paso at 15.
Partial Class frmCompresionAISC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Case except 15 ends by storing the step to show on the next click. A Paso with no
    ''' matching Case, such as 4, makes the click do nothing.
    ''' </summary>
    Private Sub btnAdelante_Click(sender As Object, e As EventArgs) Handles btnAdelante.Click
        Select Case ModuloGuiaEstudiantil.Paso
            Case 1
                lblEsfuerzoFlexion.Visible = True
                pbxFexy.Visible = True
                txtFexy.Visible = True
                lblcmFexy.Visible = True
                txtFexyInt.Visible = True
                lblcmFexyInt.Visible = True
                ' The larger of KLrxx and KLryy decides which box is highlighted and which formula
                ' picture is copied, and X wins a tie. Both branches show and store the same
                ' Fexyy, so only the highlight and the picture differ.
                If ModuloGuiaEstudiantil.KLrxx >= ModuloGuiaEstudiantil.KLryy Then
                    txtKlx.BackColor = Color.Tomato
                    pbxFexy.Image = pbxFex.Image
                    ' The format "##,##0" rounds to a whole number with group separators, so
                    ' 2345.6 shows as 2,346. The second box scales by 0.09806, so a value of 2000
                    ' shows as 196.
                    txtFexy.Text = Format(ModuloGuiaEstudiantil.Fexyy, "##,##0")
                    txtFexyInt.Text = Format(ModuloGuiaEstudiantil.Fexyy * 0.09806, "##,##0")
                    ' Fee starts as the flexural value. Step 3 may lower it to Fezz, and step 5
                    ' divides by it.
                    ModuloGuiaEstudiantil.Fee = ModuloGuiaEstudiantil.Fexyy
                Else
                    txtKly.BackColor = Color.Tomato
                    pbxFexy.Image = pbxFey.Image
                    txtFexy.Text = Format(ModuloGuiaEstudiantil.Fexyy, "##,##0")
                    txtFexyInt.Text = Format(ModuloGuiaEstudiantil.Fexyy * 0.09806, "##,##0")
                    ModuloGuiaEstudiantil.Fee = ModuloGuiaEstudiantil.Fexyy
                End If
                ModuloGuiaEstudiantil.Paso = 2
            Case 2
                lblEsfuerzoTorsion.Visible = True
                pbxFez.Visible = True
                txtFez.Visible = True
                lblcmFez.Visible = True
                txtFezInt.Visible = True
                lblcmFezInt.Visible = True
                ' Fezz must already be computed in the module; this step only shows it in both
                ' scales.
                txtFez.Text = Format(ModuloGuiaEstudiantil.Fezz, "##,##0")
                txtFezInt.Text = Format(ModuloGuiaEstudiantil.Fezz * 0.09806, "##,##0")
                ModuloGuiaEstudiantil.Paso = 3
            Case 3
                lblPandeo.Visible = True
                lblEsfuerzoPandeo.Visible = True
                ' Fee becomes the smaller of Fexyy and Fezz. With Fexyy = 3000 and Fezz = 2500 it
                ' drops to 2500 and the torsion title is set. On equal values Fee keeps the
                ' flexural value and the flexion title.
                If ModuloGuiaEstudiantil.Fezz < ModuloGuiaEstudiantil.Fee Then
                    ModuloGuiaEstudiantil.Fee = ModuloGuiaEstudiantil.Fezz
                    ' lblRnCompresion stays hidden until step 13, which rewrites this text before
                    ' showing it.
                    lblRnCompresion.Text = "Resistencia al Pandeo por Torsión"
                Else
                    lblRnCompresion.Text = "Resistencia al Pandeo por Flexión"
                End If
                lblFe.Visible = True
                txtFe.Visible = True
                lblcmFe.Visible = True
                txtFeInt.Visible = True
                lblcmFeInt.Visible = True
                txtFe.Text = Format(ModuloGuiaEstudiantil.Fee, "##,##0")
                txtFeInt.Text = Format(ModuloGuiaEstudiantil.Fee * 0.09806, "##,##0")
                ' There is no step 4, so the next click goes straight to the critical-stress step
                ' 5.
                ModuloGuiaEstudiantil.Paso = 5
            Case 5
                pbxlimite.Visible = True
                txtLimite.Visible = True
                ' FxFy is Fy / Fee. For example, Fy = 2530 and Fee = 1000 give 2.53, shown to two
                ' decimals. Step 3 must have run first so that Fee holds the governing elastic
                ' stress.
                ModuloGuiaEstudiantil.FxFy = ModuloGuiaEstudiantil.Perfil.Fy / ModuloGuiaEstudiantil.Fee
                txtLimite.Text = Format(ModuloGuiaEstudiantil.FxFy, "##,##0.00")
                lblLetreroFcr.Visible = True
                lblLetreroFcr.Text = "Se cálcula el esfuerzo crítico en función de la relación  Fy / Fe"
                pbxFcr658.Visible = True
                txtFcr658.Visible = True
                lblcmFcr658.Visible = True
                txtFcr658Int.Visible = True
                lblcmFcr658Int.Visible = True
                pbxFcr87.Visible = True
                txtFcr87.Visible = True
                lblcmFcr87.Visible = True
                txtFcr87Int.Visible = True
                lblcmFcr87Int.Visible = True
                lblLetreroFcrMenor.Visible = True
                lblLetreroFcrMayor.Visible = True
                ' The value 2.25 splits the two critical-stress formulas: below it the first box
                ' gets Fcrxyz, and at or above it the second box does. With the 2.53 above, the
                ' Else branch runs. Fcrxyz is read as already computed, so this choice only
                ' decides where it appears and which label is highlighted.
                If ModuloGuiaEstudiantil.FxFy < 2.25 Then
                    lblLetreroFcrMenor.BackColor = Color.Tomato
                    lblLetreroFcrMenor.Text = "La relación es menor que 2.25 se usa la fórmula"
                    lblLetreroFcrMayor.Text = "La relación es menor no se usa esta fórmula"
                    pbxlimite.Image = pbxLimiteMenor.Image
                    pbxFcr658.Image = pbxFcrsinQ.Image
                    txtFcr658.Text = Format(ModuloGuiaEstudiantil.Fcrxyz, "##,##0")
                    txtFcr658Int.Text = Format(ModuloGuiaEstudiantil.Fcrxyz * 0.09806, "##,##0")
                Else
                    pbxlimite.Image = pbxLimiteMayor.Image
                    lblLetreroFcrMayor.BackColor = Color.Tomato
                    lblLetreroFcrMayor.Text = "La relación es mayor que 2.25 se usa la fórmula"
                    lblLetreroFcrMenor.Text = "La relación es mayor no se usa esta fórmula"
                    txtFcr87.Text = Format(ModuloGuiaEstudiantil.Fcrxyz, "##,##0")
                    txtFcr87Int.Text = Format(ModuloGuiaEstudiantil.Fcrxyz * 0.09806, "##,##0")
                End If
                ModuloGuiaEstudiantil.Paso = 6
            Case 6
                lblPandeoLocal.Visible = True
                lblRelacionesSeccion.Visible = True
                pbxLrp.Visible = True
                txtLpp.Visible = True
                pbxbtp.Visible = True
                txtbtp.Visible = True
                pbxLra.Visible = True
                txtLra.Visible = True
                pbxhta.Visible = True
                txthta.Visible = True
                txthta.Text = Format(ModuloGuiaEstudiantil.Perfil.LamA, "##,##0.00")
                txtbtp.Text = Format(ModuloGuiaEstudiantil.Perfil.LamP, "##,##0.00")
                lblPandeoLocalPatines.Visible = True
                ' Only a slender flange (type 3) opens the flange stress-ratio steps (7, then 81 and 8
                ' when the flange is reduced). Any other value skips directly to the web check in
                ' step 9.
                If ModuloGuiaEstudiantil.TipoPatinCompresion > 2 Then
                    lblPandeoLocalPatines.Text = "La relación b/t del patín es mayor que el límite, puede existir pandeo local, se revisará la relación de esfuerzos"
                    lblPandeoLocalPatines.BackColor = Color.Tomato
                    ' Step 7 repeats the same comparison of LamP with lamplamrpp to choose the
                    ' route, so the picture chosen here matches the decision made there.
                    If ModuloGuiaEstudiantil.Perfil.LamP < ModuloGuiaEstudiantil.lamplamrpp Then
                        pbxLamdapLamdarp.Image = pbxLamdaPmenor.Image
                    Else
                        pbxLamdapLamdarp.Image = pbxLamdaPMayor.Image
                    End If
                    pbxLamdapLamdarp.Visible = True
                    txtLamdapLamdarp.Visible = True
                    txtLamdapLamdarp.Text = Format(ModuloGuiaEstudiantil.lamplamrpp, "##,##0.00")
                    lblRevisionPatin.Visible = True
                    ModuloGuiaEstudiantil.Paso = 7
                Else
                    lblPandeoLocalPatines.Text = "La relación bp / 2tp es menor que el límite, no existe pandeo local en patines"
                    lblPandeoLocalPatines.BackColor = Color.Green
                    ' With a flange code of 2 or less, steps 7, 81 and 8 are skipped, and the next
                    ' click checks the web.
                    ModuloGuiaEstudiantil.Paso = 9
                End If
            Case 7
                ' Step 7 only writes the verdict. When LamP is below lamplamrpp, the flange keeps
                ' its full width and the flow joins the web check. Otherwise step 81 shows the
                ' flange elastic local stress before step 8 shows the effective width.
                If ModuloGuiaEstudiantil.Perfil.LamP < ModuloGuiaEstudiantil.lamplamrpp Then
                    lblLetreroCalculoLocalPatin.Text = "La relación bp / 2tp es menor be = b no hay pandeo local"
                    ModuloGuiaEstudiantil.Paso = 9
                Else
                    lblLetreroCalculoLocalPatin.Text = "La relación bp / 2tp es mayor se calcula ancho efectivo"
                    ModuloGuiaEstudiantil.Paso = 81
                End If
            Case 81
                lblConstantesCpatines.Visible = True
                lblc1patin.Visible = True
                lblc2Patin.Visible = True
                pbxFelp.Visible = True
                txtFelp.Visible = True
                txtFelpInt.Visible = True
                lblcmFelp.Visible = True
                lblcmFelpInt.Visible = True
                ' Felpp is read from the module, not computed, and shown in both scales as whole
                ' numbers.
                txtFelp.Text = Format(ModuloGuiaEstudiantil.Felpp, "##,##0")
                txtFelpInt.Text = Format(ModuloGuiaEstudiantil.Felpp * 0.09806, "##,##0")
                ModuloGuiaEstudiantil.Paso = 8
            Case 8
                lblCalculobe.Visible = True
                pbxbe.Visible = True
                txtbe.Visible = True
                lblcmbe.Visible = True
                ' bee is shown beside the full width b, so the reduction b - bee can be seen; step
                ' 12 uses that difference to choose the area picture.
                txtbe.Text = Format(ModuloGuiaEstudiantil.bee, "##,##0.00")
                txtb.Visible = True
                txtb.Text = Format(ModuloGuiaEstudiantil.Perfil.b, "##,##0.00")
                ' After a reduced flange, a web code below 3 needs no check, so steps 9 to 11 are
                ' skipped and step 12 builds the effective area. A web code of 3 or more still
                ' goes through step 9.
                If ModuloGuiaEstudiantil.TipoAlmaCompresion < 3 Then
                    ModuloGuiaEstudiantil.Paso = 12
                Else
                    ModuloGuiaEstudiantil.Paso = 9
                End If
            Case 9
                lblRevisionAlma.Visible = True
                If ModuloGuiaEstudiantil.TipoAlmaCompresion < 3 Then
                    lblPandeoAlma.Visible = True
                    lblPandeoAlma.Text = "La relación h / ta es menor que el límite, no hay pandeo local en el alma"
                    lblPandeoAlma.BackColor = Color.Green
                    ' A reduced flange went from step 8 straight to 12, so here no element is reduced.
                    ModuloGuiaEstudiantil.Paso = 13
                Else
                    lblPandeoAlma.Visible = True
                    lblPandeoAlma.Text = "La relación h/t del alma es mayor que el límite, puede existir pandeo local, se revisará la relación de esfuerzos"
                    lblPandeoAlma.BackColor = Color.Tomato
                    ' A slender web code leads to step 82, which compares LamA with lamalamraa
                    ' before deciding on an effective depth.
                    ModuloGuiaEstudiantil.Paso = 82
                End If
            Case 82
                pbxLamdaaLamdara.Visible = True
                txtLamdaaLamdara.Visible = True
                ' As with the flange, a web ratio below lamalamraa keeps the full depth h and
                ' jumps to the nominal strength. On a tie or above it, the flow continues to the
                ' web elastic local stress in step 10.
                If ModuloGuiaEstudiantil.Perfil.LamA < ModuloGuiaEstudiantil.lamalamraa Then
                    pbxLamdapLamdarp.Image = pbxLamdaPmenor.Image
                    lblPandeoAlma.Text = "La relación h / ta es menor he = h no hay pandeo local"
                    lblPandeoAlma.BackColor = Color.Green
                    ModuloGuiaEstudiantil.Paso = 13
                Else
                    lblPandeoAlma.Text = "La relación h / ta es mayor se calcula peralte efectivo"
                    pbxLamdapLamdarp.Image = pbxLamdaPMayor.Image
                    lblPandeoAlma.BackColor = Color.Tomato
                    ModuloGuiaEstudiantil.Paso = 10
                End If
                ' The ratio text is written after the branch, so it is filled whichever route is
                ' taken.
                txtLamdaaLamdara.Text = Format(ModuloGuiaEstudiantil.lamalamraa, "##,##0.00")
            Case 10
                lblLetreroCalculoLocalAlma.Visible = True
                lblConstantesCAlma.Visible = True
                lblc1Alma.Visible = True
                lblc2Alma.Visible = True
                pbxFela.Visible = True
                txtFela.Visible = True
                txtFelaInt.Visible = True
                lblcmFela.Visible = True
                lblcmFelaInt.Visible = True
                ' Felaa, like Felpp for the flange, is only read from the module and shown in both
                ' scales.
                txtFela.Text = Format(ModuloGuiaEstudiantil.Felaa, "##,##0")
                txtFelaInt.Text = Format(ModuloGuiaEstudiantil.Felaa * 0.09806, "##,##0")
                ModuloGuiaEstudiantil.Paso = 11
            Case 11
                lblCalculohe.Visible = True
                pbxhe.Visible = True
                txthe.Visible = True
                lblcmhe.Visible = True
                ' hee is shown next to the full depth h, so the reduction h - hee can be seen;
                ' step 12 tests that difference.
                txthe.Text = Format(ModuloGuiaEstudiantil.hee, "##,##0.00")
                lblhalma.Visible = True
                txth.Visible = True
                txth.Text = Format(ModuloGuiaEstudiantil.Perfil.h, "##,##0.00")
                ModuloGuiaEstudiantil.Paso = 12
            Case 12
                lblAg.Visible = True
                txtAg.Visible = True
                lblcmAg.Visible = True
                ' The gross area and the effective area Aee are shown together, and both are read
                ' from the module.
                txtAg.Text = Format(ModuloGuiaEstudiantil.Perfil.Area, "##,##0.00")
                lblCalculoAeAlma.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True
                txtAe.Text = Format(ModuloGuiaEstudiantil.Aee, "##,##0.00")
                pbxAe.Visible = True
                ' A positive h - hee means the web was reduced, and a positive b - bee means the
                ' flange was; for example, h = 30 and hee = 27 give 3. Each combination sets a
                ' picture and moves it and its label. When neither element is reduced, the picture
                ' and the positions stay as they were.
                If ModuloGuiaEstudiantil.Perfil.h - ModuloGuiaEstudiantil.hee > 0 Then
                    If ModuloGuiaEstudiantil.Perfil.b - ModuloGuiaEstudiantil.bee > 0 Then
                        pbxAe.Image = pbxAePatinAlma.Image
                        pbxAe.Left = 623
                        pbxAe.Top = 564
                        lblCalculoAeAlma.Left = 479
                        lblCalculoAeAlma.Top = 564
                    Else
                        pbxAe.Image = pbxAeAlma.Image
                        pbxAe.Left = 727
                        pbxAe.Top = 564
                        lblCalculoAeAlma.Left = 583
                        lblCalculoAeAlma.Top = 564
                    End If
                ElseIf ModuloGuiaEstudiantil.Perfil.b - ModuloGuiaEstudiantil.bee > 0 Then
                    pbxAe.Image = pbxAePatin.Image
                    pbxAe.Left = 717
                    pbxAe.Top = 564
                    lblCalculoAeAlma.Left = 573
                    lblCalculoAeAlma.Top = 564
                End If
                ' This second choice replaces the picture set above, so the final image follows
                ' the type codes. A flange code below 3 gives the web-only picture; otherwise a
                ' web code below 3 gives the flange-only picture; otherwise both. The positions
                ' set above are kept.
                If ModuloGuiaEstudiantil.TipoPatinCompresion < 3 Then
                    pbxAe.Image = pbxAeAlma.Image
                ElseIf ModuloGuiaEstudiantil.TipoAlmaCompresion < 3 Then
                    pbxAe.Image = pbxAePatin.Image
                Else
                    pbxAe.Image = pbxAePatinAlma.Image
                End If
                ModuloGuiaEstudiantil.Paso = 13
            Case 13
                lblRnCompresion.Visible = True
                pbxPn.Visible = True
                txtPn.Visible = True
                lblcmPn.Visible = True
                txtPnInt.Visible = True
                lblcmPnInt.Visible = True
                ' A positive Aee selects the effective-area picture and adds local buckling to the
                ' title. The title compares Fexyy with Fezz strictly, so equal values read as
                ' torsion, whereas step 3 kept flexion on a tie.
                If ModuloGuiaEstudiantil.Aee > 0 Then
                    pbxPn.Image = pbxPnAe.Image
                    If ModuloGuiaEstudiantil.Fexyy < ModuloGuiaEstudiantil.Fezz Then
                        lblRnCompresion.Text = "Resistencia nominal al Pandeo por Flexión y Pandeo Local"
                    Else
                        lblRnCompresion.Text = "Resistencia nominal al Pandeo por Torsión y Pandeo Local"
                    End If
                Else
                    If ModuloGuiaEstudiantil.Fexyy < ModuloGuiaEstudiantil.Fezz Then
                        lblRnCompresion.Text = "Resistencia nominal al Pandeo por Flexión"
                    Else
                        lblRnCompresion.Text = "Resistencia nominal al Pandeo por Torsión"
                    End If
                    pbxPn.Image = pbxPnAg.Image
                End If
                ' Pnn is divided by 1000 for display, and the second box also scales by 9.806. For
                ' example, Pnn = 150000 shows as 150.00 and 1,470.90.
                txtPn.Text = Format(ModuloGuiaEstudiantil.Pnn / 1000, "##,##0.00")
                txtPnInt.Text = Format(ModuloGuiaEstudiantil.Pnn * 9.806 / 1000, "##,##0.00")
                ModuloGuiaEstudiantil.Paso = 14
            Case 14
                lblResistenciaMaxima.Visible = True
                pbxRc.Visible = True
                txtRc.Visible = True
                lblcmRc.Visible = True
                txtRcInt.Visible = True
                lblcmRcInt.Visible = True
                ' Rcc uses the same two scalings as Pnn, so the two rows can be compared directly.
                txtRc.Text = Format(ModuloGuiaEstudiantil.Rcc / 1000, "##,##0.00")
                txtRcInt.Text = Format(ModuloGuiaEstudiantil.Rcc * 9.806 / 1000, "##,##0.00")
                ModuloGuiaEstudiantil.Paso = 15
            Case 15
                ' A Fuerza of "Compresion" returns the result to FormaSeccion. Any other value
                ' sends it as the axial strength Pc to FormaDatosIRFlexoCompresion and reveals
                ' that form's flexural strength button.
                If ModuloGuiaEstudiantil.Fuerza = "Compresion" Then
                    ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Visible = True
                    ModuloGuiaEstudiantil.FormaSeccion.lblRc.Visible = True
                    ModuloGuiaEstudiantil.FormaSeccion.txtRc.Visible = True
                    ModuloGuiaEstudiantil.FormaSeccion.txtRcInt.Visible = True
                    ModuloGuiaEstudiantil.FormaSeccion.lblcmRc.Visible = True
                    ModuloGuiaEstudiantil.FormaSeccion.lblcmRcInt.Visible = True
                    ModuloGuiaEstudiantil.FormaSeccion.txtRc.Text = Format(ModuloGuiaEstudiantil.Rcc / 1000, "##,##0.00")
                    ModuloGuiaEstudiantil.FormaSeccion.txtRcInt.Text = Format(ModuloGuiaEstudiantil.Rcc * 9.806 / 1000, "##,##0.00")
                    ' The title repeats step 13's choice, with Aee = 0 meaning no local buckling,
                    ' and adds the axis. KLrxx greater than KLryy names X, and a tie names Y,
                    ' whereas step 1 highlighted X on a tie.
                    If ModuloGuiaEstudiantil.Aee = 0 Then
                        If ModuloGuiaEstudiantil.Fexyy < ModuloGuiaEstudiantil.Fezz Then
                            If ModuloGuiaEstudiantil.KLrxx > ModuloGuiaEstudiantil.KLryy Then
                                ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión en X"
                            Else
                                ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión en Y"
                            End If
                        Else
                            ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Torsión"
                        End If
                    ElseIf ModuloGuiaEstudiantil.Fexyy < ModuloGuiaEstudiantil.Fezz Then
                        If ModuloGuiaEstudiantil.KLrxx > ModuloGuiaEstudiantil.KLryy Then
                            ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión en X y Pandeo Local"
                        Else
                            ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión en Y y Pandeo Local"
                        End If
                    Else
                        ModuloGuiaEstudiantil.FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Torsión y Pandeo Local"
                    End If
                    ' Paso stays at 15, so any further click shows and refills the receiving form
                    ' again.
                    ModuloGuiaEstudiantil.FormaSeccion.Focus()
                    ModuloGuiaEstudiantil.FormaSeccion.Show()
                Else
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.lblPc.Visible = True
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.txtPc.Visible = True
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.txtPcInt.Visible = True
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.lblcmPc.Visible = True
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.lblcmPcInt.Visible = True
                    ' Pc receives Rcc with the same two scalings used on this form, so both forms
                    ' show matching figures.
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.txtPc.Text = Format(ModuloGuiaEstudiantil.Rcc / 1000, "##,##0.00")
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.txtPcInt.Text = Format(ModuloGuiaEstudiantil.Rcc * 9.806 / 1000, "##,##0.00")
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.btnCalculaResistenciaFlexion.Visible = True
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.Focus()
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.grbResistencias.Visible = True
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.Focus()
                    ModuloGuiaEstudiantil.FormaDatosIRFlexoCompresion.Show()
                End If
        End Select
    End Sub

End Class
