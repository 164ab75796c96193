''' <summary>
''' The IR tension exercises, each run from its menu item on typed joint data and a picked section,
''' checked against a hand calculation. Fy = 3,515 and Fu = 4,570 kg/cm2 (A-992); yield 0.9 Fy Ag,
''' fracture 0.75 Fu Ae, governing the smaller; kN = kg × 9.806 / 1000.
''' </summary>
Public Class TensionTests

    ''' <summary>Opens the job, presses the specification, types Dt, g1, na, nh, L (blank: left
    ''' empty), saves, picks the row and asks for the resistance.</summary>
    Private Function Calcula(ByVal trabajo As String, ByVal aisc As Boolean, ByVal renglon As Integer, ByVal ParamArray cajas() As String) As frmDatosIRTension
        Menu(Principal(), "Tensión", "IR Tensión Ejercicios", trabajo)
        Dim datos = Abierta(Of frmDatosIRTension)()
        If aisc Then datos.btnAISC.PerformClick() Else datos.btnRCDF.PerformClick()
        Dim textos = {datos.txtDt, datos.txtg1, datos.txtna, datos.txtnh, datos.txtL}
        For i = 0 To cajas.Length - 1
            textos(i).Text = cajas(i)
        Next
        Assert.Empty(Mensajes(Sub() datos.btnGuardaDatos.PerformClick()))
        ClicRenglon(datos.gridTabla, renglon)
        datos.btnResistenciaTension.PerformClick()
        Return datos
    End Function

    ''' <summary>Clicks Adelante to the last step, then reads yield, fracture and governing
    ''' resistance (Ton, kN) off the data form.</summary>
    Private Sub Resultados(ByVal pasos As Form, ByVal datos As frmDatosIRTension, ByVal ParamArray esperado() As Double)
        Dim adelante = CType(pasos.Controls.Find("btnAdelante", True)(0), Button)
        For i = 1 To 30
            If Not adelante.Visible Then Exit For
            adelante.PerformClick()
        Next
        Assert.False(adelante.Visible)
        Dim etiquetas = {datos.lblPrFluencia, datos.lblPrFluenciaInt, datos.lblPrFrac, datos.lblPrFracInt, datos.lblPrMax, datos.lblPrMaxInt}
        For i = 0 To 5
            Assert.Equal(Format(esperado(i), "#,##0.00"), etiquetas(i).Text)
        Next
    End Sub

    <Fact>
    Sub AlmaAtornilladaAISC()
        ' IR 254 x 72.9: Ag 92.903, bf 25.4, tf 1.422, tw 0.864. Dt 1.9 → Dh 2.1, g1 7, na 4, nh 3, L 20.
        ' An = 92.903 - 4(2.1)(0.864) = 85.645; d1 = 7 - 1.422 - 1.05 = 4.528; Ap = 25.4(1.422)/2 = 18.059;
        ' Aa = 0.864(4.528)/2 = 1.956; x = (18.059(6.35) + 1.956(0.432)) / 20.015 = 5.772;
        ' nh < 4 → U = 1 - 5.772/20 = 0.7114; Ae = 60.930.
        ' Yield 0.9(3515)(92.903) = 293,899 kg; fracture 0.75(4570)(60.930) = 208,837 kg, governs.
        Dim datos = Calcula("IR alma atornillada", True, 4, "1.9", "7", "4", "3", "20")
        Dim pasos = Abierta(Of frmAnEfectivaIRAlmaAtornillada)()
        Resultados(pasos, datos, 293.9, 2881.97, 208.84, 2047.85, 208.84, 2047.85)
        Assert.Equal(Format(4, "#,##0.00"), pasos.txtn.Text)
    End Sub

    <Fact>
    Sub PatinAtornilladoNTC()
        ' IR 305 x 96.7: Ag 123.2, d 30.734, h 24.666, bf 30.48, tf 1.537, tw 0.991. Dt 2.2 → Dh 2.4, L 15.
        ' An = 123.2 - 4(2.4)(1.537) = 108.445; Ap = 30.48(1.537) = 46.848; Aa = 0.991(24.666)/2 = 12.222;
        ' x = (46.848(0.7685) + 12.222(1.537 + 6.1665)) / 59.070 = 2.203; U1 = 1 - 2.203/15 = 0.853;
        ' bf >= 2d/3 = 20.49 → U2 = 0.90 = U; Ae = 97.600.
        ' Yield 0.9(3515)(123.2) = 389,743 kg; fracture 0.75(4570)(97.600) = 334,525 kg, governs.
        Dim datos = Calcula("IR patín atornillado", False, 7, "2.2", "", "", "3", "15")
        Dim pasos = Abierta(Of frmAnIRPatinAtornillado)()
        Resultados(pasos, datos, 389.74, 3821.82, 334.53, 3280.35, 334.53, 3280.35)
        Assert.True(pasos.pbxbpMayor.Visible)
    End Sub

    <Fact>
    Sub TodoAtornilladoAISC()
        ' IR 356 x 133.9: Ag 171.0, tf 1.803, tw 1.118. Dt 1.0 → Dh 1.2, na 2; every part joined, U = 1.
        ' Ae = 171 - 4(1.2)(1.803) - 2(1.2)(1.118) = 159.662.
        ' Yield 0.9(3515)(171) = 540,959 kg, governs; fracture 0.75(4570)(159.662) = 547,243 kg.
        Dim datos = Calcula("IR Todo atornillado", True, 9, "1.0", "", "2")
        Resultados(Abierta(Of frmAnTodoAtornillado)(), datos, 540.96, 5304.64, 547.24, 5366.26, 540.96, 5304.64)
    End Sub

    ' IR 305 x 38.7: Ag 49.355, tw 0.584. Plate e 1.0, W 10, weld L 18: x = 1 + 0.584/2 = 1.292.
    ' AISC: U = 3(18²)(1 - 1.292/18) / (3(18²) + 10²) = 0.8416; Ae = 41.539; fracture
    ' 0.75(4570)(41.539) = 142,374 kg governs over yield 0.9(3515)(49.355) = 156,135 kg.
    ' NTC: U1 = 0.9282 > U2 = 0.87 (1.5W <= L < 2W); Ae = 45.812; fracture 157,022 kg; yield governs.
    <Theory>
    <InlineData(True, 156.13, 1531.06, 142.37, 1396.12, 142.37, 1396.12)>
    <InlineData(False, 156.13, 1531.06, 157.02, 1539.76, 156.13, 1531.06)>
    Sub AlmaSoldada(ByVal aisc As Boolean, ByVal ParamArray esperado() As Double)
        Dim datos = Calcula("IR Alma soldada", aisc, 5, "1.0", "10", "", "", "18")
        Resultados(If(aisc, CType(Abierta(Of frmAlmaSoldadaAISC2016)(), Form), Abierta(Of frmIRAlmaSoldada)()), datos, esperado)
    End Sub

    <Fact>
    Sub GuardaDatosRechazaUnaCajaVacia()
        Menu(Principal(), "Tensión", "IR Tensión Ejercicios", "IR alma atornillada")
        Dim datos = Abierta(Of frmDatosIRTension)()
        datos.btnAISC.PerformClick()
        datos.txtDt.Text = "1.9"
        Assert.Equal({"Anota el gramil g1"}, Mensajes(Sub() datos.btnGuardaDatos.PerformClick()))
        Assert.False(datos.gridTabla.Enabled)
    End Sub
End Class
