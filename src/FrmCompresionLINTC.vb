''' <summary>
''' Walks the user through a compression check of the section in Perfil, showing one more group of
''' labels, pictures and text boxes on each click of btnAdelante. The load handler only displays
''' values already stored in shared variables and sets the step counter Paso to 1. The click handler
''' branches on Paso, fills that step's controls and sets the next step. Step 5 picks the route:
''' straight to step 7, or through 20, 21 and possibly 22, 23 and 6. Step 8 copies the final
''' resistance and slenderness onto FormaDatosLICompresion and hides the button.
''' </summary>
Public Class frmCompresionLINTC

    ''' <summary>
    ''' Nothing is computed here, so Perfil and the length, K and slenderness values must be set
    ''' before the form loads. Each uses the pattern ##,##0.00, so 12345.678 shows as 12,345.68.
    ''' </summary>
    Private Sub frmCompresionLINTC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With Perfil
            lblNombre.Text = .Nombre
            lblArea.Text = Format(.Area, "##,##0.00")
            lblrx3.Text = Format(.rx, "##,##0.00")
            lblb.Text = Format(.b, "##,##0.00")
            lbltp.Text = Format(.tp, "##,##0.00")
        End With

        txtLx.Text = Format(Lxx, "##,##0.00")
        txtKx.Text = Format(Kxx, "##,##0.00")
        txtKlx.Text = Format(KLrxx, "##,##0.00")
        txtLz.Text = Format(Lzz, "##,##0.00")
        txtKz.Text = Format(Kzz, "##,##0.00")
        txtKlz.Text = Format(KLrzz, "##,##0.00")
        txtrx.Text = Format(Perfil.rx, "##,##0.00")
        txtrz.Text = Format(Perfil.rz, "##,##0.00")
        ' Starts the walk-through at step 1; the click handler reads this counter to decide what
        ' to reveal next.
        Paso = 1

    End Sub


    ''' <summary>
    ''' Each click handles exactly one step; a Paso value with no matching Case changes nothing.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        Select Case Paso
            Case 1
                'Esfuerzo de Pandeo por Flexión
                lblLetreroPandeoFlexion.Visible = True
                pbxFe.Visible = True
                ' The larger slenderness is highlighted and its formula image shown; when KLrzz
                ' equals KLrxx the x branch is used.
                If KLrzz > KLrxx Then
                    pbxFe.Image = pbxFez.Image
                    txtKlz.BackColor = Color.YellowGreen
                    txtKlx.BackColor = Color.White
                Else
                    pbxFe.Image = pbxFex.Image
                    txtKlx.BackColor = Color.YellowGreen
                    txtKlz.BackColor = Color.White
                End If
                txtFe.Visible = True
                lblcmFe.Visible = True
                txtFeInt.Visible = True
                lblcmFeInt.Visible = True
                txtFe.Text = Format(Feee, "##,##0.00")
                ' The second box shows the same stress scaled by 0.09806, so Feee = 1000 shows
                ' 98.06.
                txtFeInt.Text = Format(Feee * 0.09806, "##,##0.00")
                Paso = 2
            Case 2
                lblLetreroN.Visible = True
                lblN.Visible = True
                txtN.Visible = True
                lblEsfuerzoMenorX.Visible = True
                pbxXx.Visible = True
                txtXx.Visible = True
                txtXx.Text = Format(Xminn, "##,##0.00")
                Paso = 3

            Case 3
                lblFnCompresion.Visible = True
                pbxPn.Visible = True
                txtPn.Visible = True
                txtPnInt.Visible = True
                lblcmPn.Visible = True
                lblcmPnInt.Visible = True
                txtPn.Text = Format(Fnn, "##,##0.00")
                txtPnInt.Text = Format(Fnn * 0.09806, "##,##0.00")
                Paso = 4

            Case 4
                lblPandeoLocal.Visible = True
                lblLetrerobt.Visible = True
                lblb.Visible = True
                txtbt.Visible = True
                txtbt.Text = Format(Perfil.LamP, "##,##0.00")
                pbx56.Visible = True
                txt56.Visible = True
                ' Limit on b/t: with Fy = 2530 it is 0.45 × √(2040000 / 2530) = 0.45 × 28.40 ≈
                ' 12.78.
                txt56.Text = Format(0.45 * Math.Sqrt(2040000 / Fy), "##,##0.00")
                Paso = 5
            Case 5
                lblCalculaQs.Visible = True
                ' Uses the same expression as step 4, so the limit shown and the decision agree; a
                ' ratio equal to the limit takes the local buckling route.
                If Perfil.LamP < (0.45 * Math.Sqrt(2040000 / Fy)) Then
                    lblCalculaQs.Text = "La relación  b / t  es menor que el límite, no existe pandeo local"
                    lblCalculaQs.BackColor = Color.Green
                    ' Skips steps 20 to 23 and 6 and goes straight to the resistance.
                    Paso = 7
                Else
                    lblCalculaQs.Text = "La relación  b / t  es mayor que el límite, existe pandeo local"
                    lblCalculaQs.BackColor = Color.Red
                    ' Step numbers 20 to 23 form a side route that rejoins the main sequence
                    ' through step 6.
                    Paso = 20
                End If
            Case 20
                lblLetreroLamdaP.Visible = True
                pbxLamdaa.Visible = True
                txtLamdaa.Visible = True
                txtLamdaa.Text = Format(LamdaaPatin, "##,##0.00")
                Paso = 21
            Case 21
                lblLetrero673MenorB.Visible = True
                ' At exactly 0.673 the effective-width route is taken.
                If LamdaaPatin < 0.673 Then
                    lblLetrero673MenorB.Text = "Como Lamda es menor que 0.673 el ancho efectivo es igual al ancho del patín y no hay Pandeo Local"
                    pbxbeb.Visible = True
                    txtbeb.Visible = True
                    lblcmbeb.Visible = True
                    txtbeb.Text = Format(Perfil.b, "##,##0.00")
                    ' The full width Perfil.b is shown as effective and the route goes to step 7,
                    ' skipping 22, 23 and 6.
                    Paso = 7
                Else
                    lblLetrero673MenorB.Text = "Como Lamda es mayor que 0.673 hay Pandeo Local y se calcula el ancho efectivo"
                    Paso = 22
                End If
            Case 22
                lblLetreroRoPatin.Visible = True
                pbxropatin.Visible = True
                txtropatin.Visible = True
                ' rooPatin and bee are only displayed here; they must already hold their computed
                ' values.
                txtropatin.Text = Format(rooPatin, "##,##0.00")
                pbxrob.Visible = True
                txtrob.Visible = True
                lblcmrob.Visible = True
                txtrob.Text = Format(bee, "##,##0.00")
                Paso = 23
            Case 23
                lblCalculaAe.Visible = True
                pbxAe.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True
                txtAe.Text = Format(Aefe, "##,##0.00")
                Paso = 6
            ' Reached only from step 23; sets the same controls and values as step 3, then moves
            ' to step 7.
            Case 6
                lblFnCompresion.Visible = True
                pbxPn.Visible = True
                txtPn.Visible = True
                txtPnInt.Visible = True
                lblcmPn.Visible = True
                lblcmPnInt.Visible = True
                txtPn.Text = Format(Fnn, "##,##0.00")
                txtPnInt.Text = Format(Fnn * 0.09806, "##,##0.00")
                Paso = 7
            Case 7
                lblResistenciaMaxima.Visible = True
                lblResistenciaMaxima.Text = "Resistencia máxima de la sección al Pandeo por Flexión"
                pbxRc.Visible = True
                txtRc.Visible = True
                txtRcInt.Visible = True
                lblcmRc.Visible = True
                lblcmRcInt.Visible = True
                ' RcDF is divided by 1000 for display, and the second box also scales by 9.806, so
                ' RcDF = 25000 shows 25.00 and 245.15.
                txtRc.Text = Format(RcDF / 1000, "##,##0.00")
                txtRcInt.Text = Format(RcDF * 9.806 / 1000, "##,##0.00")
                Paso = 8
            Case 8
                ' Hiding the button ends the walk-through, since Paso stays 8 and no later Case
                ' exists.
                btnAdelante.Visible = False
                FormaDatosLICompresion.lblLetreroRc.Visible = True
                ' Tipo below 4 is labelled as flexural buckling only; 4 and above as flexural and
                ' local buckling.
                If Tipo < 4 Then
                    FormaDatosLICompresion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión"
                Else
                    FormaDatosLICompresion.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
                End If
                FormaDatosLICompresion.lblRc.Visible = True
                FormaDatosLICompresion.txtRc.Visible = True
                FormaDatosLICompresion.txtRcInt.Visible = True
                FormaDatosLICompresion.lblcmRc.Visible = True
                FormaDatosLICompresion.lblcmRcInt.Visible = True
                FormaDatosLICompresion.txtRc.Text = Format(RcDF / 1000, "##,##0.00")
                FormaDatosLICompresion.txtRcInt.Text = Format(RcDF * 9.806 / 1000, "##,##0.00")
                ' For AISC a single equivalent slenderness Klrr is shown and the z field hidden;
                ' for any other value both KLrxx and KLrzz are shown.
                If Especificacion = "AISC" Then
                    FormaDatosLICompresion.lblKLrEquivalente.Visible = True
                    FormaDatosLICompresion.lblKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Text = Format(Klrr, "##,##0.00")
                    FormaDatosLICompresion.lblKLz.Visible = False
                    FormaDatosLICompresion.txtKLz.Visible = False
                Else
                    FormaDatosLICompresion.lblKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Visible = True
                    FormaDatosLICompresion.txtKLx.Text = Format(KLrxx, "##,##0.00")
                    FormaDatosLICompresion.lblKLz.Visible = True
                    FormaDatosLICompresion.txtKLz.Visible = True
                    FormaDatosLICompresion.txtKLz.Text = Format(KLrzz, "##,##0.00")
                End If
                ' Returns focus to the data form that now shows the result.
                FormaDatosLICompresion.Focus()
        End Select
    End Sub

End Class
