''' <summary>
''' Steps the user through a bolted tension check one stage at a time, driven by shared values the
''' form only reads (Perfil, Fy, Fu, Dtt, Dhh, naa, Anee, RtFractura, RtFluencia, Rtension) plus the
''' step counter Paso, which it writes. Loading fills the section and steel data and resets Paso to
''' 1. Each forward click then reveals the next group of controls and advances Paso, ending with the
''' three resistances copied onto FormaDatosIRTension, which is then shown.
''' </summary>
Public Class frmAnTodoAtornillado

    Private Sub frmAnTodoAtornillado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resetting the counter on every load restarts the walkthrough at the diameter step, even
        ' if the form was run to the end before.
        Paso = 1

        Dim II As Seccion
        II = Perfil

        txtNombre.Text = II.Nombre
        ' "#,##0.00" adds group separators and rounds to two decimals, so 1234.567 shows as
        ' 1,234.57, with separators taken from the current culture.
        txtAg.Text = Format(II.Area, "#,##0.00")
        txtbp.Text = Format(II.b, "#,##0.00")
        txttp.Text = Format(II.tp, "#,##0.00")
        txth.Text = Format(II.h, "#,##0.00")
        txtta.Text = Format(II.ta, "#,##0.00")

        txtFy.Text = Format(Fy, "#,##0")
        ' The 0.09806 factor turns the strength into a rounded whole number, for example 2530 *
        ' 0.09806 = 248.09, shown as "248".
        txtFyInt.Text = Format(Fy * 0.09806, "#,##0")
        txtFu.Text = Format(Fu, "#,##0")
        txtFuInt.Text = Format(Fu * 0.09806, "#,##0")
        II = Nothing


        ' The button has to be made visible again here because the last step hides it.
        btnAdelante.Visible = True
        txtNombre.Visible = True
        lblbp.Visible = True
        txtbp.Visible = True
        lblcmbp.Visible = True
        lbltp.Visible = True
        txttp.Visible = True
        lblcmtp.Visible = True
        lblh.Visible = True
        txth.Visible = True
        lblcmh.Visible = True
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
        ' Each click runs exactly one case and then moves Paso on by one. Case 9 leaves Paso at 9,
        ' and any value outside 1 to 9 makes the click do nothing.
        Select Case Paso
            Case 1
                lblLetreroDiametro.Visible = True
                lblDt.Visible = True
                txtDt.Visible = True
                txtDt.Text = Format(Dtt, "#,##0.00")
                lblcmDt.Visible = True
                pbxDh.Visible = True
                txtDh.Visible = True
                txtDh.Text = Format(Dhh, "#,##0.00")
                lblcmDh.Visible = True

                Paso = 2
            Case 2
                lblLetreroNumeroTornillos.Visible = True
                lbln.Visible = True
                txtn.Visible = True
                ' The bolt count always starts at 4. The integer is converted implicitly to the
                ' text "4".
                txtn.Text = 4
                Paso = 3
            Case 3
                lblLetrerona.Visible = True
                lblna.Visible = True
                txtna.Visible = True
                ' naa is assigned without Format, so it shows in its default string form.
                txtna.Text = naa
                Paso = 4
            Case 4
                lblAneta.Visible = True
                pbxAn.Visible = True
                txtAn.Visible = True
                lblcmAn.Visible = True
                txtAn.Text = Format(Anee, "#,##0.00")
                Paso = 5
            Case 5
                lblLetreroFalla.Visible = True
                Paso = 6
            Case 6
                lblResisFu.Visible = True
                pbxRu.Visible = True
                txtRu.Visible = True
                txtRuInt.Visible = True
                lblcmRuInt.Visible = True
                lblcmRu.Visible = True
                ' Forces are divided by 1000 before display. The second box applies the
                ' 9.806 factor from kg to kN.
                txtRu.Text = Format((RtFractura / 1000), "#,##0.00")
                ' Worked example: with RtFractura = 50000, the first box shows 50.00 and the
                ' second shows 50000 * 9.806 / 1000 = 490.30.
                txtRuInt.Text = Format(((RtFractura * 9.806) / 1000), "#,##0.00")
                Paso = 7
            Case 7
                lblResitenciaFluencia.Visible = True
                pbxRy.Visible = True
                txtRy.Visible = True
                lblcmRy.Visible = True
                lblcmRyInt.Visible = True
                txtRyInt.Visible = True
                ' The yield resistance uses the same divide-by-1000 and 9.806 scaling as the
                ' fracture step.
                txtRy.Text = Format((RtFluencia / 1000), "#,##0.00")
                txtRyInt.Text = Format(((RtFluencia * 9.806) / 1000), "#,##0.00")
                Paso = 8
            Case 8
                lblPrMaxima.Visible = True
                lblRt.Visible = True
                txtRt.Visible = True
                lblcmRt.Visible = True
                lblcmRtInt.Visible = True
                txtRtInt.Visible = True
                ' Rtension is shown with the same scaling as the other two resistances.
                txtRt.Text = Format(Rtension / 1000, "#,##0.00")
                txtRtInt.Text = Format(Rtension * 9.806 / 1000, "#,##0.00")
                Paso = 9
            Case 9
                ' The results form's labels are filled and made visible before it is shown, so the
                ' values are already in place when it appears.
                FormaDatosIRTension.lblResistenciaFluencia.Visible = True
                FormaDatosIRTension.lblRFluencia.Visible = True
                FormaDatosIRTension.lblPrFluencia.Visible = True
                FormaDatosIRTension.lblPrFluenciaInt.Visible = True
                FormaDatosIRTension.lblcmPRFluencia.Visible = True
                FormaDatosIRTension.lblcmPRFluenciaInt.Visible = True
                FormaDatosIRTension.lblPrFluencia.Text = Format((RtFluencia / 1000), "#,##0.00")
                FormaDatosIRTension.lblPrFluenciaInt.Text = Format(((RtFluencia * 9.806) / 1000), "#,##0.00")

                FormaDatosIRTension.lblResistenciaFractura.Visible = True
                FormaDatosIRTension.lblRFractura.Visible = True
                FormaDatosIRTension.lblPrFrac.Visible = True
                FormaDatosIRTension.lblPrFracInt.Visible = True
                FormaDatosIRTension.lblcmPrFrac.Visible = True
                FormaDatosIRTension.lblcmPrFracInt.Visible = True
                FormaDatosIRTension.lblPrFrac.Text = Format((RtFractura / 1000), "#,##0.00")
                FormaDatosIRTension.lblPrFracInt.Text = Format(((RtFractura * 9.806) / 1000), "#,##0.00")

                FormaDatosIRTension.lblResistenciaMaxima.Visible = True
                FormaDatosIRTension.lblRmax.Visible = True
                FormaDatosIRTension.lblPrMax.Visible = True
                FormaDatosIRTension.lblPrMaxInt.Visible = True
                FormaDatosIRTension.lblcmPrMax.Visible = True
                FormaDatosIRTension.lblcmPrMaxInt.Visible = True
                FormaDatosIRTension.lblPrMax.Text = Format(Rtension / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrMaxInt.Text = Format(Rtension * 9.806 / 1000, "#,##0.00")

                ' Hiding the button stops case 9 from running again and rewriting the results
                ' form. It reappears only when this form loads again.
                btnAdelante.Visible = False
                ' Calling Focus after Show brings the results form to the front.
                FormaDatosIRTension.Show()
                FormaDatosIRTension.Focus()
        End Select
    End Sub

End Class
