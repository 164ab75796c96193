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

    ''' <summary>Opens the data form, picks the specification and saves L = 400 cm, Pr = 80 Ton, Mrx = 15, Mry = 3 Ton-m.</summary>
    Private Function Datos(ByVal esp As String, Optional ByVal pr As String = "80") As frmDatosIRFlexoCompresion
        Dim inicio = Principal()
        Menu(inicio, "FlexoCompresión", "IR FlexoCompresión", "IR Flexocompresión con Análisis de Segundo Orden")
        Dim forma = Abierta(Of frmDatosIRFlexoCompresion)()
        If esp = "AISC" Then forma.btnAISC.PerformClick() Else forma.btnRCDF.PerformClick()
        forma.txtL.Text = "400" : forma.txtPr.Text = pr : forma.txtMrx.Text = "15" : forma.txtMry.Text = "3"
        Return forma
    End Function

    ' IR 305 x 74.4 (row 6): A 94.193, Zx 1178.2, Sx 1052.1, Zy 349.0, ry 4.978, Fy 3515, L 400.
    ' Pc: L/ry 80.35, Fe = pi²E/80.35² = 3118.3, Fcr = 0.658^(3515/3118.3)·3515 = 2192.9, 0.9·Fcr·A = 185.90 Ton.
    ' Mcx: Lp 211.07 < 400 < Lr 727.52, Mn = Mp - (Mp - 0.7FySx)(400-211.07)/(727.52-211.07) = 35.73 Ton-m, 0.9Mn = 32.16.
    ' Mcy: 0.9·Fy·Zy = 11.04 Ton-m. Pr/Pc = 0.430 ≥ 0.2: 0.430 + 8/9(15/32.16 + 3/11.04) = 1.086.
    <Fact>
    Sub AISCSegundoOrdenLlegaALaSumaDeInteraccion()
        Dim forma = Datos("AISC")
        forma.btnGuardaCargas.PerformClick()
        ClicRenglon(forma.gridTabla, 6)
        forma.btnCalculaResistenciaCompresion.PerformClick()
        Adelante(Abierta(Of frmCompresionAISC)().btnAdelante)
        forma.btnCalculaResistenciaFlexion.PerformClick()
        Adelante(Abierta(Of frmFlexionAISC)().btnAdelante)
        forma.btnCalculaResistenciaFlexoCompresion.PerformClick()
        Adelante(Abierta(Of frmFlexoCompresion)().btnAdelante)
        Assert.Equal({"185.90", "32.16", "11.04", "1.086"}, {forma.txtPc.Text, forma.txtMcx.Text, forma.txtMcy.Text, forma.txtSumaExtremos.Text})
    End Sub

    ' Same section. Rc: lambda = sqrt(3515/3118.3) = 1.0617, chi = (1 + lambda^2.8)^(-1/1.4) = 0.5727, 0.9·chi·Fy·A = 170.64 Ton.
    ' Mrx: Mu = pi/L·sqrt(E·Iy·G·J + (pi·E/L)²·Iy·Ca) = 59.32 > 2/3 Mp, 0.9·1.15·Mp(1 - 0.28Mp/Mu) = 34.48 Ton-m; Mry 11.04.
    ' Class 1 (b/2t 6.31 < 7.71, h/tw 26.8 < 53.3): Py = Fy·A = 331.09 Ton, Mpx = 0.9ZxFy = 37.27, Mpy = 11.04 Ton-m.
    ' Ends: max(80/331.09 + 0.85·15/37.27 + 0.6·3/11.04 = 0.747, 15/37.27 + 3/11.04 = 0.674) = 0.75.
    ' Whole column: 80/170.64 + 15/34.48 + 3/11.04 = 1.176 → 1.18.
    <Fact>
    Sub NTCSegundoOrdenLlegaALasSumasDeInteraccion()
        Dim forma = Datos("RCDF")
        forma.btnGuardaCargas.PerformClick()
        ClicRenglon(forma.gridTabla, 6)
        forma.btnCalculaResistenciaCompresion.PerformClick()
        Adelante(Abierta(Of frmCompresionNTC)().btnAdelante)
        forma.btnCalculaResistenciaFlexion.PerformClick()
        Adelante(Abierta(Of frmFlexionNTC)().btnAdelante)
        forma.btnCalculaResistenciaFlexoCompresion.PerformClick()
        Adelante(Abierta(Of frmFlexoxompresionNTC)().btnAdelante)
        Assert.Equal({"170.64", "34.48", "11.04", "0.75", "1.18"}, {forma.txtPc.Text, forma.txtMcx.Text, forma.txtMcy.Text, forma.txtSumaExtremos.Text, forma.txtSumaCompleta.Text})
    End Sub

    <Fact>
    Sub UnaCargaVaciaSeRechazaYNoAbreLaTabla()
        Dim forma = Datos("AISC", "")
        Assert.Equal({"Anota el valor de Pr en Ton"}, Mensajes(Sub() forma.btnGuardaCargas.PerformClick()))
        Assert.False(forma.gridTabla.Enabled)
    End Sub
End Class
