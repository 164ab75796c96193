''' <summary>
''' Walks the user through a combined axial-and-bending interaction check, one step per click. On
''' load it picks an example picture by Analisis and fills paired text boxes from variables declared
''' outside this class, each shown as stored (some divided down) and multiplied by 9.806. Each
''' btnAdelante click reads the counter Paso, reveals the next controls and advances it. The last
''' step copies the larger interaction sum onto FormaDatosIRFlexoCompresion and brings that form
''' forward.
''' </summary>
Public Class frmFlexoCompresion

    Private Sub frmFlexoCompresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resetting to 1 makes each load start the click sequence at the first step.
        Paso = 1
        pbxEjemplo.Visible = True
        pbxEjemplo.SizeMode = PictureBoxSizeMode.AutoSize
        If Analisis = "Segundo" Then
            pbxEjemplo.Image = pbxEjemploSegundo.Image
        Else
            pbxEjemplo.Image = pbxEjemploPrimero.Image
        End If

        pbxTexto.Visible = False
        btnAdelante.Visible = True

        lblResistencias.Visible = True
        lblDisponibles.Visible = True

        lblPr.Visible = True
        txtPr.Visible = True
        txtPrInt.Visible = True
        lblcmPr.Visible = True
        lblcmPrInt.Visible = True
        ' Each pair shows the value unchanged and scaled by 9.806, with thousands separators and
        ' two decimals; Prr = 1234.5 gives 1,234.50 and 12,105.51.
        txtPr.Text = Format(Prr, "##,##0.00")
        txtPrInt.Text = Format(Prr * 9.806, "##,##0.00")

        lblPc.Visible = True
        txtPc.Visible = True
        txtPcInt.Visible = True
        lblcmPc.Visible = True
        lblcmPcInt.Visible = True
        ' Rcc is divided by 1000 for display, so 250000 shows as 250.00; step 1 uses the same
        ' scaling for its ratio.
        txtPc.Text = Format(Rcc / 1000, "##,##0.00")
        txtPcInt.Text = Format((Rcc * 9.806) / 1000, "##,##0.00")

        lblMrx.Visible = True
        txtMrx.Visible = True
        txtMrxInt.Visible = True
        lblcmMrx.Visible = True
        lblcmMrxInt.Visible = True
        txtMrx.Text = Format(Mrxx, "##,##0.00")
        txtMrxInt.Text = Format(Mrxx * 9.806, "##,##0.00")

        lblMcx.Visible = True
        txtMcx.Visible = True
        txtMcxInt.Visible = True
        lblcmMcx.Visible = True
        lblcmMcxInt.Visible = True
        ' Mrr and Mrry are divided by 100000, while Mrxx and Mryy are shown as stored.
        txtMcx.Text = Format(Mrr / 100000, "##,##0.00")
        txtMcxInt.Text = Format((Mrr * 9.806) / 100000, "##,##0.00")

        lblMry.Visible = True
        txtMry.Visible = True
        txtMryInt.Visible = True
        lblcmMry.Visible = True
        lblcmMryInt.Visible = True
        txtMry.Text = Format(Mryy, "##,##0.00")
        txtMryInt.Text = Format(Mryy * 9.806, "##,##0.00")

        lblMcy.Visible = True
        txtMcy.Visible = True
        txtMcyInt.Visible = True
        lblcmMcy.Visible = True
        lblcmMcyInt.Visible = True
        txtMcy.Text = Format(Mrry / 100000, "##,##0.00")
        txtMcyInt.Text = Format((Mrry * 9.806) / 100000, "##,##0.00")

    End Sub

    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click
        ' Case 4 leaves Paso at 4, so later clicks repeat the hand-off to the other form.
        Select Case Paso
            Case 1
                lblRelacion.Visible = True
                pbxTexto.Image = pbxTexto4.Image

                pbxPrPc.Visible = True
                txtPrPc.Visible = True
                ' Example: Prr = 50 and Rcc = 200000 give 50 / 200 = 0.250.
                txtPrPc.Text = Format(Prr / ((Rcc / 1000)), "##,##0.000")
                Paso = 2
            Case 2
                pbxPrPCMayor.Visible = True
                pbxPrPcMenor.Visible = True
                lblRelacion.Visible = True
                pbxSuma1.Visible = True
                txtSuma1.Visible = True
                pbxSuma2.Visible = True
                txtSuma2.Visible = True
                lblLetreroSumas.Visible = True
                ' The 0.250 ratio above takes the first branch; exactly 0.2 takes the second. Both
                ' show Suma, only the box and message differ.
                If (Prr / (Rcc / 1000) > 0.2) Then
                    lblRelacion.Text = "La relación de fuerzas axiales es mayor que 0.2"
                    txtSuma1.Text = Format(Suma, "##,##0.000")
                Else
                    lblRelacion.Text = "La relación de fuerzas axiales es menor que 0.2"
                    txtSuma2.Text = Format(Suma, "##,##0.000")
                End If
                Paso = 3
            Case 3
                lblLetreroSuma3.Visible = True
                txtSuma3.Visible = True
                ' Shows the larger of Suma and Suma2; on a tie Suma2 is shown, with the same
                ' value.
                If (Suma > Suma2) Then
                    txtSuma3.Text = Format(Suma, "##,##0.000")
                Else
                    txtSuma3.Text = Format(Suma2, "##,##0.000")
                End If
                Paso = 4
            Case 4
                FormaDatosIRFlexoCompresion.lblSumaExtremos.Visible = True
                FormaDatosIRFlexoCompresion.txtSumaExtremos.Visible = True
                FormaDatosIRFlexoCompresion.lblSumaExtremos.Text = "Suma de Interacción"
                If (Suma > Suma2) Then
                    FormaDatosIRFlexoCompresion.txtSumaExtremos.Text = Format(Suma, "##,##0.000")
                Else
                    FormaDatosIRFlexoCompresion.txtSumaExtremos.Text = Format(Suma2, "##,##0.000")
                End If
                ' The second-order button is offered only after a first-order run.
                If Analisis = "Primero" Then
                    FormaDatosIRFlexoCompresion.btnCalculaSegundoOrden.Visible = True
                End If
                FormaDatosIRFlexoCompresion.lblLetreroCompleta.Visible = False
                FormaDatosIRFlexoCompresion.txtSumaCompleta.Visible = False
                ' This form is not closed here; Focus brings the results form forward.
                FormaDatosIRFlexoCompresion.Show()
                FormaDatosIRFlexoCompresion.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Runs for btnEjemplo and keeps the image chosen at load.
    ''' </summary>
    Private Sub btnPerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEjemplo.Click
        pbxEjemplo.Visible = True
        pbxEjemplo.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTexto.Visible = False
    End Sub

    ''' <summary>
    ''' pbxTexto shows the image assigned in step 1, if that step has run.
    ''' </summary>
    Private Sub btnTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTexto.Click
        pbxEjemplo.Visible = False
        pbxTexto.Visible = True
        pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
    End Sub
End Class
