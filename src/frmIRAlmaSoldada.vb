''' <summary>
''' Walks the user through a tension resistance calculation one step per click, displaying values
''' that are already held in shared variables such as Perfil, Fy, Fu, ee, ww, L11, U11, UU, Anee,
''' RtFractura, RtFluencia and Rtension; the form computes none of them. Load fills and shows the
''' profile data and sets Paso to 1. Each btnAdelante click then reveals the controls for the
''' current step, fills them, and moves Paso to the next step. The final step copies the three
''' resistance results onto FormaDatosIRTension, shows that form and hides the button.
''' </summary>
Public Class frmIRAlmaSoldada

    Private Sub frmIRAlmaSoldada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Paso must start at 1 so the first click of btnAdelante shows the plate thickness step; a
        ' click handled before Load runs would act on whatever Paso already held.
        Paso = 1

        'Desplegar datos del perfil ****************************************************************************
        Dim Sec As Seccion
        ' Perfil is read once into Sec, and each dimension is shown with two decimals and
        ' thousands separators, so an area of 1234.5 appears as "1,234.50".
        Sec = Perfil
        txtNombre.Text = Sec.Nombre
        txtAg.Text = Format(Sec.Area, "#,##0.00")
        txtbp.Text = Format(Sec.b, "#,##0.00")
        txttp.Text = Format(Sec.tp, "#,##0.00")
        txtd.Text = Format(Sec.d, "#,##0.00")
        txtta.Text = Format(Sec.ta, "#,##0.00")

        txtFy.Text = Format(Fy, "#,##0")
        ' Fy and Fu each appear twice, as held and multiplied by 0.09806, both rounded to whole
        ' numbers by "#,##0"; for example Fy = 2530 gives 248.09, shown as "248".
        txtFyInt.Text = Format(Fy * 0.09806, "#,##0")
        txtFu.Text = Format(Fu, "#,##0")
        txtFuInt.Text = Format(Fu * 0.09806, "#,##0")
        Sec = Nothing

        ' Load makes only the profile fields and btnAdelante visible; the controls for each later
        ' step stay as the designer set them until a click reveals them.
        btnAdelante.Visible = True

        txtNombre.Visible = True

        'Datos del perfil
        lblbp.Visible = True
        txtbp.Visible = True
        lblcmbp.Visible = True

        lbltp.Visible = True
        txttp.Visible = True
        lblcmtp.Visible = True

        lbld.Visible = True
        txtd.Visible = True
        lblcmd.Visible = True

        lblta.Visible = True
        txtta.Visible = True
        lblcmta.Visible = True

        lblAg.Visible = True
        txtAg.Visible = True
        lblcmAg.Visible = True

        lblFy.Visible = True
        txtFy.Visible = True
        lblcmFy.Visible = True

        lblFu.Visible = True
        txtFu.Visible = True
        lblcmFu.Visible = True

    End Sub

    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        ' Each case reveals one group of controls and sets Paso to the next step, so the order is
        ' 1 to 7, then 20, then 8 to 11. The order comes from the assignments, not from the
        ' numbers of the cases.
        Select Case Paso
            Case 1
                lblLetreroePlaca.Visible = True

                lble.Visible = True
                txte.Visible = True
                lblcme.Visible = True
                txte.Text = Format(ee, "#,##0.00")
                Paso = 2
            Case 2
                lblLetreroW.Visible = True

                lblw.Visible = True
                txtw.Visible = True
                lblcmw.Visible = True
                txtw.Text = Format(ww, "#,##0.00")
                Paso = 3
            Case 3
                lblLetreroL.Visible = True

                lblL.Visible = True
                txtL.Visible = True
                lblcmL.Visible = True
                txtL.Text = Format(L11, "#,##0.00")
                Paso = 4
            Case 4
                lblX.Visible = True
                pbxX.Visible = True

                txtX.Visible = True
                lblcmX.Visible = True
                txtX.Text = Format(XT, "#,##0.00")
                Paso = 5
            Case 5
                lblU1.Visible = True
                pbxU1.Visible = True

                txtU1.Visible = True
                txtU1.Text = Format(U11, "#,##0.00")
                Paso = 6
            Case 6
                lblLetreroU2.Visible = True

                ' Exactly one of three U2 panels is shown, chosen by the ratio of L11 to ww: L11
                ' >= 2ww, 1.5ww <= L11 < 2ww, or L11 < 1.5ww. For example, ww = 10 and L11 = 17
                ' selects the middle panel.
                If L11 >= 2 * ww Then
                    pbxL2w.Visible = True
                    lblU2L2w.Visible = True
                    txtU2L2w.Visible = True
                ElseIf L11 >= 1.5 * ww Then
                    pbx2wL.Visible = True
                    lblU22w.Visible = True
                    txtU22w.Visible = True
                Else
                    pbx15w.Visible = True
                    lblU215w.Visible = True
                    txtU215w.Visible = True
                End If
                Paso = 7
            Case 7
                ' The labels compare U22 with U11, but txtU always shows UU as it is held. When
                ' the two values are equal, control takes the Else branch and the U1 labels are
                ' shown.
                If U22 > U11 Then
                    lblU2MayorU1.Visible = True
                    lblU2MayorU1.Text = "U2 > U1"
                    lblU.Visible = True
                    lblU.Text = "U = U2 ="
                    txtU.Visible = True
                    txtU.Text = Format(UU, "#,##0.00")
                Else
                    lblU2MayorU1.Visible = True
                    lblU2MayorU1.Text = "U2 < U1"
                    lblU.Visible = True
                    lblU.Text = "U = U1 ="
                    txtU.Visible = True
                    txtU.Text = Format(UU, "#,##0.00")
                End If
                Paso = 20
            ' Case 20 is reached only from case 7, and it sends control on to case 8.
            Case 20 'Ae
                lblAreaNetaEfectiva.Visible = True
                pbxAe.Visible = True

                txtAe.Visible = True
                lblcmAe.Visible = True
                txtAe.Text = Format(Anee, "#,##0.00")
                Paso = 8
            Case 8
                lblResisFu.Visible = True
                pbxRu.Visible = True

                txtRu.Visible = True
                txtRuInt.Visible = True
                lblcmRu.Visible = True
                lblcmRuInt.Visible = True
                ' Each force is divided by 1000 for the first field; the second field multiplies
                ' it by 9.806 first. For example, RtFractura = 50000 shows "50.00" and "490.30".
                txtRu.Text = Format(RtFractura / 1000, "#,##0.00")
                txtRuInt.Text = Format((RtFractura * 9.806) / 1000, "#,##0.00")
                Paso = 9
            Case 9
                lblResitenciaFluencia.Visible = True
                pbxRy.Visible = True

                txtRy.Visible = True
                lblcmRy.Visible = True
                lblcmRyInt.Visible = True
                txtRyInt.Visible = True
                txtRy.Text = Format(RtFluencia / 1000, "#,##0.00")
                txtRyInt.Text = Format((RtFluencia * 9.806) / 1000, "#,##0.00")

                Paso = 10
            Case 10
                lblPrMaxima.Visible = True
                lblRt.Visible = True

                txtRt.Visible = True
                lblcmRt.Visible = True
                lblcmRtInt.Visible = True
                txtRtInt.Visible = True
                ' Rtension is displayed as held; this step does not compare it with RtFluencia or
                ' RtFractura.
                txtRt.Text = Format(Rtension / 1000, "#,##0.00")
                txtRtInt.Text = Format((Rtension * 9.806) / 1000, "#,##0.00")
                Paso = 11
            Case 11

                'SECCION FLUENCIA ******************************************************************************
                FormaDatosIRTension.lblResistenciaFluencia.Visible = True
                FormaDatosIRTension.lblRFluencia.Visible = True
                FormaDatosIRTension.lblPrFluencia.Visible = True
                FormaDatosIRTension.lblPrFluenciaInt.Visible = True
                FormaDatosIRTension.lblcmPRFluencia.Visible = True
                FormaDatosIRTension.lblcmPRFluenciaInt.Visible = True

                FormaDatosIRTension.lblPrFluencia.Text = Format(RtFluencia / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrFluenciaInt.Text = Format((RtFluencia * 9.806) / 1000, "#,##0.00")


                'SECCION FRACTURA ******************************************************************************
                FormaDatosIRTension.lblResistenciaFractura.Visible = True
                FormaDatosIRTension.lblRFractura.Visible = True
                FormaDatosIRTension.lblPrFrac.Visible = True
                FormaDatosIRTension.lblPrFracInt.Visible = True
                FormaDatosIRTension.lblcmPrFrac.Visible = True
                FormaDatosIRTension.lblcmPrFracInt.Visible = True

                FormaDatosIRTension.lblPrFrac.Text = Format(RtFractura / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrFracInt.Text = Format((RtFractura * 9.806) / 1000, "#,##0.00")


                'SECCION PrMaxima ******************************************************************************
                FormaDatosIRTension.lblResistenciaMaxima.Visible = True
                FormaDatosIRTension.lblRmax.Visible = True
                FormaDatosIRTension.lblPrMax.Visible = True
                FormaDatosIRTension.lblPrMaxInt.Visible = True
                FormaDatosIRTension.lblcmPrMax.Visible = True
                FormaDatosIRTension.lblcmPrMaxInt.Visible = True

                FormaDatosIRTension.lblPrMax.Text = Format(Rtension / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrMaxInt.Text = Format((Rtension * 9.806) / 1000, "#,##0.00")


                ' Case 11 leaves Paso at 11, so hiding the button is what stops further clicks;
                ' without this, another click would rerun this case and call Show again.
                btnAdelante.Visible = False
                FormaDatosIRTension.Show()
                FormaDatosIRTension.Focus()


        End Select

    End Sub
End Class
