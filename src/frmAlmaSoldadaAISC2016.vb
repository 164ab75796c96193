''' <summary>
''' Walks the user through a tension strength calculation one result at a time. Load fills in the
''' section properties and the two stresses from Perfil, Fy and Fu. Each click of btnAdelante then
''' reveals the next value and advances Paso, the only state the two handlers share; Load must set
''' it to 1 so the Select Case starts at the first step. The results are read already computed from
''' ee, ww, L11, XT, UU, Anee, RtFractura, RtFluencia and Rtension, and this form only formats and
''' shows them. The last step copies the three strengths to FormaDatosIRTension and opens it.
''' </summary>
Public Class frmAlmaSoldadaAISC2016
    Private Sub frmAlmaSoldadaAISC2016_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resetting Paso here makes the first click run Case 1 even if Paso held a later step.
        Paso = 1

        With Perfil
            txtNombre.Text = .Nombre
            ' The format "#,##0.00" groups thousands and keeps two decimals, so an area of 1234.5
            ' shows as 1,234.50 under a culture that groups with commas.
            txtAg.Text = Format(.Area, "#,##0.00")
            txtbp.Text = Format(.b, "#,##0.00")
            txttp.Text = Format(.tp, "#,##0.00")
            txtd.Text = Format(.d, "#,##0.00")
            txtta.Text = Format(.ta, "#,##0.00")

            txtFy.Text = Format(Fy, "#,##0")
            ' The second box scales Fy by 0.09806, which is the 9.806 factor used below divided by
            ' 100. For Fy = 2530 this gives 2530 × 0.09806 = 248.09, which "#,##0" rounds to 248.
            txtFyInt.Text = Format(Fy * 0.09806, "#,##0")

            txtFu.Text = Format(Fu, "#,##0")
            txtFuInt.Text = Format(Fu * 0.09806, "#,##0")

        End With

        ' The button is hidden only at the final step, so showing it here restores it for a new
        ' pass.
        btnAdelante.Visible = True
        txtNombre.Visible = True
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

    Private Sub btnAdelante_Click(sender As Object, e As EventArgs) Handles btnAdelante.Click
        ' Each case only reveals controls, fills one value and sets the next step. Nothing is
        ' recalculated here, so the values must already be set before the user clicks.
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
                lblU.Visible = True
                pbxU.Visible = True
                txtU.Visible = True
                txtU.Text = Format(UU, "#,##0.00")
                Paso = 6

            Case 6
                lblAreaNetaEfectiva.Visible = True
                pbxAe.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True
                txtAe.Text = Format(Anee, "#,##0.00")
                ' The jump skips 7, and there is no Case 7, so after the effective area the next
                ' click goes straight to the fracture strength.
                Paso = 8

            Case 8
                lblResisFu.Visible = True
                pbxRu.Visible = True
                txtRu.Visible = True
                txtRuInt.Visible = True
                lblcmRu.Visible = True
                lblcmRuInt.Visible = True
                ' The values shown in kg are divided by 1000 here. The kN box beside each one
                ' also applies the 9.806 factor from kg to kN.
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
                ' For RtFluencia = 100000, the first box shows 100.00 and the second shows 100000
                ' × 9.806 / 1000 = 980.60.
                txtRyInt.Text = Format((RtFluencia * 9.806) / 1000, "#,##0.00")
                Paso = 10

            Case 10
                lblPrMaxima.Visible = True
                lblRt.Visible = True
                txtRt.Visible = True
                lblcmRt.Visible = True
                lblcmRtInt.Visible = True
                txtRtInt.Visible = True
                txtRt.Text = Format(Rtension / 1000, "#,##0.00")
                txtRtInt.Text = Format((Rtension * 9.806) / 1000, "#,##0.00")
                Paso = 11
            Case 11
                ' These labels repeat the values of steps 8 to 10 with the same formulas and
                ' formats, so both forms show matching numbers.
                FormaDatosIRTension.lblResistenciaFluencia.Visible = True
                FormaDatosIRTension.lblRFluencia.Visible = True
                FormaDatosIRTension.lblPrFluencia.Visible = True
                FormaDatosIRTension.lblPrFluenciaInt.Visible = True
                FormaDatosIRTension.lblcmPRFluencia.Visible = True
                FormaDatosIRTension.lblcmPRFluenciaInt.Visible = True
                FormaDatosIRTension.lblPrFluencia.Text = Format(RtFluencia / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrFluenciaInt.Text = Format((RtFluencia * 9.806) / 1000, "#,##0.00")

                FormaDatosIRTension.lblResistenciaFractura.Visible = True
                FormaDatosIRTension.lblRFractura.Visible = True
                FormaDatosIRTension.lblPrFrac.Visible = True
                FormaDatosIRTension.lblPrFracInt.Visible = True
                FormaDatosIRTension.lblcmPrFrac.Visible = True
                FormaDatosIRTension.lblcmPrFracInt.Visible = True
                FormaDatosIRTension.lblPrFrac.Text = Format(RtFractura / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrFracInt.Text = Format((RtFractura * 9.806) / 1000, "#,##0.00")

                FormaDatosIRTension.lblResistenciaMaxima.Visible = True
                FormaDatosIRTension.lblRmax.Visible = True
                FormaDatosIRTension.lblPrMax.Visible = True
                FormaDatosIRTension.lblPrMaxInt.Visible = True
                FormaDatosIRTension.lblcmPrMax.Visible = True
                FormaDatosIRTension.lblcmPrMaxInt.Visible = True
                FormaDatosIRTension.lblPrMax.Text = Format(Rtension / 1000, "#,##0.00")
                FormaDatosIRTension.lblPrMaxInt.Text = Format((Rtension * 9.806) / 1000, "#,##0.00")

                ' Hiding the button leaves Paso at 11, so no click can rerun this step until Load
                ' shows the button again.
                btnAdelante.Visible = False
                FormaDatosIRTension.Show()
                FormaDatosIRTension.Focus()

        End Select
    End Sub
End Class
