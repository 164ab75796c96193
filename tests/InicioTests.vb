<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class InicioTests

    <Fact>
    Sub ElProgramaAbreLaVentanaPrincipalConSuMenu()
        Dim inicio = Principal()
        Assert.Equal("Ayudas de Diseño de Elementos de Acero, Versión Estudiantil", inicio.Text)
        Dim menus = inicio.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text.Trim()).ToList()
        For Each esperado In {"Tensión", "Compresión", "Flexión", "Cortante", "FlexoCompresión", "Información General"}
            Assert.Contains(esperado, menus)
        Next
    End Sub
End Class
