''' <summary>
''' Main menu form that opens the program's other windows: introductions and theory screens for each
''' type of load, the steels and sections catalogue, information screens, and data-entry forms for
''' either a worked example or the user's own exercise. Exercise handlers create the target form,
''' write shared values such as Fuerza, Datos, Forma, Donde, Conector and Analisis, then set which
''' example picture the form's pbxEjemplo shows or hide it, and only then call Show. Show is
''' modeless and each click assigns a new instance to the same variable, so repeated clicks open
''' more windows while the variable keeps only the newest one. Two link labels hand web addresses to
''' the shell to open.
''' </summary>
Public Class frmInicio
    ''' <summary>
    ''' Holds the most recently opened catalogue window; each click of the profiles and steels menu
    ''' item replaces it with a new instance.
    ''' </summary>
    Public FormaAceros As frmAceros
    ''' <summary>
    ''' Set both by mnuCargaAxial_Click and by mnuIntroduccionTension_Click, so it refers to
    ''' whichever of them ran last.
    ''' </summary>
    Public FormaIntroduccionTension As IntroduccionTension
    Private Sub mnuTiposDePerfilesYAceros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTiposDePerfilesYAceros.Click

        ' A new window is created on every click, so earlier catalogue windows stay open alongside
        ' it.
        FormaAceros = New frmAceros
        FormaAceros.Show()


    End Sub


    Private Sub mnu3PLCortante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRCortante.Click

    End Sub

    Private Sub mnuIRFlexoCompresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRFlexoCompresion.Click

    End Sub


    Private Sub mnuIntroduccionCompresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntroduccionCompresion.Click

        FormaIntroduccionCompresion = New frmIntroduccionCompresion
        FormaIntroduccionCompresion.Show()

    End Sub


    Private Sub mnuIntroduccionFlexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntroduccionFlexion.Click

        FormaInicioFlexion = New frmInicioFlexion
        FormaInicioFlexion.Show()


    End Sub

    Private Sub mnuTeoriaFlexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeoriaFlexion.Click

        FormaIntroduccionFlexion = New frmIntroduccionFlexion
        FormaIntroduccionFlexion.Show()


    End Sub

    Private Sub mnuIntroduccionTension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FormaIntroduccionTension = New IntroduccionTension
        FormaIntroduccionTension.Show()

    End Sub


    Private Sub mnuIntroduccionFlexocompresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntroduccionFlexocompresion.Click

        FormaIntroduccionFlexocompresion = New frmIntroduccionFlexocompresion
        FormaIntroduccionFlexocompresion.Show()


    End Sub

    Private Sub mnuResponsabilidad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResponsabilidad.Click
        FormaREsponsabilidad = New frmResponsabilidad
        FormaREsponsabilidad.Show()
    End Sub

    Private Sub mnuSoporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSoporte.Click
        FormaSoporte = New frmSoporte
        FormaSoporte.Show()
    End Sub

    Private Sub mnuActualizaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActualizaciones.Click
        FormaActualizaciones = New frmActualizaciones
        FormaActualizaciones.Show()
    End Sub

    Private Sub EspecificacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EspecificacionesToolStripMenuItem.Click
        FormaEspecificaciones = New frmEspecificaciones
        FormaEspecificaciones.Show()
    End Sub
    Private Sub LinkObdaLia_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkObdaLia.LinkClicked

        ' Any exception from VisitLink, including a failed shell launch of the address, is caught
        ' here and reported in a message box instead of escaping the event handler.
        Try

            VisitLink()

        Catch ex As Exception
            MessageBox.Show("Inaccesible la liga que ha sido abierta")
        End Try
    End Sub
    Sub VisitLink()

        ' The link is marked visited before the launch, so its colour changes even when
        ' Process.Start then throws.
        LinkObdaLia.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.patrocinador.example")

    End Sub

    Private Sub LinkOblaZa_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkOblaZa.LinkClicked
        ' The address goes straight to Process.Start here, without the Try block that
        ' LinkObdaLia_LinkClicked puts around its launch.
        System.Diagnostics.Process.Start("http://www.desarrollador.example")

    End Sub

    Private Sub TensiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub DondeAdquirirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CompresiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FlexiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CortanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FlexoCompresiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mnuIRAlmaAtornillada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRAlmaAtornillada.Click
        ' The form is constructed before the shared values are written, so only code that runs
        ' after this assignment, such as the form's Load event raised by Show, sees Fuerza, Donde
        ' and Conector for this case.
        FormaDatosIRTension = New frmDatosIRTension
        Fuerza = "Tension"
        Donde = "Alma"
        Conector = "Tornillo"
        ' The example picture is copied from one of the form's own picture boxes; the web-bolted
        ' case uses pbxIRAlma.
        FormaDatosIRTension.pbxEjemplo.Image = FormaDatosIRTension.pbxIRAlma.Image
        FormaDatosIRTension.Show()

    End Sub

    Private Sub mnuIRPatínAtornillado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRPatínAtornillado.Click
        ' Same sequence as the web-bolted case, with Donde set to "Patin" and the flange picture.
        FormaDatosIRTension = New frmDatosIRTension
        Fuerza = "Tension"
        Donde = "Patin"
        Conector = "Tornillo"
        FormaDatosIRTension.pbxEjemplo.Image = FormaDatosIRTension.pbxIRPatin.Image
        FormaDatosIRTension.Show()
    End Sub

    Private Sub mnuIRTodoAtornillado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRTodoAtornillado.Click
        FormaDatosIRTension = New frmDatosIRTension
        Fuerza = "Tension"
        Donde = "Todo"
        Conector = "Tornillo"
        FormaDatosIRTension.pbxEjemplo.Image = FormaDatosIRTension.pbxIRTodo.Image
        FormaDatosIRTension.Show()
    End Sub

    Private Sub mnuLICompresión_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Tipo1CompactaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTipo1Compacta.Click
        ' Datos is reset to False before each exercise form opens, and Fuerza chooses the load
        ' case; here it is "Flexion" for the compact section example.
        Datos = False
        Fuerza = "Flexion"
        FormaDatosIRFlexion = New frmDatosIRFlexion
        FormaDatosIRFlexion.pbxEjemplo.Image = FormaDatosIRFlexion.pbxEjemploCompacto.Image
        FormaDatosIRFlexion.Show()
    End Sub

    Private Sub Tipo3NoCompactaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tipo3Esbelta.Click
        ' Differs from the compact case only in the picture copied into pbxEjemplo,
        ' pbxEjemploNoCompacto.
        Datos = False
        Fuerza = "Flexion"
        FormaDatosIRFlexion = New frmDatosIRFlexion
        FormaDatosIRFlexion.pbxEjemplo.Image = FormaDatosIRFlexion.pbxEjemploNoCompacto.Image
        FormaDatosIRFlexion.Show()
    End Sub

    Private Sub mnuNoEsbelta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRCompacta.Click
        ' Compression exercises for IR sections share frmDatosSeccion; the compact and slender
        ' entries differ only in the example picture.
        Datos = False
        Fuerza = "Compresion"
        FormaSeccion = New frmDatosSeccion
        FormaSeccion.pbxEjemplo.Image = FormaSeccion.pbxEjemploCompacta.Image
        FormaSeccion.Show()
    End Sub

    Private Sub mnuEsbelta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIREsbelta.Click
        ' Slender-section variant: same shared values, picture taken from pbxEjemploEsbelta.
        Datos = False
        Fuerza = "Compresion"
        FormaSeccion = New frmDatosSeccion
        FormaSeccion.pbxEjemplo.Image = FormaSeccion.pbxEjemploEsbelta.Image
        FormaSeccion.Show()
    End Sub

    Private Sub mnuLI76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLI76.Click
        ' LI compression exercises use frmDatosLICompresion; this entry and mnuLI127_Click differ
        ' only in which example picture is shown.
        Datos = False
        Fuerza = "Compresion"
        FormaDatosLICompresion = New frmDatosLICompresion
        FormaDatosLICompresion.pbxEjemplo.Image = FormaDatosLICompresion.pbxEjemploLI76.Image
        FormaDatosLICompresion.Show()
    End Sub

    Private Sub mnuLI127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLI127.Click
        Datos = False
        Fuerza = "Compresion"
        FormaDatosLICompresion = New frmDatosLICompresion
        FormaDatosLICompresion.pbxEjemplo.Image = FormaDatosLICompresion.pbxEjemploLI127.Image
        FormaDatosLICompresion.Show()
    End Sub

    Private Sub mnuIRPropio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRPropio.Click
        ' For the user's own exercise no example picture applies, so pbxEjemplo is hidden rather
        ' than given an image.
        Datos = False
        Fuerza = "Compresion"
        FormaSeccion = New frmDatosSeccion
        FormaSeccion.pbxEjemplo.Visible = False
        FormaSeccion.Show()
    End Sub


    Private Sub mnuLIPropio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLIPropio.Click
        ' Own LI compression exercise: the same form as the LI examples, with its example picture
        ' hidden.
        Datos = False
        Fuerza = "Compresion"
        FormaDatosLICompresion = New frmDatosLICompresion
        FormaDatosLICompresion.pbxEjemplo.Visible = False
        FormaDatosLICompresion.Show()
    End Sub

    Private Sub mnuIRCortanteEjercicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRCortanteEjercicio.Click
        ' Shear exercises also set Forma, which tells "IR" apart from "3PL"; this handler leaves
        ' pbxEjemplo as the form has it.
        Datos = False
        Fuerza = "Cortante"
        Forma = "IR"
        FormaDatosIRCortante = New frmDatosIRCortante
        FormaDatosIRCortante.Show()
    End Sub

    Private Sub mnu3PLCortanteEjercicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3PLCortanteEjercicio.Click
        ' Same pattern as the IR shear example, but with Forma "3PL" and the frmDatos3PLCortante
        ' form.
        Datos = False
        Fuerza = "Cortante"
        Forma = "3PL"
        FormaDatos3PLCortante = New frmDatos3PLCortante
        FormaDatos3PLCortante.Show()
    End Sub

    Private Sub mnuIRAlmaSoldada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIRAlmaSoldada.Click
        ' The only welded tension case: Donde "Alma" as in the bolted web case, but Conector
        ' "Soldadura" and the pbxIRSoldada picture.
        FormaDatosIRTension = New frmDatosIRTension
        Fuerza = "Tension"
        Donde = "Alma"
        Conector = "Soldadura"
        FormaDatosIRTension.pbxEjemplo.Image = FormaDatosIRTension.pbxIRSoldada.Image
        FormaDatosIRTension.Show()
    End Sub

    Private Sub IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem.Click
        ' Flexocompression sets Analisis as well as Fuerza and Forma; "Segundo" selects
        ' second-order analysis and pairs with pbxEjemploSegundo.
        FormaDatosIRFlexoCompresion = New frmDatosIRFlexoCompresion
        Fuerza = "Flexocompresion"
        Datos = False
        Forma = "IR"
        Analisis = "Segundo"
        FormaDatosIRFlexoCompresion.pbxEjemplo.Image = FormaDatosIRFlexoCompresion.pbxEjemploSegundo.Image
        FormaDatosIRFlexoCompresion.Show()
    End Sub

    Private Sub IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem.Click
        ' First-order counterpart: Analisis "Primero" with the pbxEjemploPrimero picture; every
        ' other shared value matches the second-order entry.
        FormaDatosIRFlexoCompresion = New frmDatosIRFlexoCompresion
        Fuerza = "Flexocompresion"
        Datos = False
        Forma = "IR"
        Analisis = "Primero"
        FormaDatosIRFlexoCompresion.pbxEjemplo.Image = FormaDatosIRFlexoCompresion.pbxEjemploPrimero.Image

        FormaDatosIRFlexoCompresion.Show()
    End Sub

    Private Sub mnuTeoriaTension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeoriaTension.Click
        FormaTeoriaTension = New frmTensionTeoria

        FormaTeoriaTension.Show()
    End Sub

    Private Sub mnuTeoriaCortante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeoriaCortanteNTC.Click
        FormaIntroduccionCortante = New frmIntroduccionCortante
        FormaIntroduccionCortante.Show()
    End Sub

    Private Sub IntroducciónFlexocompresiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormaIniciaFlexocompresion = New frmIniciaFlexoCompresion
        FormaIniciaFlexocompresion.Show()
    End Sub

    Private Sub mnuCargaAxial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCargaAxial.Click
        ' Opens the same tension introduction window as mnuIntroduccionTension_Click, through the
        ' same field FormaIntroduccionTension.
        FormaIntroduccionTension = New IntroduccionTension
        FormaIntroduccionTension.Show()
    End Sub

    Private Sub IntroducciónFlexocompresiónToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroducciónFlexocompresiónToolStripMenuItem.Click
        ' The Handles clause for IntroducciónFlexocompresiónToolStripMenuItem is on this method;
        ' its body matches IntroducciónFlexocompresiónToolStripMenuItem_Click.
        FormaIniciaFlexocompresion = New frmIniciaFlexoCompresion
        FormaIniciaFlexocompresion.Show()
    End Sub

    Private Sub mnuEjercicioPropioFlexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEjercicioPropioFlexion.Click
        ' Own bending exercise: the same form as the compact and slender bending examples, with
        ' the picture hidden.
        Datos = False
        Fuerza = "Flexion"
        FormaDatosIRFlexion = New frmDatosIRFlexion
        FormaDatosIRFlexion.pbxEjemplo.Visible = False
        FormaDatosIRFlexion.Show()
    End Sub

    Private Sub mnuIREjercicioPropio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIREjercicioPropio.Click
        ' Own IR shear exercise: the same values as the IR shear example, but pbxEjemplo is
        ' hidden.
        Datos = False
        Fuerza = "Cortante"
        Forma = "IR"
        FormaDatosIRCortante = New frmDatosIRCortante
        FormaDatosIRCortante.pbxEjemplo.Visible = False
        FormaDatosIRCortante.Show()
    End Sub

    Private Sub mnuPLEjercicioPropio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPLEjercicioPropio.Click
        ' Own three-plate shear exercise: Forma "3PL", picture hidden.
        Datos = False
        Fuerza = "Cortante"
        Forma = "3PL"
        FormaDatos3PLCortante = New frmDatos3PLCortante
        FormaDatos3PLCortante.pbxEjemplo.Visible = False
        FormaDatos3PLCortante.Show()
    End Sub

    Private Sub mnuTeoríaCortanteAISC2016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeoríaCortanteAISC2016.Click
        ' Opens the second shear theory window, kept in its own field, separate from the one
        ' opened by mnuTeoriaCortante_Click.
        FormaIntroduccionCortanteAISC = New TeoriaCortanteAISC2016
        FormaIntroduccionCortanteAISC.Show()
    End Sub
End Class
