''' <summary>
''' Walks the user through a stored flexo-compression result one press of the forward button at a
''' time. The shared counter Paso is reset to 1 on load, read on each click to choose which group of
''' controls to reveal, and then advanced. Each value is shown as stored and again multiplied by
''' 9.806. Steps 3 to 5 keep the largest interaction sum in the shared Sumas. The last step copies
''' the results onto FormaDatosIRFlexoCompresion and brings that form forward.
''' </summary>
Public Class frmFlexoxompresionNTC

    Private Sub frmFlexoxompresionNTC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restarting at step 1 makes every opening of the form replay the sequence from its first
        ' group, even if an earlier visit stopped partway.
        Paso = 1
        pbxEjemplo.Visible = True
        ' Any value of Analisis other than "Segundo" falls through to the first-analysis example
        ' image.
        If Analisis = "Segundo" Then
            pbxEjemplo.Image = pbxEjemploSegundo.Image
        Else
            pbxEjemplo.Image = pbxEjemploPrimero.Image
        End If
        pbxEjemplo.SizeMode = PictureBoxSizeMode.AutoSize
        Label2.Visible = True
        btnAdelante.Visible = True
    End Sub

    Private Sub btnAdelante_Click(sender As Object, e As EventArgs) Handles btnAdelante.Click
        ' No Case Else exists, so a Paso value outside 1 to 6 makes a click do nothing.
        Select Case Paso
            Case 1
                lblDisponibles.Visible = True
                lblRc.Visible = True
                txtRc.Visible = True
                txtRcInt.Visible = True
                lblcmRc.Visible = True
                lblcmRcInt.Visible = True
                ' RcDF is divided by 1000 for display and then also scaled by 9.806. For example,
                ' RcDF = 25000 gives "25.00" and 25000 * 9.806 / 1000 = 245.15. The format adds
                ' group separators and two decimals.
                txtRc.Text = Format(RcDF / 1000, "##,##0.00")
                txtRcInt.Text = Format(RcDF * 9.806 / 1000, "##,##0.00")
                'carga resistencia a la compresión simple  Rc
                lblMrx.Visible = True
                txtMrx.Visible = True
                txtMrxInt.Visible = True
                lblcmMrx.Visible = True
                lblcmMrxInt.Visible = True
                ' Moments use a divisor of 100000 instead of 1000. For example, MrxDF = 1500000
                ' shows "15.00" and 147.09 in the second box.
                txtMrx.Text = Format(MrxDF / 100000, "##,##0.00")
                '     froma de mostrar la carga 
                txtMrxInt.Text = Format(MrxDF * 9.806 / 100000, "##,##0.00")
                lblMry.Visible = True
                txtMry.Visible = True
                txtMryInt.Visible = True
                lblcmMry.Visible = True
                lblcmMryInt.Visible = True
                txtMry.Text = Format(MryDF / 100000, "##,##0.00")
                '     froma de mostrar la carga 
                txtMryInt.Text = Format(MryDF * 9.806 / 100000, "##,##0.00")
                Paso = 2
            Case 2
                lblResistencias.Visible = True
                lblPu.Visible = True
                txtPu.Visible = True
                txtPuInt.Visible = True
                lblcmPu.Visible = True
                lblcmPuInt.Visible = True
                ' Prr, Muoxx and Muoyy are shown unscaled, with only the 9.806 factor applied to
                ' their second boxes.
                txtPu.Text = Format(Prr, "##,##0.00")
                '     froma de mostrar la carga 
                txtPuInt.Text = Format(Prr * 9.806, "##,##0.00")
                lblMuox.Visible = True
                txtMuox.Visible = True
                lblcmMuox.Visible = True
                txtMuoxInt.Visible = True
                lblcmMuoxInt.Visible = True
                txtMuox.Text = Format(Muoxx, "##,##0.00")
                '     froma de mostrar la carga 
                txtMuoxInt.Text = Format(Muoxx * 9.806, "##,##0.00")
                lblMuoy.Visible = True
                txtMuoy.Visible = True
                lblcmMuoy.Visible = True
                txtMuoyInt.Visible = True
                lblcmMuoyInt.Visible = True
                txtMuoy.Text = Format(Muoyy, "##,##0.00")
                '     froma de mostrar la carga 
                txtMuoyInt.Text = Format(Muoyy * 9.806, "##,##0.00")
                Paso = 3
            Case 3
                lblLetreroExtremos.Visible = True
                lblLetreroDosCondiciones.Visible = True
                pbxSuma8506.Visible = True
                txtSuma8506.Visible = True
                'se presenta la suma de iteracciones en los extremos
                txtSuma8506.Text = Format(SumaExt, "##,##0.00")
                pbxSumaSin.Visible = True
                txtSumaSin.Visible = True
                txtSumaSin.Text = Format(SumaSimple, "##,##0.00")
                lblLetreroSumaExtremos.Visible = True
                txtSumaExtremos.Visible = True
                ' Sumas takes the larger of the two end-interaction sums, and a tie keeps SumaExt.
                ' For example, SumaSimple 0.82 and SumaExt 0.91 give Sumas = 0.91. Step 4 depends
                ' on Sumas being set here first.
                If SumaSimple > SumaExt Then
                    txtSumaExtremos.Text = Format(SumaSimple, "##,##0.00")
                    Sumas = SumaSimple
                Else
                    txtSumaExtremos.Text = Format(SumaExt, "##,##0.00")
                    Sumas = SumaExt
                End If
                Paso = 4
            Case 4 ' si es paso 4 toca mostrar las cargas en la columna completa
                lblCargasColumna.Visible = True
                lblMxuox.Visible = True
                txtMxuox.Visible = True
                txtMxuox.Visible = True
                txtMxuoxInt.Visible = True
                lblcmMxuox.Visible = True
                lblcmMxuoxInt.Visible = True


                txtMxuox.Text = Format(Mxuoxx, "##,##0.00")
                '     froma de mostrar la carga 
                txtMxuoxInt.Text = Format(Mxuoxx * 9.806, "##,##0.00")
                lblMxuoy.Visible = True
                txtMxuoy.Visible = True
                txtMxuoyInt.Visible = True
                lblcmMxuoy.Visible = True
                lblcmMxuoyInt.Visible = True
                txtMxuoy.Text = Format(Mxuoyy, "##,##0.00")
                '     froma de mostrar la carga 
                txtMxuoyInt.Text = Format(Mxuoyy * 9.806, "##,##0.00")

                lblLetreroCompleta.Visible = True 'la manerea de mostrar el texto 
                lblLetreroSuma3.Visible = True
                pbxSumaColumna.Visible = True
                txtSuma2.Visible = True
                txtSuma2.Text = Format(SumaCol, "##,##0.00")
                ' SumaCol replaces Sumas only when it is strictly larger, so Sumas ends as the
                ' maximum of SumaSimple, SumaExt and SumaCol. Continuing the example, SumaCol 0.95
                ' makes Sumas 0.95, while 0.90 would leave it at 0.91.
                If SumaCol > Sumas Then
                    Sumas = SumaCol ' si la suma es mayor reemplazar
                End If
                Paso = 5
            Case 5 ' cuando el paso es 5 mostrar ibnformacion faltante
                Label1.Visible = True
                lblSumaInteraccion.Visible = True
                txtSuma4.Visible = True
                ' The value shown is the maximum built up over steps 3 and 4.
                txtSuma4.Text = Format(Sumas, "##,##0.00")
                Paso = 6
            ' Paso is not advanced here, so every later click repeats this step and re-shows the
            ' other form.
            Case 6
                'se muestran los datos para tomar decisiones en el formulario
                FormaDatosIRFlexoCompresion.lblSumaExtremos.Visible = True
                FormaDatosIRFlexoCompresion.txtSumaExtremos.Visible = True
                FormaDatosIRFlexoCompresion.lblSumaExtremos.Text = "Suma de Interacción"
                FormaDatosIRFlexoCompresion.lblLetreroCompleta.Visible = True
                FormaDatosIRFlexoCompresion.txtSumaCompleta.Visible = True
                FormaDatosIRFlexoCompresion.txtSumaCompleta.Text = Format(SumaCol, "##,##0.00")
                'introducir los datos de suma cuando es la interaccion de los extremos
                FormaDatosIRFlexoCompresion.lblSumaExtremos.Text = "Suma Interacción en los extremos"
                ' The larger end sum is recomputed from SumaSimple and SumaExt rather than read
                ' from Sumas, because Sumas may by now hold SumaCol.
                If SumaSimple > SumaExt Then
                    FormaDatosIRFlexoCompresion.txtSumaExtremos.Text = Format(SumaSimple, "##,##0.00")
                Else
                    FormaDatosIRFlexoCompresion.txtSumaExtremos.Text = Format(SumaExt, "##,##0.00")
                End If
                'hacer visible el boton que calcula la segunda interaccion
                If Analisis = "Primero" Then
                    FormaDatosIRFlexoCompresion.btnCalculaSegundoOrden.Visible = True
                End If
                'hacer los datos visibles despues de todas las definiciones
                FormaDatosIRFlexoCompresion.Show()
                FormaDatosIRFlexoCompresion.Focus()
        End Select
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles lblCargasColumna.Click

    End Sub
End Class
