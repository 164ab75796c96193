''' <summary>
''' IR bending from the menu: specification, Lb, Cb (typed or from the moments), a section, the
''' calculation and the step-by-step form to its last step, which writes Mr back in Ton-m and kN-m.
''' A-992: Fy = 3,515 kg/cm2, E = 2,040,000 kg/cm2, √(E/Fy) = 24.0909.
''' </summary>
Public Class FlexionTests

    ''' <summary>Runs the exercise to the end and returns the data form with Mr written back.</summary>
    Private Function Resuelve(ByVal ejercicio As String, ByVal aisc As Boolean, ByVal lb As String, ByVal renglon As Integer,
                              ByVal cb As String, ParamArray momentos() As String) As frmDatosIRFlexion
        Dim inicio = Principal()
        Menu(inicio, "Flexión", "IR Flexión Ejercicios", ejercicio)
        Dim datos = Abierta(Of frmDatosIRFlexion)()
        If aisc Then datos.btnAISC.PerformClick() Else datos.btnRCDF.PerformClick()
        datos.txtLb.Text = lb
        datos.btnLb.PerformClick()
        If momentos.Length = 0 Then
            datos.txtCb.Text = cb
        Else
            datos.btnCalculaCb.PerformClick()
            datos.txtMmax.Text = momentos(0) : datos.txtMa.Text = momentos(1) : datos.txtMb.Text = momentos(2) : datos.txtMc.Text = momentos(3)
        End If
        datos.btnGuardaCb.PerformClick()
        ClicRenglon(datos.gridTabla, renglon)
        datos.btnCalculaResistencia.PerformClick()
        Dim adelante = If(aisc, Abierta(Of frmFlexionAISC)().btnAdelante, Abierta(Of frmFlexionNTC)().btnAdelante)
        For i = 1 To If(aisc, 11, 13)
            adelante.PerformClick()
        Next
        Return datos
    End Function

    <Fact>
    Sub CompactaAISCConCbAnotado()
        ' IR 203 x 35.7, Lb = 300 cm, Cb = 1. F2: Mp = 3515·378.5 = 1,330,428 kg-cm;
        ' Lp = 1.76·4.089·24.0909 = 173.37; rts = √(√(761.7·69,515.6)/342.5) = 4.609, ho = 19.126,
        ' Jc/(Sx ho) = 0.0021986, Lr = 1.95·4.609·829.10·√(0.0021986 + √(0.0021986² + 6.76·0.0012061²)) = 578.60;
        ' Lp < Lb < Lr: Mn = Mp − (Mp − 0.7·3515·342.5)(126.63/405.23) = 1,178,028; Mr = 0.9 Mn = 1,060,225
        Dim datos = Resuelve("IR Tipo 1 y 2  Compacta", True, "300", 1, "1")
        Assert.Equal("10.60", datos.lbltxtMr.Text)
        Assert.Equal("103.97", datos.lbltxtMrInt.Text)
    End Sub

    <Fact>
    Sub CompactaNTCConCbCalculado()
        ' Cb = 12.5·10/(2.5·10 + 3·5 + 4·8 + 3·5) = 1.437, kept as 1.44. IR 203 x 35.7, Lb = 600 cm, type 2:
        ' Xr = 4/3·(378.5·3515/(1.44·784,000·14.402))·√(69,515.6/761.7) = 1.0423, Xu = 3.3561,
        ' Lu = (√2π/Xu)·√(E·Ca/(G·J))·√(1 + √(1 + Xu²)) = 314.79 < Lb;
        ' Me = (Cb·π·E/L)·√(Iy(J/2.6 + Ca(π/L)²)) = 1,158,289 > 2/3 Mp = 886,952;
        ' Mn = 1.15·Mp(1 − 0.28·Mp/Me) = 1,037,928 ≤ Mp; Mr = 0.9 Mn = 934,135
        Dim datos = Resuelve("IR Tipo 1 y 2  Compacta", False, "600", 1, "", "10", "5", "8", "5")
        Assert.Equal("1.44", datos.txtCb.Text)
        Assert.False(Abierta(Of frmFlexionNTC)().txtMy.Visible) ' type 2: only Mp
        Assert.Equal("9.34", datos.lbltxtMr.Text)
        Assert.Equal("91.60", datos.lbltxtMrInt.Text)
    End Sub

    <Fact>
    Sub PatinNoCompactoAISCConCbCalculado()
        ' IR 203 x 46.1 (bf/2tf = 9.19 > λpf = 0.38·24.0909 = 9.1545, λrf = 24.0909), Lb = 900 cm, Cb = 1.44.
        ' F3: Mn = Mp − (Mp − 0.7·Fy·Sx)(9.19 − 9.1545)/(24.0909 − 9.1545) = 1,751,173 − 642,472·0.002375
        ' = 1,749,647; Mr local = 1,574,683.
        ' F2: rts = 5.735, ho = 19.215, Lr = 755.31 < Lb: Fcr = Cb·π²E/(Lb/rts)²·√(1 + 0.078·Jc/(Sx ho)·(Lb/rts)²)
        ' = 2,871.7; Mn = Fcr·Sx = 1,293,979; Mr = 0.9 Mn = 1,164,581, the lesser
        Dim datos = Resuelve("IR Tipo 3  No Compacta", True, "900", 2, "", "10", "5", "8", "5")
        Assert.Equal("15.75", datos.lbltxtMLoc.Text)
        Assert.Equal("11.65", datos.lbltxtMr.Text)
        Assert.Equal("114.20", datos.lbltxtMrInt.Text)
    End Sub

    <Fact>
    Sub PatinNoCompactoNTCConCbAnotado()
        ' IR 203 x 46.1, type 3 flange (9.19 > 0.38·24.0909), Lb = 600 cm, Cb = 1.14: My = 3515·450.6 = 1,583,859;
        ' Xr = 4/3·(450.6·3515/(1.14·784,000·22.31))·√(142,252/1544.2) = 1.0165, Xu = 3.2732, Lu = 367.68 < Lb;
        ' Me = 1,690,459 > 2/3 My: Mn = 1.15·My(1 − 0.28·My/Me) = 1,343,596 ≤ My; Mr = 0.9 Mn = 1,209,236,
        ' less than local 0.9 My = 1,425,473
        Dim datos = Resuelve("Ejercicio Propio", False, "600", 2, "1.14")
        Assert.Equal("14.25", datos.lbltxtMLoc.Text)
        Assert.Equal("12.09", datos.lbltxtMr.Text)
        Assert.Equal("118.58", datos.lbltxtMrInt.Text)
    End Sub

    <Fact>
    Sub GuardaLbRechazaLongitudVacia()
        Dim inicio = Principal()
        Menu(inicio, "Flexión", "IR Flexión Ejercicios", "IR Tipo 1 y 2  Compacta")
        Dim datos = Abierta(Of frmDatosIRFlexion)()
        datos.btnAISC.PerformClick()
        datos.txtLb.Text = ""
        Assert.Equal({"Anota el valor de Lb en cm y vuelve a apretar el botón Lb"}, Mensajes(Sub() datos.btnLb.PerformClick()))
        Assert.False(datos.btnGuardaCb.Visible)
    End Sub
End Class
