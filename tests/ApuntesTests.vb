''' <summary>
''' Each notes form opens from its menu item and its button steps through every page, the last
''' click ending the walk (the button hides or the form closes).
''' </summary>
Public Class ApuntesTests

    ''' <summary>
    ''' Each row gives the menu captions (an empty second one means a top-level item), the form
    ''' type, its page button and the clicks that end the walk, for example 2 for frmTensionTeoria.
    ''' </summary>
    <Theory>
    <InlineData("Introducción Carga Axial", "", GetType(IntroduccionTension), "btnAdelante", 13)>
    <InlineData("Tensión", "Apuntes Teoría Tensión", GetType(frmTensionTeoria), "btnSiguiente", 2)>
    <InlineData("Flexión", "Introducción Flexión", GetType(frmInicioFlexion), "btnSteImagen", 19)>
    <InlineData("Flexión", "Apuntes Teoría Flexión", GetType(frmIntroduccionFlexion), "btnSiguiente", 14)>
    <InlineData("Cortante", "Apuntes Teoría Cortante AISC 2016", GetType(TeoriaCortanteAISC2016), "btnSiguiente", 4)>
    <InlineData("Cortante", "Apuntes Teoría Cortante NTC 2004", GetType(frmIntroduccionCortante), "btnSiguiente", 3)>
    <InlineData("FlexoCompresión", "Introducción Flexocompresión", GetType(frmIniciaFlexoCompresion), "btnImagenes", 15)>
    <InlineData("FlexoCompresión", "Apuntes Teoría Flexocompresión", GetType(frmIntroduccionFlexocompresion), "btnSiguiente", 15)>
    Sub LasPaginasLleganAlFinal(ByVal menu1 As String, ByVal menu2 As String, ByVal tipo As Type, ByVal boton As String, ByVal paginas As Integer)
        Dim inicio = Principal()
        If menu2 = "" Then Menu(inicio, menu1) Else Menu(inicio, menu1, menu2)
        ' Last takes the newest form of the type if several are open.
        Dim forma = Application.OpenForms.Cast(Of Form).Last(Function(f) f.GetType() Is tipo)
        Dim siguiente = CType(forma.Controls.Find(boton, True)(0), Button)
        For pagina = 1 To paginas
            ' Before every click the button must still show and the form stay open; the message
            ' names the page.
            Assert.True(siguiente.Visible AndAlso Not forma.IsDisposed, "página " & pagina)
            siguiente.PerformClick()
        Next
        ' Either ending passes: the button hidden or the form disposed.
        Assert.True(Not siguiente.Visible OrElse forma.IsDisposed)
    End Sub

    <Fact>
    Sub LosApuntesDeCompresionLleganAlUltimoPaso()
        Menu(Principal(), "Compresión", "Apuntes Teoría Compresión")
        Dim forma = Abierta(Of frmIntroduccionCompresion)()
        For pagina = 1 To 15
            forma.btnTexto.PerformClick()
        Next
        ' Paso is the program's shared step counter, so after 15 btnTexto clicks the module is
        ' checked, not the form.
        Assert.Equal(18, Guia_Estudiantil.ModuloGuiaEstudiantil.Paso)
        Assert.Same(forma.pbxAngulosNTC.Image, forma.pbxImagen.Image)
    End Sub
End Class
