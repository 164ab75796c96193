' Walks the user through a compression-resistance check of a section one stage per click of
' btnAdelante, revealing labels, pictures and text boxes and filling them from values already held
' in shared variables such as Lxx, Fexx, Xminn, RcDF and Perfil; none of those values are computed
' here. The Load handler fills the geometry boxes and sets Paso to 1, and each click runs the Case
' matching Paso and then sets Paso to the next stage. The flange and web local-buckling checks
' branch on Perfil.LamP, LamdaaPatin, Perfil.LamA and LamdaaAlma, skipping the detail stages when
' a limit is not exceeded. Every path reaches stage 12 and then stage 13, which hides the button
' and passes the resistance to FormaSeccion or FormaDatosIRFlexoCompresion depending on Fuerza.
Partial Public Class frmCompresionNTC
    Inherits System.Windows.Forms.Form

    ' calculo de resistencia a la compresión de perfiles
    Private Sub frmCompresionNTC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the length, slenderness and section boxes before any stage runs; both K factors
        ' always start as 1.00 here.
        txtLx.Text = Format(Lxx, "##,##0.00")
        txtKx.Text = Format(1, "##,##0.00")
        txtLy.Text = Format(Lyy, "##,##0.00")
        txtKy.Text = Format(1, "##,##0.00")
        txtKlx.Text = Format(KLrxx, "##,##0.00")
        txtKly.Text = Format(KLryy, "##,##0.00")
        txtbp.Text = Format(Perfil.b, "##,##0.00")
        txttp.Text = Format(Perfil.tp, "##,##0.00")
        txth.Text = Format(Perfil.h, "##,##0.00")
        txtta.Text = Format(Perfil.ta, "##,##0.00")
        txtrx.Text = Format(Perfil.rx, "##,##0.00")
        txtry.Text = Format(Perfil.ry, "##,##0.00")
        ' Resets the stage counter so the first click of btnAdelante runs Case 1, whatever value
        ' Paso held before.
        Paso = 1
    End Sub


    ''' <summary>
    ''' Each click shows only the controls of the current stage and sets Paso for the next click.
    ''' The fixed order runs 1 to 9, then 11, then the flange stages (20 and 21), then the web
    ''' stages (14, 15, 22 and 23), then 12 and 13.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        Select Case Paso

            Case 1
                lblLetreroPandeoFlexion.Visible = True
                Paso = 2

            Case 2
                lblLetreroFlexionTorsion.Visible = True
                Paso = 3

            Case 3
                lblNx.Visible = True
                txtNx.Visible = True
                pbxXx.Visible = True
                txtXx.Visible = True
                ' The Double 2.0 is converted implicitly to text, so the box shows "2"; stages 4
                ' and 5 put 1.4 into their boxes the same way.
                txtNx.Text = 2.0
                txtXx.Text = Format(Xxx, "##,##0.000")
                pbxFex.Visible = True
                txtFex.Visible = True
                lblcmFex.Visible = True
                txtFexInt.Visible = True
                lblcmFexInt.Visible = True
                txtFex.Text = Format(Fexx, "##,##0")
                ' The second box shows the same value scaled by 0.09806 with no decimals. For
                ' example, Fexx = 1000 gives 98.06, which displays as "98".
                txtFexInt.Text = Format(Fexx * 0.09806, "##,##0")
                Paso = 4


            Case 4
                lblNy.Visible = True
                txtNy.Visible = True
                pbxXy.Visible = True
                txtXy.Visible = True
                txtNy.Text = 1.4
                txtXy.Text = Format(Xyy, "##,##0.000")
                pbxFey.Visible = True
                txtFey.Visible = True
                lblcmFey.Visible = True
                txtFeyInt.Visible = True
                lblcmFeyInt.Visible = True
                txtFey.Text = Format(Feyy, "##,##0")
                txtFeyInt.Text = Format(Feyy * 0.09806, "##,##0")
                Paso = 5

            Case 5
                lblNz.Visible = True
                txtNz.Visible = True
                pbxXz.Visible = True
                txtXz.Visible = True
                txtNz.Text = 1.4
                txtXz.Text = Format(Xzz, "##,##0.000")
                pbxFez.Visible = True
                txtFez.Visible = True
                lblcmFez.Visible = True
                txtFezInt.Visible = True
                lblcmFezInt.Visible = True
                txtFez.Text = Format(Fett, "##,##0")
                txtFezInt.Text = Format(Fett * 0.09806, "##,##0")
                Paso = 6

            Case 6
                lblEsfuerzoMenorX.Visible = True
                lblXmin.Visible = True
                txtXMin.Visible = True
                txtXMin.Text = Format(Xminn, "##,##0.000")
                Paso = 7

            Case 7
                lblFnCompresion.Visible = True
                pbxPn.Visible = True
                txtPn.Visible = True
                lblcmPn.Visible = True
                txtPnInt.Visible = True
                lblcmPnInt.Visible = True
                txtPn.Text = Format(Fnn, "##,##0")
                txtPnInt.Text = Format(Fnn * 0.09806, "##,##0")
                Paso = 8

            Case 8
                lblLetreroRevisionPandeo.Visible = True
                Paso = 9

            Case 9
                ' revisión pandeo local patines
                lblPandeoLocal.Visible = True
                lblRevisionPandeoLocal.Visible = True
                lblLetreroAnchoEspesor.Visible = True
                lblRelacionesSeccion.Visible = True
                pbxLpp.Visible = True
                txtLpp.Visible = True
                pbxbtp.Visible = True
                txtbtp.Visible = True
                pbxLra.Visible = True
                txtLra.Visible = True
                pbxhta.Visible = True
                txthta.Visible = True
                txthta.Text = Format(Perfil.LamA, "##,##0.00")
                txtbtp.Text = Format(Perfil.LamP, "##,##0.00")
                ' Paso jumps from 9 to 11, so no Case 10 is ever run.
                Paso = 11

            Case 11

                ' A Perfil.LamP below 13.49 skips the flange detail and goes straight to the web
                ' check (14). Any other value shows bp, tp and LamdaaPatin and continues at stage
                ' 20.
                lblCalculaQs.Visible = True

                'calculo de aefectiva y revision de pandeo local con carga axial
                If Perfil.LamP < 13.49 Then
                    lblCalculaQs.Text = "La relación bp / 2tp es menor que el límite, no existe pandeo local en patines"
                    lblCalculaQs.BackColor = Color.Green
                    Paso = 14
                Else
                    lblCalculaQs.Text = "La relación bp / 2tp es mayor que el límite, existe pandeo local en patines"
                    lblCalculaQs.BackColor = Color.Red
                    lblBp.Visible = True
                    txtbp.Visible = True
                    lblcmbp.Visible = True
                    txtbp.Text = Format(Perfil.b, "##,##0.00")
                    lbltp.Visible = True
                    txttp.Visible = True
                    lblcmtp.Visible = True
                    txttp.Text = Format(Perfil.tp, "##,##0.00")
                    lblLetreroLamdaP.Visible = True
                    pbxLamdaaPatines.Visible = True
                    txtLamdaaPatines.Visible = True
                    txtLamdaaPatines.Text = Format(LamdaaPatin, "##,##0.00")

                    Paso = 20
                End If

                Exit Select



            Case 20
                lblLetrero673MenorB.Visible = True
                ' When LamdaaPatin is below 0.673, the effective width shown is the full Perfil.b
                ' and the flow goes to the web check. Otherwise stage 21 shows rooPatin first.
                If LamdaaPatin < 0.673 Then
                    pbx673.Image = pbx673menor.Image
                    lblLetrero673MenorB.Text = "Como Lamda es menor que 0.673 el ancho efectivo es igual al ancho del patín"
                    pbxbeb.Visible = True
                    txtbeb.Text = Format(Perfil.b, "##,##0.00")
                    Paso = 14
                Else
                    pbx673.Image = pbx673mayor.Image
                    lblLetrero673MenorB.Text = "Como Lamda es mayor que 0.673 se calcula el ancho efectivo"
                    Paso = 21
                End If

            Case 21
                lblLetreroRoPatin.Visible = True
                pbxropatin.Visible = True
                txtropatin.Visible = True
                pbxrob.Visible = True
                txtrob.Visible = True
                txtrob.Text = Format(rooPatin, "##,##0.00")
                ' Both flange branches converge on stage 14, so the web check always follows the
                ' flange check.
                Paso = 14

            Case 12
                ' The first assignment here is overwritten by Paso = 13 at the end of this stage.
                Paso = 12
                lblResistenciaMaxima.Visible = True
                ' A positive Aefe means an effective area was obtained in the web stages, so the
                ' formula image based on it is shown. Zero or a negative value shows the
                ' gross-area image instead.
                If Aefe > 0 Then
                    pbxRc.Image = pbxRcAe.Image
                Else
                    pbxRc.Image = pbxRcAg.Image
                End If
                ' The three checks run in order and each later match overwrites the label. For
                ' example, if Xxx and Xzz both equal Xminn, the torsion text is shown. A Tipo
                ' below 4 selects the text without local buckling.
                If Xxx = Xminn Then If Tipo < 4 Then lblResistenciaMaxima.Text = "Resistencia al Pandeo por Flexión" Else lblResistenciaMaxima.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
                If Xyy = Xminn Then If Tipo < 4 Then lblResistenciaMaxima.Text = "Resistencia al Pandeo por Flexión" Else lblResistenciaMaxima.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
                If Xzz = Xminn Then If Tipo < 4 Then lblResistenciaMaxima.Text = "Resistencia al Pandeo por Torsión" Else lblResistenciaMaxima.Text = "Resistencia al Pandeo por Torsión y Pandeo Local"
                ' de acuerdo a lo que elija el usuario se obtiene la resistencua de diseño ya sea a la compresión o flexión
                pbxRc.Visible = True
                txtRc.Visible = True
                lblcmRc.Visible = True
                txtRcInt.Visible = True
                lblcmRcInt.Visible = True
                ' RcDF is divided by 1000 for display, and the second box also scales it by 9.806.
                ' For example, RcDF = 250000 shows "250.00" and "2,451.50". This format has no 0
                ' before the point, so a value below 1 shows as ".50".
                txtRc.Text = Format(RcDF / 1000, "##,##.00")
                txtRcInt.Text = Format((RcDF * 9.806) / 1000, "##,##.00")
                Paso = 13


            Case 13
                btnAdelante.Visible = False
                ' Only the exact text "Compresion" sends the result to FormaSeccion. Any other
                ' value of Fuerza, including empty, fills the flexo-compression form instead.
                If Fuerza = "Compresion" Then
                    FormaSeccion.lblLetreroRc.Visible = True

                    ' These lines repeat the label choice from stage 12 on the receiving form, so
                    ' the same override order applies.
                    If Xxx = Xminn Then If Tipo < 4 Then FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión" Else FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
                    If Xyy = Xminn Then If Tipo < 4 Then FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión" Else FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
                    If Xzz = Xminn Then If Tipo < 4 Then FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Torsión" Else FormaSeccion.lblLetreroRc.Text = "Resistencia al Pandeo por Torsión y Pandeo Local"

                    FormaSeccion.lblRc.Visible = True
                    FormaSeccion.txtRc.Visible = True
                    FormaSeccion.txtRcInt.Visible = True
                    FormaSeccion.lblcmRc.Visible = True
                    FormaSeccion.lblcmRcInt.Visible = True
                    FormaSeccion.txtRc.Text = Format(RcDF / 1000, "##,##0.00")
                    FormaSeccion.txtRcInt.Text = Format(RcDF * 9.806 / 1000, "##,##0.00")
                    ' Focus returns to the receiving form, and btnAdelante stays hidden, so the
                    ' sequence cannot be advanced past this stage.
                    FormaSeccion.Focus()
                Else
                    FormaDatosIRFlexoCompresion.lblPc.Visible = True
                    FormaDatosIRFlexoCompresion.txtPc.Visible = True
                    FormaDatosIRFlexoCompresion.txtPcInt.Visible = True
                    FormaDatosIRFlexoCompresion.lblcmPc.Visible = True
                    FormaDatosIRFlexoCompresion.lblcmPcInt.Visible = True
                    FormaDatosIRFlexoCompresion.txtPc.Text = Format(RcDF / 1000, "##,##0.00")
                    FormaDatosIRFlexoCompresion.txtPcInt.Text = Format(RcDF * 9.806 / 1000, "##,##0.00")
                    ' Shows the button that starts the flexural-resistance step on the
                    ' flexo-compression form, together with the group box holding the results.
                    FormaDatosIRFlexoCompresion.btnCalculaResistenciaFlexion.Visible = True

                    FormaDatosIRFlexoCompresion.grbResistencias.Visible = True
                    FormaDatosIRFlexoCompresion.Focus()
                    btnAdelante.Visible = False
                End If
            Case 14

                ' A Perfil.LamA below 35.9 goes straight to the final resistance (stage 12).
                ' Otherwise h, ta and LamdaaAlma are shown and the flow continues at stage 15.
                lblPandeoAlma.Visible = True
                ' revisión del pandeo local del alma 

                If Perfil.LamA < 35.9 Then
                    lblPandeoAlma.Text = "La relación h / ta es menor que el límite, no existe pandeo local en el alma"
                    lblPandeoAlma.BackColor = Color.Green
                    Paso = 12


                Else
                    lblPandeoAlma.Text = "La relación h / ta es mayor que el límite, existe pandeo local en el alma"
                    lblPandeoAlma.BackColor = Color.Red
                    lblh.Visible = True
                    txth.Visible = True
                    lblcmh.Visible = True
                    txth.Text = Format(Perfil.h, "##,##0.00")
                    lblta.Visible = True
                    txtta.Visible = True
                    lblcmta.Visible = True
                    txtta.Text = Format(Perfil.ta, "##,##0.00")
                    lblLetreroLamdaA.Visible = True
                    pbxLamdaaAlma.Visible = True
                    txtLamdaaAlma.Visible = True
                    txtLamdaaAlma.Text = Format(LamdaaAlma, "##,##0.00")

                    Paso = 15
                End If



            Case 15
                lblLetrero673menorA.Visible = True

                ' When LamdaaAlma is below 0.673, hee is shown as the effective depth and the flow
                ' goes to stage 12. Otherwise stages 22 and 23 show the reduction and the
                ' effective area first.
                If LamdaaAlma < 0.673 Then
                    pbx673A.Image = pbx673menor.Image
                    lblLetrero673menorA.Text = "Como Lamda es menor que 0.673 el peralte efectivo es igual al peralte del alma"
                    pbxheh.Visible = True

                    txtheh.Text = Format(hee, "##,##0.00")

                    Paso = 12
                Else
                    pbx673A.Image = pbx673mayor.Image
                    lblLetrero673menorA.Text = "Como Lamda es mayor que 0.673 se calcula el peralte efectivo"
                    Paso = 22
                End If


            Case 22
                lblLetreroRoAlma.Visible = True
                pbxroa.Visible = True
                txtroa.Visible = True
                lblcmroa.Visible = True
                ' The same hee value shown in stage 15 is placed in txtroa here.
                txtroa.Text = Format(hee, "##,##0.00")
                pbxroAlma.Visible = True
                txtroAlma.Visible = True
                pbxroAlma.Visible = True
                txtroAlma.Visible = True
                txtroAlma.Text = Format(rooAlma, "##,##0.00")
                Paso = 23



            Case 23
                lblAg.Visible = True
                txtAg.Visible = True
                lblcmAg.Visible = True

                ' The gross area and Aefe are shown together so they can be compared before the
                ' final resistance in stage 12.
                txtAg.Text = Format(Perfil.Area, "##,##0.00")
                lblCalculaAe.Visible = True
                pbxAe.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True

                txtAe.Text = Format(Aefe, "##,##0.00")
                ' Every web branch, like every flange branch, ends at stage 12, so the final
                ' resistance is always shown before the result is handed over in stage 13.
                Paso = 12

        End Select
    End Sub
End Class
