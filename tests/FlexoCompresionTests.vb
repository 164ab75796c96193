''' <summary>
''' FlexoCompresión > IR Flexocompresión con Análisis de Segundo Orden, under both specifications:
''' L, Pr, Mrx, Mry typed, a row picked, compression, flexion and the interaction sums.
''' </summary>
Public Class FlexoCompresionTests

    ''' <summary>Clicks Adelante until it hides or veces times, as the user walks a results form.</summary>
    Private Sub Adelante(ByVal boton As Button, Optional ByVal veces As Integer = 30)
        For i = 1 To veces
            If Not boton.Visible Then Exit For
            boton.PerformClick()
        Next
    End Sub

    ''' <summary>Opens the data form of the analysis, picks the specification and types L = 400 cm (second order:
    ''' Pr = 80 Ton, Mrx = 15, Mry = 3 Ton-m).</summary>
    Private Function Datos(ByVal esp As String, Optional ByVal pr As String = "80", Optional ByVal analisis As String = "Segundo") As frmDatosIRFlexoCompresion
        Dim inicio = Principal()
        Menu(inicio, "FlexoCompresión", "IR FlexoCompresión", "IR Flexocompresión con Análisis de " & analisis & " Orden")
        Dim forma = Abierta(Of frmDatosIRFlexoCompresion)()
        If esp = "AISC" Then forma.btnAISC.PerformClick() Else forma.btnRCDF.PerformClick()
        forma.txtL.Text = "400" : forma.txtPr.Text = pr : forma.txtMrx.Text = "15" : forma.txtMry.Text = "3"
        Return forma
    End Function

    ''' <summary>Saves the data, picks IR 305 x 74.4 (row 6).</summary>
    Private Function Seccion(ByVal forma As frmDatosIRFlexoCompresion) As frmDatosIRFlexoCompresion
        forma.btnGuardaCargas.PerformClick()
        ClicRenglon(forma.gridTabla, 6)
        Return forma
    End Function

    ''' <summary>Compression, flexion and the flexocompression check, each results form walked to its end.</summary>
    Private Sub Resistencias(ByVal forma As frmDatosIRFlexoCompresion, ByVal esp As String)
        forma.btnCalculaResistenciaCompresion.PerformClick()
        Adelante(If(esp = "AISC", Abierta(Of frmCompresionAISC)().btnAdelante, Abierta(Of frmCompresionNTC)().btnAdelante))
        forma.btnCalculaResistenciaFlexion.PerformClick()
        Adelante(If(esp = "AISC", Abierta(Of frmFlexionAISC)().btnAdelante, Abierta(Of frmFlexionNTC)().btnAdelante))
        forma.btnCalculaResistenciaFlexoCompresion.PerformClick()
        Adelante(If(esp = "AISC", Abierta(Of frmFlexoCompresion)().btnAdelante, Abierta(Of frmFlexoxompresionNTC)().btnAdelante))
    End Sub

    ' IR 305 x 74.4 (row 6): A 94.193, Zx 1178.2, Sx 1052.1, Zy 349.0, ry 4.978, Fy 3515, L 400.
    ' Pc: L/ry 80.35, Fe = pi²E/80.35² = 3118.3, Fcr = 0.658^(3515/3118.3)·3515 = 2192.9, 0.9·Fcr·A = 185.90 Ton.
    ' Mcx: Lp 211.07 < 400 < Lr 727.52, Mn = Mp - (Mp - 0.7FySx)(400-211.07)/(727.52-211.07) = 35.73 Ton-m, 0.9Mn = 32.16.
    ' Mcy: 0.9·Fy·Zy = 11.04 Ton-m. Pr/Pc = 0.430 ≥ 0.2: 0.430 + 8/9(15/32.16 + 3/11.04) = 1.086.
    <Fact>
    Sub AISCSegundoOrdenLlegaALaSumaDeInteraccion()
        Dim forma = Seccion(Datos("AISC"))
        Resistencias(forma, "AISC")
        Assert.Equal({"185.90", "32.16", "11.04", "1.086"}, {forma.txtPc.Text, forma.txtMcx.Text, forma.txtMcy.Text, forma.txtSumaExtremos.Text})
    End Sub

    ' Same section. Rc: lambda = sqrt(3515/3118.3) = 1.0617, chi = (1 + lambda^2.8)^(-1/1.4) = 0.5727, 0.9·chi·Fy·A = 170.64 Ton.
    ' Mrx: Mu = pi/L·sqrt(E·Iy·G·J + (pi·E/L)²·Iy·Ca) = 59.32 > 2/3 Mp, 0.9·1.15·Mp(1 - 0.28Mp/Mu) = 34.48 Ton-m; Mry 11.04.
    ' Class 1 (b/2t 6.31 < 7.71, h/tw 26.8 < 53.3): Py = Fy·A = 331.09 Ton, Mpx = 0.9ZxFy = 37.27, Mpy = 11.04 Ton-m.
    ' Ends: max(80/331.09 + 0.85·15/37.27 + 0.6·3/11.04 = 0.747, 15/37.27 + 3/11.04 = 0.674) = 0.75.
    ' Whole column: 80/170.64 + 15/34.48 + 3/11.04 = 1.176 → 1.18.
    <Fact>
    Sub NTCSegundoOrdenLlegaALasSumasDeInteraccion()
        LamdaP1 = 0 ' as at the start, before any flexion exercise has set the NTC limits
        Dim forma = Seccion(Datos("RCDF"))
        Resistencias(forma, "RCDF")
        Assert.Equal({"170.64", "34.48", "11.04", "0.75", "1.18"}, {forma.txtPc.Text, forma.txtMcx.Text, forma.txtMcy.Text, forma.txtSumaExtremos.Text, forma.txtSumaCompleta.Text})
        Assert.Equal("7.23", Abierta(Of frmFlexionNTC)().txtLp1.Text)
    End Sub

    ''' <summary>First order: the amplification form opened and walked on the typed story loads; returns its Adelante.</summary>
    Private Function PrimerOrden(ByVal esp As String, ByVal forma As frmDatosIRFlexoCompresion, ByVal ParamArray cajas() As String) As Form
        forma.btnCalculaSegundoOrden.PerformClick()
        Dim amplifica As Form = If(esp = "AISC", CType(Abierta(Of SegundoOrden)(), Form), Abierta(Of SegundoOrdenNTC)())
        Dim nombres = {"txtL", "txtPstory", If(esp = "AISC", "txtPnt", "txtPcv"), "txtHx", "txtPltx", "txtMntx", "txtMltx", "txtDeltaX", "txtHy", "txtPlty", "txtMntY", "txtMltY", "txtDeltaY"}
        For i = 0 To nombres.Length - 1
            amplifica.Controls.Find(nombres(i), True)(0).Text = cajas(i)
        Next
        Assert.Empty(Mensajes(Sub() Adelante(CType(amplifica.Controls.Find("btnAdelante", True)(0), Button))))
        Return amplifica
    End Function

    ' IR 305 x 74.4 (row 6): Ix 16,274.6, Iy 2,343.4 cm4; L = story height = 400 cm; Pstory 500, Pnt 60 Ton; RM 0.85.
    ' X (H 20, Plt 10, Mnt 8, Mlt 12, drift 1): Pe,story = 0.85·20·400/1 = 6,800, B2 = 1/(1 - 500/6,800) = 1.079;
    ' Pe1 = π²E·Ix/L² = 2,048 Ton, B1 = 1/(1 - (60 + 10.79)/2,048) = 1.036, Mrx = 1.036·8 + 1.079·12 = 21.24.
    ' Y (H 15, Plt 5, Mnt 3, Mlt 4, drift 1.2): Pe,story 4,250, B2 1.133; Pe1 294.9, B1 = 1/(1 - 65.67/294.9) = 1.286,
    ' Mry = 1.286·3 + 1.133·4 = 8.39. Pr = 60 + 10.79 + 5.67 = 76.46 Ton.
    ' With Pc 185.90, Mcx 32.16, Mcy 11.04: 76.46/185.90 = 0.411 ≥ 0.2, 0.411 + 8/9(21.24/32.16 + 8.39/11.04) = 1.674.
    <Fact>
    Sub AISCPrimerOrdenAmplificaLasCargasYLlegaALaSuma()
        Dim forma = Seccion(Datos("AISC", "", "Primer"))
        Dim amplifica = PrimerOrden("AISC", forma, "400", "500", "60", "20", "10", "8", "12", "1", "15", "5", "3", "4", "1.2")
        Assert.Equal({"1.079", "1.036", "1.133", "1.286"}, {"txtB2x", "txtB1x", "txtB2y", "txtB1y"}.Select(Function(n) amplifica.Controls.Find(n, True)(0).Text))
        Assert.Equal({"76.46", "21.24", "8.39"}, {forma.txtPr.Text, forma.txtMrx.Text, forma.txtMry.Text})
        Resistencias(forma, "AISC")
        Assert.Equal("1.674", forma.txtSumaExtremos.Text)
    End Sub

    ' Same section and L. ΣPu 600, Pu 60 Ton, Q = 2. X (H 40, Plt 3, Mti 5, Mtp 8, drift 1): I = 600·2·1/(40·400) = 0.075,
    ' B2 = 1/(1 - 1.2·0.075) = 1.099, Muox = 5 + 1.099·8 = 13.79; B1 = 0.85/(1 - 60/(0.9·2,048)) = 0.879, M*uox = 12.12.
    ' Y (H 30, Plt 2, Mti 2, Mtp 3, drift 0.8): I = 0.08, B2 = 1.106, Muoy = 5.32; B1 = 0.85/(1 - 60/(0.9·294.9)) = 1.098, M*uoy = 5.84.
    ' Pu = 60 + 3 + 2 = 65. Class 1, Py = 331.09, Mpx 37.27, Mpy 11.04: ends 65/331.09 + 0.85·13.79/37.27 + 0.6·5.32/11.04 = 0.80
    ' against 12.12/37.27 + 5.84/11.04 = 0.85 → 0.85; whole column 65/170.64 + 12.12/34.48 + 5.84/11.04 = 1.26.
    <Fact>
    Sub NTCPrimerOrdenAmplificaLasCargasYLlegaALasSumas()
        Dim forma = Seccion(Datos("RCDF", "", "Primer"))
        Dim amplifica = PrimerOrden("RCDF", forma, "400", "600", "60", "40", "3", "5", "8", "1", "30", "2", "2", "3", "0.8")
        Assert.Equal({"1.099", "0.879", "1.106", "1.098"}, {"txtB2x", "txtB1x", "txtB2y", "txtB1y"}.Select(Function(n) amplifica.Controls.Find(n, True)(0).Text))
        Assert.Equal({"65.00", "13.79", "5.32", "12.12", "5.84"}, {forma.txtPr.Text, forma.txtMrx.Text, forma.txtMry.Text, forma.txtMxuox.Text, forma.txtMxuoy.Text})
        Resistencias(forma, "RCDF")
        Assert.Equal({"0.85", "1.26"}, {forma.txtSumaExtremos.Text, forma.txtSumaCompleta.Text})
    End Sub

    <Fact>
    Sub LaAlturaVaciaYUnaCargaQueNoEsNumeroSeRechazan()
        Dim forma = Seccion(Datos("AISC", "", "Primer"))
        forma.btnCalculaSegundoOrden.PerformClick()
        Dim amplifica = Abierta(Of SegundoOrden)()
        Assert.Equal({"Anota la longitud del entrepiso, L"}, Mensajes(Sub() amplifica.btnAdelante.PerformClick()))
        Assert.False(amplifica.txtPstory.Visible)
        Seccion(Datos("RCDF", "", "Primer")).btnCalculaSegundoOrden.PerformClick()
        Dim ntc = Abierta(Of SegundoOrdenNTC)()
        ntc.txtL.Text = "400"
        ntc.btnAdelante.PerformClick()
        ntc.txtPstory.Text = "600 t"
        Assert.Equal({"Anota la carga vertical total del entrepiso, Pstory"}, Mensajes(Sub() ntc.btnAdelante.PerformClick()))
        Assert.False(ntc.txtPcv.Visible)
    End Sub

    <Fact>
    Sub UnaCargaVaciaOUnDatoQueNoEsNumeroSeRechazaYNoAbreLaTabla()
        Dim forma = Datos("AISC", "")
        Assert.Equal({"Anota el valor de Pr en Ton"}, Mensajes(Sub() forma.btnGuardaCargas.PerformClick()))
        forma.txtPr.Text = "8.0.0"
        Assert.Equal({"Anota el valor de Pr en Ton"}, Mensajes(Sub() forma.btnGuardaCargas.PerformClick()))
        forma.txtL.Text = "4..00"
        Assert.Equal({"Anota el valor de la longitud"}, Mensajes(Sub() forma.btnGuardaCargas.PerformClick()))
        Assert.False(forma.gridTabla.Enabled)
    End Sub
End Class
