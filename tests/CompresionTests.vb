''' <summary>
''' IR compression exercises from the menu to Rc on the data form. Hand calculations use the table's
''' values, E = 2,040,000, G = 784,000, Fy = 3,515 kg/cm2, Lx = Ly = Lz = 300 cm.
''' </summary>
Public Class CompresionTests

    ''' <summary>Menu item, specification, lengths, grid row, Calcula, then Adelante to the end.</summary>
    Private Shared Function Corre(ByVal ejercicio As String, ByVal esp As String, ByVal renglon As Integer) As frmDatosSeccion
        Menu(Principal(), "Compresión", "IR Compresión Ejercicios", ejercicio)
        Dim f = Abierta(Of frmDatosSeccion)()
        If esp = "AISC" Then f.btnAISC.PerformClick() Else f.btnRCDF.PerformClick()
        f.txtLx.Text = "300" : f.txtLy.Text = "300" : f.txtLz.Text = "300"
        f.btnGuardaDatos.PerformClick()
        ClicRenglon(f.gridTabla, renglon)
        f.btnCalculaResistencia.PerformClick()
        Dim adelante = If(esp = "AISC", Abierta(Of frmCompresionAISC)().btnAdelante, Abierta(Of frmCompresionNTC)().btnAdelante)
        For i = 1 To 20
            If f.txtRc.Visible Then Exit For
            adelante.PerformClick()
        Next
        Return f
    End Function

    <Fact>
    Sub CompactaAISC()
        ' IR 152 x 22.3: A 28.581, ry 3.683. Fe = pi2 E / (300/3.683)^2 = 3,034.5 (Fez 4,934 is higher),
        ' Fy/Fe = 1.158, Fcr = 0.658^1.158 x 3,515 = 2,164.6; Rc = 0.9 x 2,164.6 x 28.581 = 55,679 kg.
        Dim f = Corre("IR Compacta", "AISC", 0)
        Assert.Equal("55.68", f.txtRc.Text)
        Assert.Equal("545.99", f.txtRcInt.Text)
    End Sub

    <Fact>
    Sub CompactaNTC()
        ' IR 152 x 22.3: Fex 9,458 (n 2) Xx 0.937; Fey 3,034.5 (n 1.4) Xy 0.5642; Fet 4,934 Xz 0.708.
        ' Fn = 0.5642 x 3,515 = 1,983.1; Rc = 0.9 x 1,983.1 x 28.581 = 51,011 kg.
        Dim f = Corre("IR Compacta", "RCDF", 0)
        Assert.Equal("51.01", f.txtRc.Text)
        Assert.Equal("500.22", f.txtRcInt.Text)
    End Sub

    <Fact>
    Sub EsbeltaAISC()
        ' IR 305 x 38.7: A 49.355, h 27.574, tw 0.584, h/tw 47.2, ry 3.835. Fe = 3,290.2, Fcr = 2,247.7.
        ' Web: 47.2 > 35.90 x (3,515/2,247.7)^0.5 = 44.89; Fel = (1.31 x 35.90/47.2)^2 x 3,515 = 3,488.7,
        ' x = (Fel/Fcr)^0.5 = 1.2458, he = 27.574 x (1 - 0.18 x) x = 26.649; Ae = 49.355 - 0.925 x 0.584
        ' = 48.815; Rc = 0.9 x 2,247.7 x 48.815 = 98,747 kg.
        Dim f = Corre("IR Esbelta", "AISC", 5)
        Assert.Equal("98.75", f.txtRc.Text)
        Assert.Equal("968.32", f.txtRcInt.Text)
    End Sub

    <Fact>
    Sub EsbeltaNTC()
        ' IR 305 x 38.7: Xy 0.5892 governs (Fey 3,290.2), Fn = 2,071.2. Web: lambda = 0.53 x 47.2 x
        ' (2,071.2/E)^0.5 = 0.797 > 0.673, rho = (1 - 0.22/0.797)/0.797 = 0.9083, de = 25.045; flange
        ' lambda 0.435, be = b. Ae = 49.355 - 2.529 x 0.584 = 47.878; Rc = 0.9 x 2,071.2 x 47.878 = 89,248 kg.
        Dim f = Corre("IR Esbelta", "RCDF", 5)
        Assert.Equal("89.25", f.txtRc.Text)
        Assert.Equal("875.17", f.txtRcInt.Text)
        Assert.Equal("875.17", Abierta(Of frmCompresionNTC)().txtRcInt.Text)
    End Sub

    <Fact>
    Sub GuardaDatosRehusaUnaLongitudVacia()
        Menu(Principal(), "Compresión", "IR Compresión Ejercicios", "IR Ejercicio Propio")
        Dim f = Abierta(Of frmDatosSeccion)()
        f.btnAISC.PerformClick()
        f.txtLx.Text = "300" : f.txtLz.Text = "300"
        Assert.Equal({"Anota el valor de Ly"}, Mensajes(Sub() f.btnGuardaDatos.PerformClick()))
        Assert.False(f.gridTabla.Enabled)
    End Sub
End Class
