<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class InicioTests

    <Fact>
    Sub ElProgramaAbreLaVentanaPrincipalConSuMenu()
        Dim inicio = Principal()
        Assert.Equal("Ayudas de Diseño de Elementos de Acero, Versión Estudiantil", inicio.Text)
        ' Item captions are trimmed before comparing, so padding around a caption does not fail
        ' the check; Contains below only needs each expected caption present, in any order, among
        ' possibly more items.
        Dim menus = inicio.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text.Trim()).ToList()
        For Each esperado In {"Tensión", "Compresión", "Flexión", "Cortante", "FlexoCompresión", "Información General"}
            Assert.Contains(esperado, menus)
        Next
    End Sub

    ''' <summary>Each profile button shows its steels; a one-steel profile hides the second column and the next two-steel profile shows it again.</summary>
    <Fact>
    Sub CadaPerfilMuestraSusAceros()
        Menu(Principal(), "Tipos de Perfiles y Aceros")
        Dim aceros = Abierta(Of frmAceros)()
        ' Each case holds the button name, first steel, Fy, Fu and second steel, where Nothing
        ' means the profile has a single steel and the second box must be hidden.
        For Each caso In {({"btnIS", "A-36", "2,530 kg/cm2", "4,080 kg/cm2", Nothing}),
                          ({"btnIR", "A-572 Gr-50", "3,515 kg/cm2", "4,570 kg/cm2", "A-992"}),
                          ({"btnOS", "A-36", "2,530 kg/cm2", "4,080 kg/cm2", Nothing}),
                          ({"btnLI", "A-36", "2,530 kg/cm2", "4,080 kg/cm2", "A-529 Gr-50"}),
                          ({"btnOR", "A-500", "3,235 kg/cm2", "4,360 kg/cm2", "A-501"})}
            CType(aceros.Controls.Find(caso(0), True)(0), Button).PerformClick()
            Assert.Equal(caso(1), aceros.txtAcero1.Text)
            Assert.Equal(caso(2), aceros.txtFy1.Text)
            Assert.Equal(caso(3), aceros.txtFu1.Text)
            Assert.Equal(caso(4) IsNot Nothing, aceros.txtAcero2.Visible)
            If caso(4) IsNot Nothing Then Assert.Equal(caso(4), aceros.txtAcero2.Text)
        Next
    End Sub

    <Theory>
    <InlineData("Responsabilidad", "responsabilidad")>
    <InlineData("Especificaciones", "AISC 2016")>
    <InlineData("Soporte", "www.desarrollador.example")>
    <InlineData("Actualizaciones", "nuevas versiones")>
    Sub LaInformacionGeneralAbreYCierra(ByVal titulo As String, ByVal parte As String)
        Menu(Principal(), "Información General", titulo)
        ' The form opened by the menu item is taken as the last entry of OpenForms, so this relies
        ' on the menu opening exactly one new form.
        Dim forma = Application.OpenForms.Cast(Of Form).Last()
        Assert.Equal(titulo, forma.Text)
        ' Find with searchAll False looks only at the form's direct child controls.
        Assert.Contains(parte, forma.Controls.Find("lblTexto", False)(0).Text)
        CType(forma.Controls.Find("btnCerrar", False)(0), Button).PerformClick()
        ' Pressing btnCerrar has to dispose the form, not merely hide it.
        Assert.True(forma.IsDisposed)
    End Sub
End Class
