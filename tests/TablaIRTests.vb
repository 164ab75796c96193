''' <summary>
''' Loads the IR profile table through its generated table adapter, then checks the row count and
''' the first profile's stored dimensions.
''' </summary>
Public Class TablaIRTests

    <Fact>
    Sub FillCargaLosPerfilesYVaciaLaTablaAntes()
        Dim datos As New IRDataSet4
        Dim adaptador As New IRDataSet4TableAdapters.IRTableAdapter With {.ClearBeforeFill = True}
        Dim cargados = adaptador.Fill(datos.IR)
        Assert.True(cargados >= 12)
        ' With ClearBeforeFill set, a second Fill replaces the rows instead of appending them, so
        ' it returns the same count.
        Assert.Equal(cargados, adaptador.Fill(datos.IR))
        Assert.Equal(cargados, datos.IR.Rows.Count)
        Dim perfil = datos.IR.Rows(0)
        Assert.Equal("IR 152 x 22.3", perfil("Nombre"))
        ' Area = 2 bf tf + (d - 2 tf) tw, within the fillets' share
        Dim area = 2 * perfil("bf cm") * perfil("tf cm") + (perfil("d cm") - 2 * perfil("tf cm")) * perfil("tw cm")
        Assert.InRange(CDbl(perfil("Area cm2") / area), 1.0, 1.08)
    End Sub
End Class
