' Walks the user through a shear-strength calculation one click at a time. Each click reveals
' labels, pictures and text boxes for values already held in shared fields such as VnSin, VrSin,
' VnCon, VrCon, VnT and VrT. Forma picks the path ("IR" or "3PL"), and Paso holds the step that
' the next click of btnAdelante will show; several steps choose their branch by comparing
' Perfil.LamA with the limits ht224, ht11 and ht137. The last step copies the results to a
' separate data form, FormaDatosIRCortante or FormaDatos3PLCortante. The small click handlers each
' reformat one shared value into its text box, and the VrCon and VnCon ones first substitute the
' unstiffened value when the stiffened one is zero.
Partial Public Class frmIRCortante2016
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the wizard forward one step per click: it reads Forma, then Paso, reveals that step's
    ''' controls and stores the next Paso. Nothing is calculated here, so every value shown must
    ''' already be in its shared field before the first click. Each force appears twice with the
    ''' pattern ##,##0.00: once divided by 1000, and once multiplied by 9.806 and then divided by
    ''' 1000. For example, VnSin = 50000 shows 50.00 and 490.30.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdelante.Click
        Select Case Forma
            Case "IR"
                Select Case Paso
                    ' Step 1 only reveals the ht224 limit that step 2 compares the slenderness
                    ' against.
                    Case 1 'pasoA una
                        lblPerfilIR.Visible = True
                        pbx224.Visible = True
                        txt224.Visible = True
                        txt224.Text = Format(ht224, "##,##0.00")
                        Paso = 2
                    Case 2 'Bloque f,g,h
                        ' The branch depends on whether Perfil.LamA is below ht224; a value equal
                        ' to ht224 takes the Else branch. Both branches write the same VnSin and
                        ' VrSin numbers, so only the pictures differ.
                        If Perfil.LamA < ht224 Then
                            pbxhta224.Visible = True
                            lblCv.Visible = True
                            lblCv.Visible = True
                            pbxVnPerfil.Visible = True
                            txtVnPerfil.Visible = True
                            txtVnPerfilInt.Visible = True
                            lblcmVnPerfil.Visible = True
                            lblcmVnPerfilInt.Visible = True
                            txtVnPerfil.Text = Format((VnSin / 1000), "##,##0.00")
                            txtVnPerfilInt.Text = Format((VnSin * 9.806) / 1000, "##,##0.00")
                            pbxVrPerfil.Visible = True
                            txtVrPerfil.Visible = True
                            txtVrPerfilInt.Visible = True
                            lblcmVrPerfil.Visible = True
                            lblcmVrPerfilInt.Visible = True
                            txtVrPerfil.Text = Format((VrSin / 1000), "##,##0.00")
                            txtVrPerfilInt.Text = Format((VrSin * 9.806) / 1000, "##,##0.00")
                            ' The Vr picture takes the image held by pbx10Vn here and the one held
                            ' by pbxVr09 in the other branch, so the picture shows which side of
                            ' ht224 the profile fell on.
                            pbxVrPerfil.Image = pbx10Vn.Image
                            ' The assignment after End If sets Paso to 4 whichever branch runs, so
                            ' the next click goes to the summary step.
                            Paso = 3
                        Else
                            ' Only this branch replaces the comparison picture; the first branch
                            ' leaves pbxhta224 with the image it already had.
                            pbxhta224.Image = pbx224Mayor.Image
                            pbxhta224.Visible = True
                            lblCv.Visible = True
                            lblCv.Visible = True
                            pbxVnPerfil.Visible = True
                            txtVnPerfil.Visible = True
                            txtVnPerfilInt.Visible = True
                            lblcmVnPerfil.Visible = True
                            lblcmVnPerfilInt.Visible = True
                            txtVnPerfil.Text = Format((VnSin / 1000), "##,##0.00")
                            txtVnPerfilInt.Text = Format((VnSin * 9.806) / 1000, "##,##0.00")
                            pbxVrPerfil.Visible = True
                            txtVrPerfil.Visible = True
                            txtVrPerfilInt.Visible = True
                            lblcmVrPerfil.Visible = True
                            lblcmVrPerfilInt.Visible = True
                            txtVrPerfil.Text = Format((VrSin / 1000), "##,##0.00")
                            txtVrPerfilInt.Text = Format((VrSin * 9.806) / 1000, "##,##0.00")
                            pbxVrPerfil.Image = pbxVr09.Image
                        End If
                        Paso = 4
                    Case 3
                    Case 4
                        ' Final IR step: shows VrSin on the data form in both units, then hides
                        ' btnAdelante so no further step can be requested, and returns focus to
                        ' that form.
                        FormaDatosIRCortante.lblResistenciaSin.Visible = True
                        FormaDatosIRCortante.lblVrSin.Visible = True
                        FormaDatosIRCortante.lbltxtVrSin.Visible = True
                        FormaDatosIRCortante.lbltxtVrSinInt.Visible = True
                        FormaDatosIRCortante.lblcmVrSin.Visible = True
                        FormaDatosIRCortante.lblcmVrSinInt.Visible = True
                        FormaDatosIRCortante.lbltxtVrSin.Text = Format((VrSin / 1000), "##,##0.00")
                        FormaDatosIRCortante.lbltxtVrSinInt.Text = Format((VrSin * 9.806) / 1000, "##,##0.00")
                        btnAdelante.Visible = False
                        FormaDatosIRCortante.Focus()
                End Select


            Case "3PL"
                Select Case Paso
                    ' Step 1 of the 3PL path shows the web depth h and states whether the beam has
                    ' stiffeners. When Atiesa is True, it also shows the spacing att and the
                    ' stored ratio ahh.
                    Case 1
                        lblPeralteAlma.Visible = True
                        lblh.Visible = True
                        txth.Visible = True
                        lblcmh3.Visible = True
                        txth.Text = Format((Perfil.h), "##,##0.00")
                        If Atiesa = True Then
                            lblAtiesadores.Visible = True
                            lblAtiesadores.Text = "Viga con atiesadores"
                            lblSeparacion.Visible = True
                            lblaa.Visible = True
                            txtaa.Visible = True
                            txtaa.Text = Format((att), "##,##0.00")

                            lblaentreh.Visible = True
                            txtaentreh.Visible = True
                            txtaentreh.Text = Format((ahh), "##,##0.00")

                            Paso = 2
                        Else
                            lblAtiesadores.Visible = True
                            lblAtiesadores.Text = "Viga sin atiesadores"

                        End If

                        ' This assignment moves both branches on to step 2; without it the
                        ' unstiffened path would stay at step 1.
                        Paso = 2
                    Case 2
                        ' Step 2 sets the route. With stiffeners it goes to step 3 to check a/h;
                        ' without them kv is fixed at 5, and step 3 is skipped in favour of step
                        ' 4.
                        If Atiesa = True Then
                            lblSeparacion.Visible = True
                            lblaa.Visible = True
                            txtaa.Visible = True
                            txtaa.Text = Format((att), "##,##0.00")

                            lblaentreh.Visible = True
                            txtaentreh.Visible = True
                            ' Here the ratio is worked out from att and Perfil.h and written into
                            ' the same box that step 1 filled from ahh.
                            txtaentreh.Text = Format((att / Perfil.h), "##,##0.00")
                            lblLetreroConAtiesadores.Visible = True
                            lblLetreroConAtiesadores.Text = "Cuando se tienen atiesadores se calcula la constante de pandeo del alma 'kv' en función de la relación 'a / h' "
                            Paso = 3
                        Else
                            lblLetreroConAtiesadores.Visible = True
                            lblLetreroConAtiesadores.Text = "En almas sin atiesadores el valor de la constante de pandeo del alma kv = 5"
                            lblkv5.Visible = True
                            Paso = 4
                        End If

                    Case 3
                        ' An a/h above 3 rules out tension-field action, so the path jumps to step
                        ' 10 and skips the ht11 and ht137 checks and the VnT and VrT steps. For
                        ' example, att = 200 with h = 50 gives 4 and takes this branch, while att
                        ' = 100 gives 2 and goes to step 4. A ratio of exactly 3 takes the Else
                        ' branch.
                        If (att / Perfil.h > 3) Then
                            pbxah3.Visible = True
                            pbxah3.Image = pbxah3mayor.Image
                            lblkv5.Visible = True
                            pbxCv11.Visible = True
                            txtCv11.Visible = True
                            txtCv11.Text = Format((Cv11), "##,##0.00")
                            pbxVnSin.Visible = True
                            txtVnSin.Visible = True
                            txtVnSinInt.Visible = True
                            lblcmVnSin.Visible = True
                            lblcmVnSinInt.Visible = True
                            txtVnSin.Text = Format((VnSin / 1000), "##,##0.00")
                            txtVnSinInt.Text = Format(VnSin * 9.806 / 1000, "##,##0.00")
                            lblLetreroah3Tension.Visible = True
                            lblLetreroah3Tension.Text = "La relación a / h > 3, no hay existe la acción del Campo de Tensión"
                            Paso = 10
                        Else
                            pbxah3.Visible = True
                            pbxah3.Image = pbxah3menor.Image
                            ' Only this branch shows the computed kv from kvv; the other branch
                            ' shows the kv = 5 label instead.
                            pbxkv.Visible = True
                            txtkv.Visible = True
                            txtkv.Text = Format((kvv), "##,##0.00")
                            pbxCv11.Visible = True
                            txtCv11.Visible = True
                            txtCv11.Text = Format((Cv11), "##,##0.00")
                            pbxVnSin.Visible = True
                            txtVnSin.Visible = True
                            txtVnSinInt.Visible = True
                            lblcmVnSin.Visible = True
                            lblcmVnSinInt.Visible = True
                            txtVnSin.Text = Format((VnSin / 1000), "##,##0.00")
                            txtVnSinInt.Text = Format(VnSin * 9.806 / 1000, "##,##0.00")
                            lblLetreroah3Tension.Visible = True
                            lblLetreroah3Tension.Text = "Cuando la relación a / h < 3 se puede considerar la acción del Campo de Tensión"
                            Paso = 4
                        End If
                    ' Step 4 is reached from the unstiffened path and from the a/h ≤ 3 path, and
                    ' reveals the ht11 limit that step 5 uses.
                    Case 4
                        lblLetrero11.Visible = True
                        pbx11.Visible = True
                        txt11.Visible = True
                        txt11.Text = Format((ht11), "##,##0.00")
                        Paso = 5
                    Case 5
                        ' Slenderness below ht11 shows the stiffened capacity directly and jumps
                        ' to summary step 11. Otherwise, including LamA equal to ht11, the ht137
                        ' limit is revealed for step 6.
                        If Perfil.LamA < ht11 Then
                            pbxhtamenor11.Visible = True
                            pbxVnCon.Visible = True
                            txtVnCon.Visible = True
                            txtVnConInt.Visible = True
                            lblcmVnCon.Visible = True
                            lblcmVnConInt.Visible = True
                            txtVnCon.Text = Format((VnCon / 1000), "##,##0.00")
                            txtVnConInt.Text = Format((VnCon * 9.806) / 1000, "##,##0.00")
                            lblResistenciaCon.Visible = True
                            lblResistenciaCon.Text = "Resistencia al Cortante del alma con atiesadores"

                            ' When VrCon is zero the web falls back to the unstiffened values, which
                            ' stay in the shared fields for later reads.
                            If VrCon = 0 Then
                                VnCon = VnSin
                                VrCon = VrSin
                            End If

                            txtVrCon.Text = Format((VrCon / 1000), "##,##0.00")
                            txtVrConInt.Text = Format((VrCon * 9.806) / 1000, "##,##0.00")
                            pbxVrCon.Visible = True
                            txtVrCon.Visible = True
                            txtVrConInt.Visible = True
                            lblcmVrCon.Visible = True
                            lblcmVrConInt.Visible = True
                            ' Jumping to 11 means steps 6 to 10 never show for this profile. The
                            ' summary's VrT lines also stay hidden, because LamA is not above
                            ' ht11.
                            Paso = 11
                        Else
                            pbxhtamenor11.Visible = True
                            pbxhtamenor11.Image = pbxhta11Mayor.Image
                            lblLetreroMayor11.Visible = True
                            pbx137.Visible = True
                            txt137.Visible = True
                            txt137.Text = Format((ht137), "##,##0.00")
                            Paso = 6
                        End If
                    Case 6
                        ' Both branches show the same Cv22 value; the comparison with ht137 only
                        ' decides which formula picture and text box carry it.
                        If (Perfil.LamA < ht137) Then
                            pbxhtMenorMayor.Visible = True
                            pbxCv211.Visible = True
                            txtCv211.Visible = True
                            txtCv211.Text = Format((Cv22), "##,##0.00")
                        Else
                            lblSi137.Visible = True
                            pbxhtMayor.Visible = True
                            pbxCv2151.Visible = True
                            txtCv151.Visible = True
                            txtCv151.Text = Format((Cv22), "##,##0.00")
                        End If
                        Paso = 7

                    Case 7
                        lblCondicionesTension.Visible = True
                        pbxhb6.Visible = True
                        ' Step 7 shows the two tension-field conditions, h/b and Aalma/(b·tp),
                        ' each with a "below" or "at or above" picture. For example, h = 60 and b
                        ' = 12 give 5.00, which is below 6; Aalma = 40, b = 12 and tp = 1.5 give
                        ' 40/18 = 2.22, which is below 2.5.
                        If (Perfil.h / Perfil.b < 6) Then
                            pbxhb6.Image = pbxhbmenor.Image
                        Else
                            pbxhb6.Image = pbxhbmayor.Image
                        End If
                        txthb6.Visible = True
                        txthb6.Text = Format((Perfil.h / Perfil.b), "##,##0.00")
                        If (Aalma / (Perfil.b * Perfil.tp) < 2.5) Then
                            pbxAabt.Image = pbxAabtmenor.Image
                        Else
                            pbxAabt.Image = pbxAabtMayor.Image
                        End If
                        pbxAabt.Visible = True
                        txtAabt.Visible = True
                        txtAabt.Text = Format((Aalma / (Perfil.b * Perfil.tp)), "##,##0.00")
                        Paso = 8
                    Case 8
                        ' The first set of boxes needs both ratios below their limits; if either
                        ' reaches its limit, the second set is used. VB's And evaluates both
                        ' sides. Both sets receive VnT, so only the layout and pictures differ.
                        If (Perfil.h / Perfil.b < 6) And (Aalma / (Perfil.b * Perfil.tp) < 2.5) Then
                            lblLetreroRelacionMenores.Visible = True
                            pbxVnT115.Visible = True
                            txtVnT.Visible = True
                            txtVnTInt.Visible = True
                            lblcmVnT.Visible = True
                            lblcmVnTInt.Visible = True
                            txtVnT.Text = Format((VnT / 1000), "##,##0.00")
                            txtVnTInt.Text = Format((VnT * 9.806) / 1000, "##,##0.00")

                        Else
                            lblLetreroRelacionMayores.Visible = True
                            pbxVn115ah.Visible = True
                            txtVn115ah.Visible = True
                            txtVn115ahInt.Visible = True
                            lblcmVn115ah.Visible = True
                            lblcmVn115ahInt.Visible = True
                            txtVn115ah.Text = Format((VnT / 1000), "##,##0.00")
                            txtVn115ahInt.Text = Format((VnT * 9.806) / 1000, "##,##0.00")
                        End If
                        Paso = 9
                    Case 9
                        ' Step 9 shows VrT in both units and hands on to step 10.
                        lblVrTen.Visible = True
                        pbxVrTen.Visible = True
                        txtVrTen.Visible = True
                        txtVrTenInt.Visible = True
                        lblcmVrTen.Visible = True
                        lblcmVrTenInt.Visible = True
                        txtVrTen.Text = Format((VrT / 1000), "##,##0.00")
                        txtVrTenInt.Text = Format((VrT * 9.806) / 1000, "##,##0.00")
                        Paso = 10
                    Case 10
                        ' Step 10 is reached either from step 9 or straight from step 3 when a/h >
                        ' 3, and shows VrCon before the summary.
                        lblResistenciaCon.Visible = True
                        pbxVrCon.Visible = True
                        txtVrCon.Visible = True
                        txtVrConInt.Visible = True
                        lblcmVrCon.Visible = True
                        lblcmVrConInt.Visible = True
                        ' As in step 5, a web without stiffeners (VrCon zero) shows its unstiffened Vr.
                        If VrCon = 0 Then VrCon = VrSin
                        txtVrCon.Text = Format((VrCon / 1000), "##,##0.00")
                        txtVrConInt.Text = Format((VrCon * 9.806) / 1000, "##,##0.00")
                        Paso = 11
                    Case 11

                        ' Step 11 fills the data form: VrSin always, and VrCon only when CampoT is
                        ' True.
                        FormaDatos3PLCortante.lblResistenciaSin.Visible = True
                        FormaDatos3PLCortante.lblVrSin.Visible = True
                        FormaDatos3PLCortante.lbltxtVrSin.Visible = True
                        FormaDatos3PLCortante.lbltxtVrSinInt.Visible = True
                        FormaDatos3PLCortante.lblcmVrSin.Visible = True
                        FormaDatos3PLCortante.lblcmVrSinInt.Visible = True
                        FormaDatos3PLCortante.lbltxtVrSin.Text = Format((VrSin / 1000), "##,##0.00")
                        FormaDatos3PLCortante.lbltxtVrSinInt.Text = Format((VrSin * 9.806) / 1000, "##,##0.00")
                        If CampoT = True Then
                            FormaDatos3PLCortante.lblResistenciaCon.Visible = True
                            FormaDatos3PLCortante.lblVrCon.Visible = True
                            FormaDatos3PLCortante.lbltxtVrCon.Visible = True
                            FormaDatos3PLCortante.lbltxtVrConInt.Visible = True
                            FormaDatos3PLCortante.lblcmVrCon.Visible = True
                            FormaDatos3PLCortante.lblcmVrConInt.Visible = True
                            FormaDatos3PLCortante.lbltxtVrCon.Text = Format((VrCon / 1000), "##,##0.00")
                            FormaDatos3PLCortante.lbltxtVrConInt.Text = Format((VrCon * 9.806) / 1000, "##,##0.00")
                        End If

                        ' VrT is listed only when CampoT is True and LamA is strictly above ht11.
                        ' A LamA equal to ht11 went through the VrT steps at step 5, yet its VrT
                        ' is not listed here.
                        If CampoT = True And Perfil.LamA > ht11 Then
                            FormaDatos3PLCortante.lblResistenciaTension.Visible = True
                            FormaDatos3PLCortante.lblVrT.Visible = True
                            FormaDatos3PLCortante.lbltxtVrT.Visible = True
                            FormaDatos3PLCortante.lbltxtVrTInt.Visible = True
                            FormaDatos3PLCortante.lblcmVrT.Visible = True
                            FormaDatos3PLCortante.lblcmVrTInt.Visible = True
                            FormaDatos3PLCortante.lbltxtVrT.Text = Format((VrT / 1000), "##,##0.00")
                            FormaDatos3PLCortante.lbltxtVrTInt.Text = Format((VrT * 9.806) / 1000, "##,##0.00")
                        End If
                        ' Clearing Ejemplo and enabling both radio buttons hands control back to
                        ' the data form. On this path btnAdelante stays visible and Paso stays at
                        ' 11, so another click repeats this step.
                        Ejemplo = False
                        FormaDatos3PLCortante.rbtnSin.Enabled = True
                        FormaDatos3PLCortante.rbtnCon.Enabled = True
                        FormaDatos3PLCortante.Focus()
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Writes Cvv into the Cv box; step 3 of the wizard fills the same box from Cv11 instead.
    ''' </summary>
    Private Sub btnCv11_Click(ByVal sender As Object, ByVal e As EventArgs)
        txtCv11.Text = Format(Cvv, "##,##0.00")

    End Sub
    ''' <summary>
    ''' Rewrites the ht137 limit into the box that step 5 fills when LamA is not below ht11.
    ''' </summary>
    Private Sub btn137_Click(ByVal sender As Object, ByVal e As EventArgs)
        txt137.Text = Format(ht137, "##,##0.00")


    End Sub
    ''' <summary>
    ''' Writes Cvv into the Cv box that step 6 fills with Cv22.
    ''' </summary>
    Private Sub btnCv151_Click(ByVal sender As Object, ByVal e As EventArgs)
        txtCv151.Text = Format(Cvv, "##,##0.00")


    End Sub

    ''' <summary>
    ''' Puts the unstiffened VrSin, not VrT, into the VrT boxes in both units.
    ''' </summary>
    Private Sub btnVrSin_Click(ByVal sender As Object, ByVal e As EventArgs)
        txtVrTen.Text = Format((VrSin / 1000), "##,##0.00")
        txtVrTenInt.Text = Format((VrSin * 9.806) / 1000, "##,##0.00")

    End Sub
    ''' <summary>
    ''' Rewrites the kv value that step 3 shows when a/h is not above 3.
    ''' </summary>
    Private Sub btnkv_Click(ByVal sender As Object, ByVal e As EventArgs)
        txtkv.Text = Format((kvv), "##,##0.00")

    End Sub

    ''' <summary>
    ''' Rewrites VnT into the first of the two step-8 box sets, the one used when both ratios are
    ''' below their limits.
    ''' </summary>
    Private Sub btnVnt_Click(ByVal sender As Object, ByVal e As EventArgs)
        txtVnT.Text = Format((VnT / 1000), "##,##0.00")
        txtVnTInt.Text = Format((VnT * 9.806) / 1000, "##,##0.00")

    End Sub
    ''' <summary>
    ''' Substitutes VrSin when VrCon is zero and keeps it in the shared field, so later reads see it
    ''' too. It then shows the value in the Vr boxes of the IR path.
    ''' </summary>
    Private Sub btnVrCon_Click(ByVal sender As Object, ByVal e As EventArgs)
        If VrCon = 0 Then
            VrCon = VrSin
        End If
        txtVrPerfil.Text = Format((VrCon / 1000), "##,##0.00")
        txtVrPerfilInt.Text = Format((VrCon * 9.806) / 1000, "##,##0.00")

    End Sub
    ''' <summary>
    ''' Rewrites the ht224 limit that step 1 of the IR path shows.
    ''' </summary>
    Private Sub btn224_Click(ByVal sender As Object, ByVal e As EventArgs)
        txt224.Text = Format(ht224, "##,##0.00")

    End Sub
    ''' <summary>
    ''' Rewrites the ht11 limit that step 4 of the 3PL path shows.
    ''' </summary>
    Private Sub btn11_Click(ByVal sender As Object, ByVal e As EventArgs)
        txt11.Text = Format(ht11, "##,##0.00")

    End Sub
    ''' <summary>
    ''' Like the VrCon handler, it stores VnSin in VnCon when VnCon is zero, then shows it in the Vn
    ''' boxes of the IR path.
    ''' </summary>
    Private Sub btnVnCon_Click(ByVal sender As Object, ByVal e As EventArgs)
        If VnCon = 0 Then
            VnCon = VnSin
        End If
        txtVnPerfil.Text = Format((VnCon / 1000), "##,##0.00")
        txtVnPerfilInt.Text = Format((VnCon * 9.806) / 1000, "##,##0.00")
    End Sub

    ''' <summary>
    ''' Rewrites VnSin in both units into the boxes that step 3 of the 3PL path fills.
    ''' </summary>
    Private Sub btnVnIR_Click(ByVal sender As Object, ByVal e As EventArgs)
        txtVnSin.Text = Format((VnSin / 1000), "##,##0.00")
        txtVnSinInt.Text = Format((VnSin * 9.806) / 1000, "##,##0.00")

    End Sub

    Private Sub lblNombre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblNombre.Click

    End Sub

End Class
