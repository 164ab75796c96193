''' <summary>
''' Cortante: the IR and 3PL data forms run from the menu through the step-by-step results form,
''' whose last step writes Vr back into the data form. E = 2,040,000 kg/cm2; kN = Ton x 9.806.
''' </summary>
Public Class CortanteTests

    ''' <summary>Clicks Adelante past the last step of the longest walk.</summary>
    Private Sub Recorre(ByVal adelante As Button)
        For clic As Integer = 1 To 12
            adelante.PerformClick()
        Next
    End Sub

    Private Function CorreIR(ByVal menuIR As String, ByVal aisc As Boolean, ByVal renglon As Integer) As frmDatosIRCortante
        Menu(Principal(), "Cortante", "IR Cortante", menuIR)
        Dim datos = Abierta(Of frmDatosIRCortante)()
        If aisc Then datos.btnAISC.PerformClick() Else datos.btnRCDF.PerformClick()
        ClicRenglon(datos.gridTabla, renglon)
        datos.btnCalculaResistencia.PerformClick()
        Recorre(If(aisc, Abierta(Of frmIRCortante2016)().btnAdelante, Abierta(Of frmIRCortanteNTC)().btnAdelante))
        Return datos
    End Function

    ''' <summary>a = "" for a girder without stiffeners; medidas are bp, tp, d, ta in cm.</summary>
    Private Function Corre3PL(ByVal aisc As Boolean, ByVal a As String, ByVal ParamArray medidas() As String) As frmDatos3PLCortante
        Menu(Principal(), "Cortante", "IR Cortante", "3PL Cortante Ejercicio")
        Dim datos = Abierta(Of frmDatos3PLCortante)()
        If aisc Then datos.rbtnA572.Checked = True : datos.btnAISC.PerformClick() Else datos.rbtnA36.Checked = True : datos.btnRCDF.PerformClick()
        If a = "" Then
            datos.rbtnSin.Checked = True
        Else
            datos.rbtnCon.Checked = True
            datos.txta.Text = a
            datos.btnGuardaa.PerformClick()
        End If
        datos.txtb.Text = medidas(0) : datos.txttp.Text = medidas(1) : datos.txtd.Text = medidas(2) : datos.txtta.Text = medidas(3)
        datos.btnCalculaPropiedades.PerformClick()
        datos.btnCalculaResistencia.PerformClick()
        Recorre(If(aisc, Abierta(Of frmIRCortante2016)().btnAdelante, Abierta(Of frmIRCortanteNTC)().btnAdelante))
        Return datos
    End Function

    Private Sub Vr(ByVal ton As String, ByVal kN As String, ByVal txt As Label, ByVal txtInt As Label)
        Assert.Equal({ton, kN}, {txt.Text, txtInt.Text})
    End Sub

    <Fact>
    Sub IRAlmaRobustaYEsbeltaAISC()
        ' IR 152 x 22.3: h/tw = 21.6 <= 2.24 √(E/Fy) = 53.96, so Cv1 = 1 and φ = 1.0.
        ' Aw = h tw = 12.619 x 0.584 = 7.370 cm2; Vr = 0.6 x 3,515 x 7.370 = 15,542 kg
        Dim datos = CorreIR("IR Cortante Ejercicio", True, 0)
        Vr("15.54", "152.41", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        ' IR 406 x 38.7: h/tw = 56.8 > 53.96, so φ = 0.9; Cv1 = 1 as 56.8 <= 1.1 √(5.34 E/Fy) = 61.24.
        ' Aw = 36.068 x 0.635 = 22.903 cm2; Vn = 48,303 kg; Vr = 0.9 Vn = 43,473 kg
        datos = CorreIR("IR Cortante Ejercicio", True, 10)
        Vr("43.47", "426.29", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
    End Sub

    <Fact>
    Sub IRAlmaRobustaYEsbeltaNTCEjercicioPropio()
        ' The code's NTC formulas for IR are those above: FR = 1.0 up to 2.24 √(E/Fy), then 0.9.
        Dim datos = CorreIR("IR Ejercicio Propio", False, 0)
        Assert.False(datos.pbxEjemplo.Visible)
        Vr("15.54", "152.41", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        datos = CorreIR("IR Ejercicio Propio", False, 10)
        Vr("43.47", "426.29", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
    End Sub

    <Fact>
    Sub PL3SinYConAtiesadoresAISC()
        ' A-572 (Fy 3,515); bp 16, tp 2.5, d 105, ta 0.8: h = 100, Aw = h ta = 80 cm2, h/ta = 125.
        ' 0.6 Fy Aw = 168,720 kg. Without stiffeners kv = 5.34: Cv1 = 1.1 √(5.34 E/Fy) / 125 = 61.24 / 125
        ' = 0.4899; Vr = 0.9 x 168,720 x 0.4899 = 74,390 kg, also in step 10's Vr box. No tension field without stiffeners.
        Dim datos = Corre3PL(True, "", "16", "2.5", "105", "0.8")
        Vr("74.39", "729.47", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        Assert.False(datos.lbltxtVrCon.Visible Or datos.lbltxtVrT.Visible)
        Assert.Equal("74.39", FormaIRCortante.txtVrCon.Text)
        ' a = 150: a/h = 1.5, kv = 5 + 5/1.5² = 7.222; Cv1 = 1.1 √(kv E/Fy) / 125 = 71.22 / 125 = 0.5697;
        ' Vr = 0.9 x 168,720 x 0.5697 = 86,514 kg. G2.2: 125 > 1.37 √(kv E/Fy) = 88.70, so
        ' Cv2 = 1.51 kv E / (Fy 125²) = 0.4051; h/bp = 6.25 > 6, so the a/h term stays in the denominator:
        ' Vn = 168,720 (0.4051 + 0.5949 / (1.15 (1.5 + √3.25))) = 94,772; Vr = 0.9 Vn = 85,295 kg
        datos = Corre3PL(True, "150", "16", "2.5", "105", "0.8")
        Vr("74.39", "729.47", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        Vr("86.51", "848.34", datos.lbltxtVrCon, datos.lbltxtVrConInt)
        Vr("85.29", "836.39", datos.lbltxtVrT, datos.lbltxtVrTInt)
        ' Stocky web with stiffeners, a = 60; bp 30, tp 2, d 64, ta 1: h/ta = 60 <= 61.24, so Cv1 = 1 with
        ' or without them: Vr = 0.9 x 0.6 x 3,515 x 60 = 113,886 kg, also in step 5's Vr box.
        datos = Corre3PL(True, "60", "30", "2", "64", "1")
        Vr("113.89", "1,116.77", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        Assert.Equal("113.89", FormaIRCortante.txtVrCon.Text)
    End Sub

    <Fact>
    Sub PL3ConYSinAtiesadoresNTC()
        ' A-36 (Fy 2,530); bp 30, tp 2, d 104, ta 0.8: h = 100, Aw = 80 cm2, h/ta = 125; 0.6 Fy Aw = 121,440 kg.
        ' Without stiffeners kv = 5: 125 > 1.37 √(5 E/Fy) = 86.99, Cv = 1.51 E 5 / (Fy 125²) = 0.3896;
        ' Vr = 0.9 x 121,440 x 0.3896 = 42,583 kg.
        ' a = 150: kv = 7.222 (a/h = 1.5 <= 3 and <= (260/125)² = 4.33); 125 > 1.37 √(kv E/Fy) = 104.5,
        ' Cv = 0.5628; Vr = 0.9 x 121,440 x 0.5628 = 61,509 kg. Tension field (Aw/(bp tp) = 1.33,
        ' h/bp = 3.33): Vn = 121,440 (0.5628 + 0.4372 / (1.15 √3.25)) = 93,955; Vr = 0.9 Vn = 84,559 kg
        Dim datos = Corre3PL(False, "150", "30", "2", "104", "0.8")
        Vr("42.58", "417.57", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        Vr("61.51", "603.16", datos.lbltxtVrCon, datos.lbltxtVrConInt)
        Vr("84.56", "829.19", datos.lbltxtVrT, datos.lbltxtVrTInt)
        ' The run without stiffeners after it shows only VrSin, and the section in the NTC form.
        datos = Corre3PL(False, "", "30", "2", "104", "0.8")
        Vr("42.58", "417.57", datos.lbltxtVrSin, datos.lbltxtVrSinInt)
        Assert.False(datos.lbltxtVrCon.Visible Or datos.lbltxtVrT.Visible)
        Assert.Equal("3PL 1040 x 156.84", FormaIRCortanteNTC.lblNombreIR.Text)
    End Sub

    <Fact>
    Sub CalculaPropiedadesPideLaMedidaVacia()
        Menu(Principal(), "Cortante", "IR Cortante", "3PL Ejercicio Propio")
        Dim datos = Abierta(Of frmDatos3PLCortante)()
        datos.rbtnA36.Checked = True
        datos.btnRCDF.PerformClick()
        datos.rbtnSin.Checked = True
        datos.txtb.Text = "30" : datos.txttp.Text = "2" : datos.txtta.Text = "0.8"
        Assert.Equal({"Anota el valor de d en cm"}, Mensajes(Sub() datos.btnCalculaPropiedades.PerformClick()))
        Assert.False(datos.btnCalculaResistencia.Visible)
    End Sub
End Class
