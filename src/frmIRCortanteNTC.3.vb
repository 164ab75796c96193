' Walks the user through a shear check of a beam web, showing one more group of labels, formula
' images and result boxes on each click of the forward button. The shared Forma value picks one of
' two sequences, "IR" or "3PL", and Paso holds the step the next click will run. Each Case sets
' Paso before returning, so the order of clicks fixes the order in which results appear. Numbers
' are only read and formatted here: slenderness limits, kv, Cv and the nominal and design
' resistances come from shared values and from Perfil. The closing step of each sequence copies
' the design resistances into the matching data form and hides the forward button, and the short
' handlers at the end reformat single boxes from the same values.
Partial Public Class frmIRCortanteNTC
    Inherits Form

#Region "Botones"
    ''' <summary>
    ''' Runs one step per click. A Paso value that no Case matches in the current sequence leaves
    ''' the form as it is, so any step that sets Paso must name a Case that exists.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click

        ' A Forma value other than "IR" or "3PL" matches no case, and the click does nothing.
        Select Case Forma
            Case "IR"

                Select Case Paso
                    ' First IR step shows the h/ta limit ht224 next to the profile label.
                    Case 1
                        lblPerfilIR.Visible = True
                        pbx224.Visible = True
                        txt224.Visible = True
                        ' The format "##,##0.00" always gives two decimals and thousands
                        ' separators, so 1234.5 shows as 1,234.50 and 0.004 as 0.00.
                        txt224.Text = Format(ht224, "##,##0.00")
                        Paso = 2

                    Case 2
                        ' Compares the web slenderness Perfil.LamA with ht224. Both branches show
                        ' the same VnSin and VrSin values; they differ only in the formula images.
                        ' Below the limit the default images stay and pbxVrSin takes pbx10Vn's
                        ' image. Otherwise pbxhta224, pbxVnSin and pbxVrSin take the images for
                        ' the "greater than" case.
                        If Perfil.LamA < ht224 Then
                            lblResistenciasSin.Visible = True
                            lblResistenciasSin.Text = "Resistencias Nominal y de Diseño a Cortante del alma de la IR"
                            pbxhta224.Visible = True
                            lblCv.Visible = True
                            lblCv.Visible = True
                            pbxVnSin.Visible = True
                            txtVnSin.Visible = True
                            txtVnSinInt.Visible = True
                            lblcmVnSin.Visible = True
                            lblcmVnSinInt.Visible = True
                            ' Each resistance is shown twice: divided by 1000, and multiplied by
                            ' 9.806 then divided by 1000. A VnSin of 50,000 shows as 50.00 and
                            ' 490.30.
                            txtVnSin.Text = Format(VnSin / 1000, "##,##0.00")
                            txtVnSinInt.Text = Format(VnSin * 9.806 / 1000, "##,##0.00")
                            pbxVrSin.Visible = True
                            txtVrSin.Visible = True
                            txtVrSinInt.Visible = True
                            lblcmVrSin.Visible = True
                            lblcmVrSinInt.Visible = True
                            txtVrSin.Text = Format(VrSin / 1000, "##,##0.00")
                            txtVrSinInt.Text = Format(VrSin * 9.806 / 1000, "##,##0.00")
                            pbxVrSin.Image = pbx10Vn.Image
                            Paso = 3
                        Else
                            lblResistenciasSin.Visible = True
                            lblResistenciasSin.Text = "Resistencias Nominal y de Diseño a Cortante del alma de la IR"
                            pbxhta224.Image = pbx224Mayor.Image
                            pbxhta224.Visible = True
                            lblCv.Visible = True
                            lblCv.Visible = True
                            pbxVnSin.Image = pbxVr0906.Image
                            pbxVnSin.Visible = True
                            pbxVrSin.Image = pbxVrCon.Image
                            txtVnSin.Visible = True
                            txtVnSinInt.Visible = True
                            lblcmVnSin.Visible = True
                            lblcmVnSinInt.Visible = True
                            txtVnSin.Text = Format(VnSin / 1000, "##,##0.00")
                            txtVnSinInt.Text = Format(VnSin * 9.806 / 1000, "##,##0.00")
                            pbxVrSin.Visible = True
                            txtVrSin.Visible = True
                            txtVrSinInt.Visible = True
                            lblcmVrSin.Visible = True
                            lblcmVrSinInt.Visible = True
                            txtVrSin.Text = Format(VrSin / 1000, "##,##0.00")
                            txtVrSinInt.Text = Format(VrSin * 9.806 / 1000, "##,##0.00")

                        End If
                        ' Paso becomes 4 after either branch and replaces the 3 set above, so the
                        ' next click goes straight to the closing IR step.
                        Paso = 4

                    ' Closing IR step writes VrSin into FormaDatosIRCortante, hides the forward
                    ' button and moves focus there. Paso stays 4, but no further click can arrive.
                    Case 4
                        FormaDatosIRCortante.lblResistenciaSin.Visible = True
                        FormaDatosIRCortante.lblVrSin.Visible = True
                        FormaDatosIRCortante.lbltxtVrSin.Visible = True
                        FormaDatosIRCortante.lbltxtVrSinInt.Visible = True
                        FormaDatosIRCortante.lblcmVrSin.Visible = True
                        FormaDatosIRCortante.lblcmVrSinInt.Visible = True

                        FormaDatosIRCortante.lbltxtVrSin.Text = Format(VrSin / 1000, "##,##0.00")
                        FormaDatosIRCortante.lbltxtVrSinInt.Text = Format(VrSin * 9.806 / 1000, "##,##0.00")
                        btnAdelante.Visible = False
                        FormaDatosIRCortante.Focus()

                End Select

            ' The 3PL sequence runs 1, 2, then 3 (stiffened webs only), 4, 5, 7, then 8 and 9 or
            ' 10, and ends at 11. Step 2 can jump to 5, and step 5 can jump to 11. No step sets
            ' Paso to 6.
            Case "3PL"

                Select Case Paso
                    Case 1
                        lblOtras.Visible = True
                        lblPeralteAlma.Visible = True
                        lblh.Visible = True
                        txth.Visible = True
                        txth.Text = Format(Perfil.h, "##,##0.00")

                        ' Atiesa decides whether the stiffener spacing att and the ratio ahh are
                        ' shown. Either way the next click runs step 2.
                        If Atiesa = True Then

                            lblAtiesadores.Visible = True
                            lblAtiesadores.Text = "Viga con atiesadores"
                            lblSeparacion.Visible = True
                            lblaa.Visible = True
                            txtaa.Visible = True
                            txtaa.Text = Format(att, "##,##0.00")
                            lblaentreh.Visible = True
                            txtaentreh.Visible = True
                            txtaentreh.Text = Format(ahh, "##,##0.00")
                            Paso = 2
                        Else
                            lblAtiesadores.Visible = True
                            lblAtiesadores.Text = "Viga sin atiesadores"
                        End If
                        Paso = 2

                    Case 2
                        ' When LamA is below ht246, step 2 skips the stiffener and kv discussion,
                        ' shows ht11 and jumps to step 5. Otherwise Atiesa chooses step 3, where
                        ' kv depends on a/h, or step 4, after the fixed kv = 5 message.
                        If Perfil.LamA < ht246 Then

                            lblLetrero246.Visible = True
                            pbx246.Visible = True
                            txt246.Visible = True
                            txt246.Text = Format(ht246, "##,##0.00")

                            lblLetrero246.Visible = True
                            lblLetrero246.Text = "La relación h / ta es menor no son necesarios los atiesadores, kv = 5"

                            lblCalculaCv.Visible = True
                            pbx11.Visible = True
                            txt11.Visible = True
                            txt11.Text = Format(ht11, "##,##0.00")
                            pbx246.Image = pbxMenor246.Image
                            lblkvSin.Visible = True
                            Paso = 5

                        Else

                            If Atiesa Then

                                lblSeparacion.Visible = True
                                lblaa.Visible = True
                                txtaa.Visible = True
                                txtaa.Text = Format(att, "##,##0.00")
                                lblaentreh.Visible = True
                                txtaentreh.Visible = True
                                ' The a/h shown here is computed from att / Perfil.h, while step 1
                                ' shows the stored ahh. For example, att = 150 and h = 50 give
                                ' 3.00.
                                txtaentreh.Text = Format(att / Perfil.h, "##,##0.00")

                                lblLetreroConAtiesadores.Visible = True
                                lblLetreroConAtiesadores.Text = "Cuando se tienen atiesadores se calcula la constante de pandeo del alma kv en función de la relación a / h o sea de la separación entre atiesadores a y el peralte del alma h"
                                Paso = 3

                            Else
                                lblLetreroConAtiesadores.Visible = True
                                lblLetreroConAtiesadores.Text = "En almas sin atiesadores el valor de la constante de pandeo del alma kv = 5"
                                lblkv5.Visible = True
                                Paso = 4

                            End If

                        End If

                    Case 3

                        ' An a/h above 3 also reveals the kv = 5 label.
                        If att / Perfil.h > 3 Then
                            lblah3.Visible = True
                            lblkv5.Visible = True
                        End If

                        ' When ahh exceeds the limit ah260, the limit is shown, the "greater"
                        ' image goes into pbxah260 and kv = 5 is shown.
                        If ahh > ah260 Then
                            pbx260.Visible = True
                            txt260.Visible = True
                            txt260.Text = Format(ah260, "##,##0.00")
                            lblCuando260.Visible = True

                            pbxAhMayor.Visible = True
                            lblkv5.Visible = True
                            pbxah260.Image = pbxAhMayor.Image
                        End If

                        ' The computed kvv is shown only when ahh is below ah260 and at most 3.
                        ' For example, ahh = 2 with ah260 = 2.5 shows kvv, and ahh = 3.5 shows
                        ' only the kv = 5 labels. When ahh equals ah260 exactly, neither this
                        ' block nor the one above runs.
                        If ahh < ah260 And ahh <= 3 Then
                            pbxkv.Visible = True
                            txtkv.Visible = True
                            txtkv.Text = Format(kvv, "##,##0.00")
                        End If
                        Paso = 4

                    ' Shows both limits, ht11 and ht137, which step 5 uses to classify the web.
                    Case 4

                        lblCalculaCv.Visible = True
                        pbx11.Visible = True
                        txt11.Visible = True
                        txt11.Text = Format(ht11, "##,##0.00")

                        pbx137.Visible = True
                        txt137.Visible = True
                        txt137.Text = Format(ht137, "##,##0.00")
                        Paso = 5

                    Case 5
                        ' Splits the web into three ranges. If LamA < ht11, the resistances are
                        ' shown at once and the sequence jumps to the closing step 11. If ht11 ≤
                        ' LamA < ht137, or if LamA ≥ ht137, Cvv is shown in that range's box and
                        ' the next click runs step 7.
                        If Perfil.LamA < ht11 Then

                            pbxhta11.Visible = True
                            lblSi.Visible = True
                            pbxhta11.Visible = True

                            pbxhta11.Image = pbxta11menor.Image
                            lblCvOtro.Visible = True
                            lblResistenciaAlma.Visible = True
                            pbxVnCon.Visible = True
                            txtVnCon.Visible = True
                            txtVnConInt.Visible = True
                            lblcmVnCon.Visible = True
                            lblcmVnConInt.Visible = True

                            ' A zero VnCon is replaced by VnSin, and the replacement is stored.
                            ' Later steps and btnVnCon_Click therefore see the same value.
                            If VnCon = 0 Then VnCon = VnSin

                            txtVnCon.Text = Format(VnCon / 1000, "##,##0.00")
                            txtVnConInt.Text = Format(VnCon * 9.806 / 1000, "##,##0.00")
                            pbxVrCon.Visible = True
                            txtVrCon.Visible = True
                            txtVrConInt.Visible = True
                            lblcmVrCon.Visible = True
                            lblcmVrConInt.Visible = True

                            If VrCon = 0 Then VrCon = VrSin

                            txtVrCon.Text = Format(VrCon / 1000, "##,##0.00")
                            txtVrConInt.Text = Format(VrCon * 9.806 / 1000, "##,##0.00")

                            Paso = 11
                        Else
                            If Perfil.LamA < ht137 Then

                                pbxhtMenorMayor.Visible = True

                                pbxCv11.Visible = True
                                txtCv11.Visible = True
                                txtCv11.Text = Format(Cvv, "##,##0.00")


                            Else

                                pbxhtMayor.Visible = True

                                pbxCv151.Visible = True
                                txtCv151.Visible = True
                                txtCv151.Text = Format(Cvv, "##,##0.00")


                            End If
                            Paso = 7
                        End If


                    ' With stiffeners, the "con" resistances are shown and CampoT chooses between
                    ' the tension-field step 8 and step 10. Without stiffeners, the "sin" boxes
                    ' are filled and step 10 follows.
                    Case 7
                        If Atiesa = True Then
                            lblResistenciaAlma.Visible = True
                            pbxVnCon.Visible = True
                            txtVnCon.Visible = True
                            txtVnCon.Visible = True
                            lblcmVnCon.Visible = True
                            lblcmVnCon.Visible = True
                            txtVnCon.Visible = True
                            txtVnConInt.Visible = True
                            lblcmVnConInt.Visible = True

                            txtVnCon.Text = Format(VnCon / 1000, "##,##0.00")
                            txtVnConInt.Text = Format(VnCon * 9.806 / 1000, "##,##0.00")
                            pbxVrCon.Visible = True
                            txtVrCon.Visible = True
                            txtVrConInt.Visible = True
                            lblcmVrCon.Visible = True
                            lblcmVrConInt.Visible = True

                            If VrCon = 0 Then VrCon = VrSin

                            txtVrCon.Text = Format(VrCon / 1000, "##,##0.00")
                            txtVrConInt.Text = Format(VrCon * 9.806 / 1000, "##,##0.00")

                            ' This If and the one below together give Paso = 8 when CampoT is true
                            ' and 10 otherwise.
                            If CampoT = True Then
                                Paso = 8

                            End If

                            If CampoT = True Then

                            Else
                                Paso = 10

                            End If

                        Else
                            lblResistenciasSin.Visible = True
                            pbxVnSin.Visible = True
                            txtVnSin.Visible = True
                            txtVnSin.Visible = True
                            lblcmVnSin.Visible = True
                            lblcmVnSin.Visible = True
                            txtVnSinInt.Visible = True
                            txtVnSinInt.Visible = True
                            lblcmVnSinInt.Visible = True
                            txtVnSin.Text = Format(VnSin / 1000, "##,##0.00")
                            txtVnSinInt.Text = Format(VnSin * 9.806 / 1000, "##,##0.00")


                            pbxVrSin.Visible = True
                            txtVrSin.Visible = True
                            txtVrSinInt.Visible = True
                            lblcmVrSin.Visible = True
                            lblcmVrSinInt.Visible = True

                            ' The same VrSin fallback is stored in VrCon here, and the "sin"
                            ' design boxes below are filled from VrCon.
                            If VrCon = 0 Then VrCon = VrSin

                            txtVrSin.Text = Format(VrCon / 1000, "##,##0.00")
                            txtVrSinInt.Text = Format(VrCon * 9.806 / 1000, "##,##0.00")
                            Paso = 10


                        End If

                    ' Tension-field step shows VnT and the ratios it is checked against: a/h from
                    ' ahh (shown in two boxes), h/b, and Aalma / (b·tp). For example, Aalma = 20,
                    ' b = 10 and tp = 1 give 2.00.
                    Case 8
                        lblCondicionesTension.Text = "Sí se puede considerar el Campo de Tensión"
                        lblCondicionesTension.Visible = True
                        pbxVnT.Visible = True
                        lblResistenciaZonaTension.Visible = True
                        txtVnT.Visible = True
                        txtVnTInt.Visible = True
                        lblcmVnT.Visible = True
                        lblcmVnTInt.Visible = True


                        txtVnT.Text = Format(VnT / 1000, "##,##0.00")
                        txtVnTInt.Text = Format(VnT * 9.806 / 1000, "##,##0.00")
                        pbxah3.Visible = True
                        txtah.Visible = True
                        pbxah3.Image = pbxah3menor.Image
                        txtah.Text = Format(ahh, "##,##0.00")
                        pbxhb6.Visible = True
                        pbxhb6.Image = pbxhbmenor.Image

                        txthb6.Visible = True
                        txthb6.Text = Format(Perfil.h / Perfil.b, "##,##0.00")
                        pbxah260.Visible = True
                        pbxah260.Image = pbxAhMenor.Image

                        txtah260.Visible = True
                        txtah260.Text = Format(ahh, "##,##0.00")

                        pbxAabt.Visible = True
                        pbxAabt.Image = pbxabtmenor.Image
                        txtAabt.Visible = True
                        txtAabt.Text = Format(Aalma / (Perfil.b * Perfil.tp), "##,##0.00")
                        Paso = 9

                    ' Shows the tension-field design resistance VrT, and the next click runs the
                    ' closing step.
                    Case 9

                        pbxVrT.Visible = True
                        txtVrT.Visible = True
                        txtVrTInt.Visible = True
                        lblcmVrT.Visible = True
                        lblcmVrTInt.Visible = True

                        txtVrT.Text = Format(VrT / 1000, "##,##0.00")
                        txtVrTInt.Text = Format(VrT * 9.806 / 1000, "##,##0.00")
                        Paso = 11

                    ' Reached from step 7 either when the web has no stiffeners or when CampoT is
                    ' false. It only sets the message and moves on.
                    Case 10
                        lblCondicionesTension.Text = "Como no tiene atiesadores no se considera el Campo de Tensión"
                        lblCondicionesTension.Visible = True
                        Paso = 11

                    ' Closing 3PL step always copies VrSin to FormaDatos3PLCortante. VrCon is
                    ' copied only when CampoT is true, and VrT only when CampoT is true and LamA
                    ' is strictly greater than ht11, so LamA equal to ht11 shows no VrT.
                    Case 11
                        FormaDatos3PLCortante.lblResistenciaSin.Visible = True
                        FormaDatos3PLCortante.lblVrSin.Visible = True
                        FormaDatos3PLCortante.lbltxtVrSin.Visible = True
                        FormaDatos3PLCortante.lbltxtVrSinInt.Visible = True
                        FormaDatos3PLCortante.lblcmVrSin.Visible = True
                        FormaDatos3PLCortante.lblcmVrSinInt.Visible = True

                        FormaDatos3PLCortante.lbltxtVrSin.Text = Format(VrSin / 1000, "##,##0.00")
                        FormaDatos3PLCortante.lbltxtVrSinInt.Text = Format(VrSin * 9.806 / 1000, "##,##0.00")

                        If CampoT = True Then
                            FormaDatos3PLCortante.lblResistenciaCon.Visible = True
                            FormaDatos3PLCortante.lblVrCon.Visible = True
                            FormaDatos3PLCortante.lbltxtVrCon.Visible = True
                            FormaDatos3PLCortante.lbltxtVrConInt.Visible = True
                            FormaDatos3PLCortante.lblcmVrCon.Visible = True
                            FormaDatos3PLCortante.lblcmVrConInt.Visible = True

                            FormaDatos3PLCortante.lbltxtVrCon.Text = Format(VrCon / 1000, "##,##0.00")
                            FormaDatos3PLCortante.lbltxtVrConInt.Text = Format(VrCon * 9.806 / 1000, "##,##0.00")
                        End If
                        If CampoT = True And Perfil.LamA > ht11 Then
                            FormaDatos3PLCortante.lblResistenciaTension.Visible = True
                            FormaDatos3PLCortante.lblVrT.Visible = True
                            FormaDatos3PLCortante.lbltxtVrT.Visible = True
                            FormaDatos3PLCortante.lbltxtVrTInt.Visible = True
                            FormaDatos3PLCortante.lblcmVrT.Visible = True
                            FormaDatos3PLCortante.lblcmVrTInt.Visible = True

                            FormaDatos3PLCortante.lbltxtVrT.Text = Format(VrT / 1000, "##,##0.00")
                            FormaDatos3PLCortante.lbltxtVrTInt.Text = Format(VrT * 9.806 / 1000, "##,##0.00")

                        End If

                        ' Hiding the button ends the sequence. Ejemplo is cleared and both radio
                        ' buttons on the data form are enabled before focus moves there.
                        btnAdelante.Visible = False
                        Ejemplo = False
                        FormaDatos3PLCortante.rbtnSin.Enabled = True
                        FormaDatos3PLCortante.rbtnCon.Enabled = True

                        FormaDatos3PLCortante.Focus()

                End Select


        End Select

    End Sub


    ''' <summary>
    ''' Each handler from here on rewrites one or two boxes from the current shared value, using the
    ''' same two-decimal format. None of them changes Paso or any control's visibility.
    ''' </summary>
    Private Sub btnCv11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtCv11.Text = Format(Cvv, "##,##0.00")

    End Sub

    Private Sub btn137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txt137.Text = Format(ht137, "##,##0.00")

    End Sub

    Private Sub btnCv151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtCv151.Text = Format(Cvv, "##,##0.00")

    End Sub

    ''' <summary>
    ''' Always formats VrSin, while step 7 without stiffeners fills these same boxes from VrCon.
    ''' </summary>
    Private Sub btnVrSin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtVrSin.Text = Format(VrSin / 1000, "##,##0.00")
        txtVrSinInt.Text = Format(VrSin * 9.806 / 1000, "##,##0.00")

    End Sub

    Private Sub btn260_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txt260.Text = Format(ah260, "##,##0.00")

    End Sub

    Private Sub btnkv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtkv.Text = Format(kvv, "##,##0.00")

    End Sub

    ''' <summary>
    ''' Same two-box pattern as the step 8 display: VnT / 1000 and VnT * 9.806 / 1000.
    ''' </summary>
    Private Sub btnVnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtVnT.Text = Format(VnT / 1000, "##,##0.00")
        txtVnTInt.Text = Format(VnT * 9.806 / 1000, "##,##0.00")


    End Sub

    ''' <summary>
    ''' Stores VrSin into VrCon when VrCon is zero, as steps 5 and 7 do, so the boxes and the
    ''' closing step agree.
    ''' </summary>
    Private Sub btnVrCon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If VrCon = 0 Then VrCon = VrSin

        txtVrCon.Text = Format(VrCon / 1000, "##,##0.00")
        txtVrConInt.Text = Format(VrCon * 9.806 / 1000, "##,##0.00")

    End Sub

    Private Sub btn224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txt224.Text = Format(ht224, "##,##0.00")

    End Sub

    Private Sub btn11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txt11.Text = Format(ht11, "##,##0.00")

    End Sub

    ''' <summary>
    ''' Stores VnSin into VnCon when VnCon is zero, matching step 5. A VnSin of 12,000 then shows as
    ''' 12.00 and 117.67.
    ''' </summary>
    Private Sub btnVnCon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If VnCon = 0 Then VnCon = VnSin

        txtVnCon.Text = Format(VnCon / 1000, "##,##0.00")
        txtVnConInt.Text = Format(VnCon * 9.806 / 1000, "##,##0.00")

    End Sub

    Private Sub btnVnIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtVnSin.Text = Format(VnSin / 1000, "##,##0.00")
        txtVnSinInt.Text = Format(VnSin * 9.806 / 1000, "##,##0.00")

    End Sub

    Private Sub btn246_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txt246.Text = Format(ht246, "##,##0.00")

    End Sub

    ''' <summary>
    ''' Reformats VrT in both boxes, as step 9 does.
    ''' </summary>
    Private Sub btnVrT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtVrT.Text = Format(VrT / 1000, "##,##0.00")
        txtVrTInt.Text = Format(VrT * 9.806 / 1000, "##,##0.00")

    End Sub

#End Region

End Class
