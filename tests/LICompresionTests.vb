''' <summary>
''' Compresión > LI Compresión: the data form, CompresionLIAISC / NTC_Compresion ("LI") and the
''' step-by-step results forms up to Rc written back in Ton and kN. A-36: Fy = 2,530 kg/cm2,
''' E = 2,040,000 kg/cm2; b/t limit 0.45√(E/Fy) = 12.78.
''' </summary>
Public Class LICompresionTests

    ''' <summary>Guarda Datos, the table row, Calcula Resistencia, Adelante to the last step.</summary>
    Private Function Rc(ByVal datos As frmDatosLICompresion, ByVal renglon As Integer) As String
        datos.btnGuardaDatos.PerformClick()
        ClicRenglon(datos.gridTabla, renglon)
        Mensajes(Sub() datos.btnCalculaResistencia.PerformClick())
        Dim adelante = If(datos.gbxAlma.Visible, Abierta(Of frmCompresionLIAISC)().btnAdelante, Abierta(Of frmCompresionLINTC)().btnAdelante)
        Dim pasos = 0
        Mensajes(Sub()
                     Do While adelante.Visible And pasos < 30
                         adelante.PerformClick()
                         pasos += 1
                     Loop
                 End Sub)
        Assert.False(adelante.Visible)
        Return datos.txtRc.Text & " Ton, " & datos.txtRcInt.Text & " kN"
    End Function

    <Fact>
    Sub AISCLosDosEjemplosLleganARc()
        ' LI 76 x 76 x 0.6 (A 9.27, rx 2.36, b/t 12 < 12.78), plane truss, L = 250: L/rx = 105.93 > 80,
        ' Lc/r = 32 + 1.25(105.93) = 164.42, Fe = π²E/164.42² = 744.8, Fy/Fe = 3.40 > 2.25,
        ' Fcr = 0.877(744.8) = 653.2, Rc = 0.9(653.2)(9.27) = 5,450 kg = 5.45 Ton = 53.44 kN.
        Dim inicio = Principal()
        Menu(inicio, "Compresión", "LI Compresión", "LI 76 x 76 x 0.6")
        Dim datos = Abierta(Of frmDatosLICompresion)()
        Assert.True(datos.pbxEjemplo.Visible)
        datos.btnAISC.PerformClick()
        datos.txtLx.Text = "250"
        Assert.Equal("5.45 Ton, 53.44 kN", Rc(datos, 2))
        Assert.Equal("164.42", datos.txtKLx.Text)
        Assert.Equal("Resistencia al Pandeo por Flexión", datos.lblLetreroRc.Text)

        ' LI 127 x 127 x 1.1 (A 26.99, rx 3.93, b/t 11.43), space truss, L = 200: L/rx = 50.89 < 75,
        ' Lc/r = 60 + 0.8(50.89) = 100.71, Fe = 1,985.0, Fy/Fe = 1.275, Fcr = 0.658^1.275 Fy = 1,484.0,
        ' Rc = 0.9(1,484.0)(26.99) = 36,048 kg = 36.05 Ton = 353.49 kN.
        Menu(inicio, "Compresión", "LI Compresión", "LI 127 x 127 x 1.1")
        datos = Abierta(Of frmDatosLICompresion)()
        datos.btnAISC.PerformClick()
        datos.rbtEspacio.Checked = True
        datos.txtLx.Text = "200"
        Assert.Equal("36.05 Ton, 353.49 kN", Rc(datos, 6))
        Assert.Equal("100.71", datos.txtKLx.Text)
    End Sub

    <Fact>
    Sub NTCLosDosEjemplosLleganARc()
        ' LI 76 x 76 x 0.6, Lx = Lz = 250, K = 1: KLx/rx = 105.93, KLz/rz = 250/1.50 = 166.67 governs,
        ' Fe = π²E/166.67² = 724.8, X = (1 + (2530/724.8)^1.4)^(-1/1.4) = 0.2555, Fn = 646.4,
        ' b/t = 12 < 12.78, Rc = 0.9(646.4)(9.27) = 5,393 kg = 5.39 Ton = 52.89 kN.
        Dim inicio = Principal()
        Menu(inicio, "Compresión", "LI Compresión", "LI 76 x 76 x 0.6")
        Dim datos = Abierta(Of frmDatosLICompresion)()
        datos.btnRCDF.PerformClick()
        datos.txtLx.Text = "250"
        datos.txtLz.Text = "250"
        Assert.Equal("5.39 Ton, 52.89 kN", Rc(datos, 2))
        Assert.Equal("166.67", datos.txtKLz.Text)

        ' LI 127 x 127 x 1.1, Lx = 300, Lz = 100: KLx/rx = 300/3.93 = 76.34 governs (KLz/rz = 40.00),
        ' Fe = 3,455.2, X = 0.7004, Fn = 1,771.9, Rc = 0.9(1,771.9)(26.99) = 43,042 kg = 43.04 Ton
        ' = 422.07 kN.
        Menu(inicio, "Compresión", "LI Compresión", "LI 127 x 127 x 1.1")
        datos = Abierta(Of frmDatosLICompresion)()
        datos.btnRCDF.PerformClick()
        datos.txtLx.Text = "300"
        datos.txtLz.Text = "100"
        Assert.Equal("43.04 Ton, 422.07 kN", Rc(datos, 6))
        Assert.Equal("76.34", datos.txtKLx.Text)
    End Sub

    <Fact>
    Sub EjercicioPropioSinFotoConAnguloEsbeltoReduceElArea()
        Dim inicio = Principal()
        Menu(inicio, "Compresión", "LI Compresión", "LI Ejercicio propio")
        Dim datos = Abierta(Of frmDatosLICompresion)()
        Assert.False(datos.pbxEjemplo.Visible)

        ' LI 102 x 102 x 0.6 (b 10.16, t 0.635, A 12.50, rx 3.18, b/t 16 > 12.78), AISC plane, L = 50:
        ' L/rx = 15.72, Lc/r = 83.79, Fe = 2,867.6, Fcr = 0.658^0.882 Fy = 1,748.8;
        ' 16 > 12.78√(Fy/Fcr) = 15.37, so Fel = (1.49 × 12.78/16)² Fy = 3,582.5,
        ' be = 10.16(1 - 0.22√(Fel/Fcr))√(Fel/Fcr) = 9.963, Ae = 12.50 - 2(10.16 - 9.963)(0.635) = 12.25,
        ' Rc = 0.9(1,748.8)(12.25) = 19,280 kg = 19.28 Ton = 189.06 kN.
        datos.btnAISC.PerformClick()
        datos.txtLx.Text = "50"
        Assert.Equal("19.28 Ton, 189.06 kN", Rc(datos, 4))
        Assert.Equal("Resistencia al Pandeo por Flexión y Pandeo Local", datos.lblLetreroRc.Text)

        ' NTC, Lx = Lz = 50: KLz/rz = 50/2.02 = 24.75, Fe = 32,862, X = 0.9807, Fn = 2,481.3;
        ' λ = 1.6(16)√(Fn/E) = 0.893 > 0.673, ρ = (1 - 0.22/λ)/λ = 0.844, be = 8.576,
        ' Ae = 12.50 - 2(10.16 - 8.576)(0.635) = 10.488, Rc = 0.9(2,481.3)(10.488) = 23,421 kg
        ' = 23.42 Ton = 229.66 kN.
        datos.btnRCDF.PerformClick()
        datos.txtLz.Text = "50"
        Assert.Equal("23.42 Ton, 229.66 kN", Rc(datos, 4))
    End Sub

    <Fact>
    Sub GuardaDatosRehusaUnaLongitudVacia()
        Dim inicio = Principal()
        Menu(inicio, "Compresión", "LI Compresión", "LI 127 x 127 x 1.1")
        Dim datos = Abierta(Of frmDatosLICompresion)()
        datos.btnAISC.PerformClick()
        Assert.Equal({"Anota el valor de la longitud"}, Mensajes(Sub() datos.btnGuardaDatos.PerformClick()))
        datos.btnRCDF.PerformClick()
        datos.txtLx.Text = "300"
        Assert.Equal({"Anota el valor de Lz"}, Mensajes(Sub() datos.btnGuardaDatos.PerformClick()))
        datos.txtLz.Text = "100" : datos.txtKx.Text = ""
        Assert.Equal({"Anota el valor de Kx"}, Mensajes(Sub() datos.btnGuardaDatos.PerformClick()))
        Assert.False(datos.gridTabla.Enabled)
    End Sub
End Class
