''' <summary>
''' Walks a student through the effective net area and tension resistance calculation one step at a
''' time, showing one group of precomputed results per click. The Load handler fills in the section
''' geometry from ModuloGuiaEstudiantil.Perfil and the steel strengths Fy and Fu, and sets the
''' shared ModuloGuiaEstudiantil.Paso counter to 1. Each btnAdelante click reads Paso, shows the
''' controls for that step, formats the matching module value into them and moves Paso to the next
''' case. Only step 10 writes back to the module (UU and U22), and the final step copies the three
''' resistances onto FormaDatosIRTension and shows that form.
''' </summary>
Public Class frmAnEfectivaIRAlmaAtornillada

    Private Property MessageBox As String
    ''' <summary>
    ''' Must run before any btnAdelante click, because resetting Paso to 1 is what makes the first
    ''' click land on the first case. Only the step-one controls are switched on here; every later
    ''' group is made visible by btnAdelante_Click.
    ''' </summary>
    Private Sub frmAnEfectivaIRAlmaAtornillada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ModuloGuiaEstudiantil.Paso = 1    'Servira para determinar lo que se va a visualizar en la ventana
        ' The section is read through the module's Perfil, and geometry values are shown with two
        ' decimals and thousands separators, so an area of 1234.5 appears as "1,234.50".
        Dim SeccionEnTurno As Seccion = ModuloGuiaEstudiantil.Perfil
        txtNombre.Text = SeccionEnTurno.Nombre
        txtAg.Text = Format(SeccionEnTurno.Area, "#,##0.00")
        txtbp.Text = Format(SeccionEnTurno.b, "#,##0.00")
        txttp.Text = Format(SeccionEnTurno.tp, "#,##0.00")
        txtd.Text = Format(SeccionEnTurno.d, "#,##0.00")
        txtta.Text = Format(SeccionEnTurno.ta, "#,##0.00")
        ' Fy and Fu are rounded to whole numbers, and the second box of each pair multiplies by
        ' 0.09806 first, so Fy = 2530 shows "2,530" and "248" (2530 × 0.09806 = 248.09).
        txtFy.Text = Format(ModuloGuiaEstudiantil.Fy, "#,##0")
        txtFyInt.Text = Format(ModuloGuiaEstudiantil.Fy * 0.09806, "#,##0")
        txtFu.Text = Format(ModuloGuiaEstudiantil.Fu, "#,##0")
        txtFuInt.Text = Format(ModuloGuiaEstudiantil.Fu * 0.09806, "#,##0")
        ' Clears only the local reference; the module's Perfil is left as it was.
        SeccionEnTurno = Nothing

        ' The name box and the bp, tp, d, ta, Ag, Fy and Fu rows, with their labels and unit
        ' labels, are shown together as step one.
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


    ''' <summary>
    ''' Each click advances exactly one step of the guide. Apart from the U choice in step 10,
    ''' nothing is calculated here; all values are read ready-made from ModuloGuiaEstudiantil, so
    ''' they must already be computed before the form is used.
    ''' </summary>
    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click

        ' Paso runs 1, 3, 4, 6, 7, 8, 9, 10, 11, 12, 13, 14, 16, and the values 2, 5 and 15 are
        ' never set here. A Paso value with no matching Case leaves the click with no effect.
        Select Case ModuloGuiaEstudiantil.Paso
            Case 1
                'localizando los agujeros
                lblLetreroDiametro.Visible = True
                lblDt.Visible = True
                txtDt.Visible = True
                txtDt.Text = Format(ModuloGuiaEstudiantil.Dtt, "#,##0.00")
                lblcmDt.Visible = True
                pbxDh.Visible = True
                txtDh.Visible = True
                txtDh.Text = Format(ModuloGuiaEstudiantil.Dhh, "#,##0.00")
                lblcmDh.Visible = True
                ' Jumps straight from step 1 to step 3, so a new step placed between them needs
                ' its own Case and this assignment changed to point at it.
                ModuloGuiaEstudiantil.Paso = 3
                Exit Select
            Case 3
                'Calculando el area neta
                lblLetrerona.Visible = True
                txtn.Visible = True
                ' The number of holes na that the net area deducts.
                txtn.Text = Format(ModuloGuiaEstudiantil.naa, "#,##0.00")
                lbln.Visible = True
                lblAn.Visible = True
                pbxAn.Visible = True
                txtAn.Visible = True
                txtAn.Text = Format(ModuloGuiaEstudiantil.Ann, "#,##0.00")
                lblcmAn.Visible = True
                ModuloGuiaEstudiantil.Paso = 4
                Exit Select
            Case 4
                'calculando areas
                lblLetreroAreas.Visible = True
                lblLetreroAreaPatin.Visible = True
                pbxAp.Visible = True
                txtAp.Visible = True
                lblcmAp.Visible = True
                txtAp.Text = Format(ModuloGuiaEstudiantil.App, "#,##0.00")
                ' Skips 5 and goes to the gauge and web-depth step. Steps 6 to 9 follow the same
                ' pattern: show the group, write one or two module values, then set Paso to the
                ' next case.
                ModuloGuiaEstudiantil.Paso = 6
                Exit Select
            Case 6
                'gramil y peralte del alma
                lblGramil.Visible = True
                lblg1.Visible = True
                txtg1.Visible = True
                lblcmg1.Visible = True
                txtg1.Text = Format(ModuloGuiaEstudiantil.g11, "#,##0.00")
                lblPeralteAlma.Visible = True
                pbxd1.Visible = True
                txtd1.Visible = True
                lblcmd1.Visible = True
                txtd1.Text = Format(ModuloGuiaEstudiantil.d11, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 7
                Exit Select
            Case 7
                'calculando areas
                lblAa.Visible = True
                pbxAa.Visible = True
                txtAa.Visible = True
                lblcmAa.Visible = True
                txtAa.Text = Format(ModuloGuiaEstudiantil.Aaa, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 8
                Exit Select
            Case 8
                'Calculando el centro de gravedad
                lblX.Visible = True
                pbxX.Visible = True
                txtX.Visible = True
                lblcmX.Visible = True
                txtX.Text = Format(ModuloGuiaEstudiantil.XT, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 9
                Exit Select
            Case 9
                'Calculando la longitud entre tornillos extremos - Paso 9
                lblLetreroL.Visible = True
                lblL.Visible = True
                txtL.Visible = True
                lblcmL.Visible = True
                txtL.Text = Format(ModuloGuiaEstudiantil.L11, "#,##0.00")
                lblU1.Visible = True
                pbxU1.Visible = True
                txtU1.Visible = True
                txtU1.Text = Format(ModuloGuiaEstudiantil.U11, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 10
                Exit Select
            Case 10
                ' Picks U from the nhh count shown in this step and stores the result in
                ' ModuloGuiaEstudiantil.UU.
                lblExplicaU.Visible = True
                lblLetreronh.Visible = True
                lblnh.Visible = True
                txtnh.Visible = True
                txtnh.Text = Format(ModuloGuiaEstudiantil.nhh, "#,##0.00")
                'identificando cuando se usa alguna precisa para "U"
                If ModuloGuiaEstudiantil.nhh < 4 Then
                    lblU.Visible = True
                    lblU.Text = "U = U1 = "
                    txtU.Visible = True
                    ModuloGuiaEstudiantil.UU = ModuloGuiaEstudiantil.U11
                    txtU.Text = Format(ModuloGuiaEstudiantil.U11, "#,##0.00")
                    lblnhMayor.Visible = False
                    lblU2Mayor.Visible = False
                    txtU2Mayor.Visible = False
                Else
                    lblExplicaU.Text = "El número de líneas de tornillos es mayor a 4, se considera U2= 0.7 y U toma el valor mayor de U1 y U2"
                    lblExplicaU.Visible = True
                    lblnhMayor.Visible = True
                    ' U22 is overwritten with the fixed 0.7 on every pass through this branch,
                    ' whatever the module held before.
                    ModuloGuiaEstudiantil.U22 = 0.7
                    ' U becomes the larger of 0.7 and U11, and the comparison is strict, so equal
                    ' values take the U1 branch. For example U11 = 0.85 gives UU = 0.85 and "U2 <
                    ' U1", while U11 = 0.6 gives UU = 0.7 and "U2 > U1".
                    If ModuloGuiaEstudiantil.U22 > ModuloGuiaEstudiantil.U11 Then
                        ModuloGuiaEstudiantil.UU = ModuloGuiaEstudiantil.U22
                        lblU2MayorU1.Visible = True
                        lblU2MayorU1.Text = "U2 > U1"
                        lblU.Text = "U = U2 = "
                    Else
                        ModuloGuiaEstudiantil.UU = ModuloGuiaEstudiantil.U11
                        lblU2MayorU1.Visible = True
                        lblU2MayorU1.Text = "U2 < U1"
                        lblU.Text = "U = U1 = "
                    End If
                    lblU.Visible = True
                    txtU.Visible = True
                    lblU2Mayor.Visible = True
                    txtU2Mayor.Visible = True
                    txtU.Text = Format(ModuloGuiaEstudiantil.UU, "#,##0.00")
                End If
                ModuloGuiaEstudiantil.Paso = 11
                Exit Select
            Case 11
                'calculando el area neta efectiva 
                lblAreaNetaEfectiva.Visible = True
                lblLetreronh.Visible = True
                pbxAe.Visible = True
                txtAe.Visible = True
                lblcmAe.Visible = True
                ' The effective net area is read as Anee from the module; this form does not
                ' recompute it from the UU chosen in step 10.
                txtAe.Text = Format(ModuloGuiaEstudiantil.Anee, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 12
                Exit Select
            Case 12
                'calculando la resistencia a la falla por fractura en el area neta efectiva
                lblResisFu.Visible = True
                pbxRu.Visible = True
                txtRu.Visible = True
                txtRuInt.Visible = True
                lblcmRuInt.Visible = True
                lblcmRu.Visible = True
                ' Both boxes divide the module value by 1000, and the second also applies the
                ' 9.806 factor from kg to kN. Steps 13, 14 and 16 follow the same pattern.
                txtRu.Text = Format(ModuloGuiaEstudiantil.RtFractura / 1000, "#,##0.00")
                ' With RtFractura = 125000 this box shows "1,225.75" (125000 × 9.806 / 1000)
                ' beside "125.00" in txtRu.
                txtRuInt.Text = Format(ModuloGuiaEstudiantil.RtFractura * 9.806 / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 13
                Exit Select
            Case 13
                'Calculando la resistencia de diseño a la falla por fluencia en el área total
                lblResitenciaFluencia.Visible = True
                pbxRy.Visible = True
                txtRy.Visible = True
                lblcmRy.Visible = True
                lblcmRyInt.Visible = True
                txtRyInt.Visible = True
                txtRy.Text = Format(ModuloGuiaEstudiantil.RtFluencia / 1000, "#,##0.00")
                txtRyInt.Text = Format(ModuloGuiaEstudiantil.RtFluencia * 9.806 / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.Paso = 14
                Exit Select
            Case 14
                'Calculando la resistencia a la tensión 
                lblPrMaxima.Visible = True
                lblRt.Visible = True
                txtRt.Visible = True
                lblcmRt.Visible = True
                lblcmRtInt.Visible = True
                txtRtInt.Visible = True
                txtRt.Text = Format(ModuloGuiaEstudiantil.Rtension / 1000, "#,##0.00")
                txtRtInt.Text = Format(ModuloGuiaEstudiantil.Rtension * 9.806 / 1000, "#,##0.00")
                ' Goes to 16, skipping 15, and 16 is the last case.
                ModuloGuiaEstudiantil.Paso = 16

                Exit Select

            ' Last step: it fills the yield, fracture and maximum resistance labels of
            ' FormaDatosIRTension with the same values and conversions used in steps 12 to 14,
            ' then hands focus to that form. Paso is not advanced, so it stays 16.
            Case 16
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblResistenciaFluencia.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblRFluencia.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFluencia.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFluenciaInt.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblcmPRFluencia.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblcmPRFluenciaInt.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFluencia.Text = Format(ModuloGuiaEstudiantil.RtFluencia / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFluenciaInt.Text = Format(ModuloGuiaEstudiantil.RtFluencia * 9.806 / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblResistenciaFractura.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblRFractura.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFrac.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFracInt.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblcmPrFrac.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblcmPrFracInt.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFrac.Text = Format(ModuloGuiaEstudiantil.RtFractura / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrFracInt.Text = Format(ModuloGuiaEstudiantil.RtFractura * 9.806 / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblResistenciaMaxima.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblRmax.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrMax.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrMaxInt.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblcmPrMax.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblcmPrMaxInt.Visible = True
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrMax.Text = Format(ModuloGuiaEstudiantil.Rtension / 1000, "#,##0.00")
                ModuloGuiaEstudiantil.FormaDatosIRTension.lblPrMaxInt.Text = Format(ModuloGuiaEstudiantil.Rtension * 9.806 / 1000, "#,##0.00")

                ' Hiding the button is what ends the sequence; while Paso stays 16, another click
                ' would rerun this case and rewrite the same labels.
                Me.btnAdelante.Visible = False
                ' FormaDatosIRTension is an instance held by the module, so the labels written
                ' above are already in place when it appears.
                ModuloGuiaEstudiantil.FormaDatosIRTension.Show()
                ModuloGuiaEstudiantil.FormaDatosIRTension.Focus()

        End Select


    End Sub

End Class
