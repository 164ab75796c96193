''' <summary>
''' Walks the user through a tension calculation one click at a time, revealing stored inputs and
''' results in a fixed order. Loading fills the section data (from Perfil) and the Fy and Fu
''' strengths, and sets the shared Paso counter to 1. Each click of btnAdelante shows the controls
''' for the current value of Paso, fills them from the result variables, and moves Paso on; steps 11
''' and 15 are skipped. The form computes nothing itself beyond the 2d/3 limit and the display
''' scalings. The last step copies the three resistances into FormaDatosIRTension, shows that form
''' and hides the button.
''' </summary>
Public Class frmAnIRPatinAtornillado

    Private Sub frmAnIRPatinAtornillado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resets the step counter on every load, so reopening the form restarts the sequence at
        ' step 1 rather than wherever a previous viewing stopped.
        Paso = 1
        Dim Ser As Seccion = Perfil
        txtNombre.Text = Ser.Nombre
        ' "#,##0.00" groups thousands and rounds to two decimals, so an area of 1234.567 displays
        ' as "1,234.57".
        txtAg.Text = Format(Ser.Area, "#,##0.00")
        txtbp.Text = Format(Ser.b, "#,##0.00")
        txttp.Text = Format(Ser.tp, "#,##0.00")
        txth.Text = Format(Ser.h, "#,##0.00")
        txtta.Text = Format(Ser.ta, "#,##0.00")
        ' The strengths are shown as whole numbers: 2530.4 displays as "2,530".
        txtFy.Text = Format(Fy, "#,##0")
        ' Second box for Fy: 2530 * 0.09806 = 248.09, which the whole-number format shows as
        ' "248".
        txtFyInt.Text = Format((Fy * 0.09806), "#,##0")
        txtFu.Text = Format(Fu, "#,##0")
        txtFuInt.Text = Format((Fu * 0.09806), "#,##0")
        ' Clears only the local alias; Perfil itself is untouched and is read again at step 8.
        Ser = Nothing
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

    ''' <summary>
    ''' Paso selects which group of controls to reveal, and each case sets the next step. There is
    ''' no Case Else, so a Paso with no matching case makes the click do nothing.
    ''' </summary>
    Private Sub btnAdelante_Click(sender As Object, e As EventArgs) Handles btnAdelante.Click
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
                lblLetrerona.Visible = True
                lbln.Visible = True
                txtn.Visible = True
                ' The bolt count shown is the constant 4, not a value read from shared state.
                txtn.Text = CStr(4)
                lblAn.Visible = True
                pbxAn.Visible = True
                txtAn.Visible = True
                txtAn.Text = Format(Ann, "#,##0.00")
                lblcmAn.Visible = True
                Paso = 3
            Case 3
                lblLetreroAreas.Visible = True
                lblLetreroAreaPatin.Visible = True
                pbxAp.Visible = True
                txtAp.Visible = True
                lblcmAp.Visible = True
                txtAp.Text = Format(App, "#,##0.00")
                Paso = 4
            Case 4
                lblAa.Visible = True
                pbxAa.Visible = True
                txtAa.Visible = True
                lblcmAa.Visible = True
                txtAa.Text = Format(Aaa, "#,##0.00")
                Paso = 5
            Case 5
                lblX.Visible = True
                pbxX.Visible = True
                txtX.Visible = True
                lblcmX.Visible = True
                txtX.Text = Format(XT, "#,##0.00")
                Paso = 6
            Case 6
                lblLetreroL.Visible = True
                lblL.Visible = True
                txtL.Visible = True
                lblcmL.Visible = True
                txtL.Text = Format(L11, "#,##0.00")
                lblU1.Visible = True
                pbxU1.Visible = True
                txtU1.Visible = True
                txtU1.Text = Format(U11, "#,##0.00")
                Paso = 7
            Case 7
                lblExplicaU.Visible = True
                lblLetreronh.Visible = True
                lblnh.Visible = True
                txtnh.Visible = True
                txtnh.Text = Format(nhh, "#,##0.00")
                Paso = 8
            Case 8
                lblExplicaU.Visible = True
                Label1.Visible = True
                lbl23d.Visible = True
                txt23d.Visible = True
                ' The 2d/3 limit comes from Perfil.d: with d = 30 it shows "20.00", and the flange
                ' width is compared with that same value below.
                txt23d.Text = Format((2 * Perfil.d / 3), "#,##0.00")
                ' bp >= 2d/3 shows the U2 = 0.90 row, as the calculation takes it.
                If Perfil.b >= 2 * Perfil.d / 3 Then
                    lblnhMayor.Visible = True
                    pbxbpMayor.Visible = True
                    lblU2Mayor.Visible = True
                    txtU2Mayor.Visible = True
                Else
                    lblnhMenor.Visible = True
                    pbxbpMenor.Visible = True
                    lblU2Menor.Visible = True
                    txtU2Menor.Visible = True
                End If
                Paso = 9
            Case 9
                ' Only the label text depends on this comparison. When U22 equals U11 the Else
                ' branch runs and reports "U2 < U1)", and both branches display UU.
                If U22 > U11 Then
                    lblU2MayorU1.Visible = True
                    lblU2MayorU1.Text = "U2 > U1)"
                    lblU.Visible = True
                    lblU.Text = "U = U2 ="
                    txtU.Text = Format(UU, "#,##0.00")
                Else
                    lblU2MayorU1.Visible = True
                    lblU2MayorU1.Text = "U2 < U1)"
                    lblU.Visible = True
                    lblU.Text = "U = U1 ="
                End If
                txtU.Visible = True
                txtU.Text = Format(UU, "#,##0.00")
                Paso = 10
            Case 10
                lblAreaNetaEfectiva.Visible = True
                lblLetreronh.Visible = True
                pbxAe.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True
                txtAe.Text = Format(Anee, "#,##0.00")
                ' Jumps from 10 straight to 12, since no Case 11 exists; setting 11 here would
                ' leave the button inert.
                Paso = 12

            Case 12
                ' Each of the next three steps follows the same pattern: reveal a picture, two
                ' boxes and their unit labels, then fill one box with the value / 1000 and the
                ' other with value * 9.806 / 1000.
                lblResisFu.Visible = True
                pbxRu.Visible = True
                txtRu.Visible = True
                txtRuInt.Visible = True
                lblcmRuInt.Visible = True
                lblcmRu.Visible = True
                ' The result is divided by 1000 before display. The second box also applies the
                ' 9.806 factor, matching the kN label beside it.
                txtRu.Text = Format(RtFractura / 1000, "#,##0.00")
                txtRuInt.Text = Format((RtFractura * 9.806 / 1000), "#,##0.00")
                Paso = 13

            Case 13
                lblResitenciaFluencia.Visible = True
                pbxRy.Visible = True
                txtRy.Visible = True
                lblcmRy.Visible = True
                lblcmRyInt.Visible = True
                txtRyInt.Visible = True

                ' Same scaling as the fracture step: RtFluencia = 150000 gives "150.00" and
                ' "1,470.90".
                txtRy.Text = Format(RtFluencia / 1000, "#,##0.00")
                txtRyInt.Text = Format((RtFluencia * 9.806 / 1000), "#,##0.00")
                Paso = 14
            Case 14
                lblPrMaxima.Visible = True
                lblRt.Visible = True
                txtRt.Visible = True
                lblcmRt.Visible = True
                lblcmRtInt.Visible = True
                txtRtInt.Visible = True

                ' Rtension is shown last, with the same two scalings, before the values are copied
                ' to the summary form.
                txtRt.Text = Format(Rtension / 1000, "#,##0.00")
                txtRtInt.Text = Format((Rtension * 9.806 / 1000), "#,##0.00")
                ' Skips to 16 because no Case 15 exists.
                Paso = 16

            ' Copies fluencia, fractura and governing resistance into the summary form, using the
            ' same /1000 and 9.806 scaling as the earlier steps.
            Case 16
                ' Writes into the default instance of FormaDatosIRTension, so the values land in
                ' whatever state that form already holds and stay there when it is shown.
                FormaDatosIRTension.lblResistenciaFluencia.Visible = True
                FormaDatosIRTension.lblRFluencia.Visible = True
                FormaDatosIRTension.lblPrFluencia.Visible = True
                FormaDatosIRTension.lblPrFluenciaInt.Visible = True
                FormaDatosIRTension.lblcmPRFluencia.Visible = True
                FormaDatosIRTension.lblcmPRFluenciaInt.Visible = True
                FormaDatosIRTension.lblPrFluencia.Text = Format((RtFluencia / 1000), "#,##0.00")
                FormaDatosIRTension.lblPrFluenciaInt.Text = Format((RtFluencia * 9.806 / 1000), "#,##0.00")

                FormaDatosIRTension.lblResistenciaFractura.Visible = True
                FormaDatosIRTension.lblRFractura.Visible = True
                FormaDatosIRTension.lblPrFrac.Visible = True
                FormaDatosIRTension.lblPrFracInt.Visible = True
                FormaDatosIRTension.lblcmPrFrac.Visible = True
                FormaDatosIRTension.lblcmPrFracInt.Visible = True
                FormaDatosIRTension.lblPrFrac.Text = Format((RtFractura / 1000), "#,##0.00")
                FormaDatosIRTension.lblPrFracInt.Text = Format((RtFractura * 9.806 / 1000), "#,##0.00")

                FormaDatosIRTension.lblResistenciaMaxima.Visible = True
                FormaDatosIRTension.lblRmax.Visible = True
                FormaDatosIRTension.lblPrMax.Visible = True
                FormaDatosIRTension.lblPrMaxInt.Visible = True
                FormaDatosIRTension.lblcmPrMax.Visible = True
                FormaDatosIRTension.lblcmPrMaxInt.Visible = True
                FormaDatosIRTension.lblPrMax.Text = Format((Rtension / 1000), "#,##0.00")
                FormaDatosIRTension.lblPrMaxInt.Text = Format((Rtension * 9.806 / 1000), "#,##0.00")

                ' Hiding the button ends the sequence. Paso stays at 16, so only a new Load, which
                ' resets it to 1, starts the steps again.
                btnAdelante.Visible = False
                ' Focus after Show brings the summary form to the front, even if it was already
                ' open behind this one.
                FormaDatosIRTension.Show()
                FormaDatosIRTension.Focus()
        End Select
    End Sub
End Class
