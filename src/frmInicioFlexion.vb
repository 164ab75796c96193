''' <summary>
''' A step-by-step image sequence about members that work in bending: each click on the next-image
''' button runs the case for the current value of Paso, then advances Paso by one. Each case copies
''' images from other picture boxes into two display frames, pbxCuadro1 and pbxCuadro2, and updates
''' the caption and credit logos. The frames mostly alternate, so the previous image stays beside
''' the new one. The Load handler sets the opening caption, hides the first credit, and sets Paso to
''' 1 before any click. After the last step the advance button hides itself, and the exit button
''' closes the form.
''' </summary>
Public Class frmInicioFlexion

    Private Sub btnSteImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSteImagen.Click

        ' Each case applies only that step's changes and sets Paso to the next step. There is no
        ' Case Else, so a Paso outside 1 to 19 matches no case and the click changes nothing.
        Select Case Paso
            '--------PASO 1--------
            Case 1
                pbxCuadro2.Visible = True
                pbxCuadro2.Image = pbxEstacionamiento.Image
                Paso = 2
                '--------PASO 2--------
            Case 2
                lblFotos1.Text = "Los pisos en la mayoría de los edificios, son losas de concreto coladas sobre una lámina acanalada apoyada sobre el patín superior de la viga. En el patín inferior se apoyan los plafones o techos, los cuales dejan escondidas las vigas y no se ven a simple vista."
                ' The first credit label and logo were hidden in Load. They become visible here,
                ' and no later step hides them again.
                LabelCortesia1.Visible = True
                pbxLogo1.Visible = True
                pbxCuadro1.Image = pbxLosacero.Image
                ' The logo is assigned in the same click that makes the box visible, so the image
                ' preset in Load is replaced before it can be seen.
                pbxLogo1.Image = pbxLogoAlonso.Image
                Paso = 3
                '--------PASO 3--------
            Case 3
                ' The second credit label and logo are switched on at step 3. After that, later
                ' steps only change the images these controls show.
                lblCortesia2.Visible = True
                pbxLogo2.Visible = True
                pbxLogo2.Image = pbxLogoGrupoArquitectura.Image
                pbxCuadro2.Image = pbxSala.Image
                Paso = 4
                '--------PASO 4--------
            Case 4
                lblFotos1.Text = "En bodegas y naves industriales se utilizan como vigas de marcos rígidos que reciben los largueros que soportan el techo"
                pbxCuadro1.Image = pbxBodega.Image
                ' From this point each step changes one frame and its matching logo, and sometimes
                ' the caption. The other frame keeps the image it already had.
                pbxLogo1.Image = pbxSolana.Image
                Paso = 5
                '--------PASO 5--------
            Case 5
                pbxLogo2.Image = pbxLogoFESA.Image
                pbxCuadro2.Image = pbxNaveIndustrial.Image
                Paso = 6
                '--------PASO 6--------
            Case 6
                lblFotos1.Text = "En naves industriales se utilizan como trabes carril para soportar grúas viajeras de gran capacidad de carga"
                pbxCuadro1.Image = pbxGrua1.Image
                pbxLogo1.Image = pbxLogoGerdau.Image
                Paso = 7
                '--------PASO 7--------
            Case 7
                lblFotos1.Text = "Se usan también como viga soporte de polipastos o grúas viajeras de baja carga"
                pbxCuadro2.Image = pbxGrua2.Image
                pbxLogo2.Image = pbxSolana.Image
                Paso = 8
                '--------PASO 8--------
            Case 8
                lblFotos1.Text = "Otro uso muy importante es como trabes de puentes"
                pbxCuadro1.Image = pbxPuenteRicardo.Image
                pbxLogo1.Image = pbxlogoMucar.Image
                Paso = 9
                '--------PASO 9--------
            Case 9
                pbxCuadro2.Image = pbxPuentePoetas.Image
                pbxLogo2.Image = pbxlogoMucar.Image
                Paso = 10
                '--------PASO 10--------
            Case 10
                lblFotos1.Text = "En México ya se construyen casas con Estructura de Acero, uno de los mejores despachos de Arquitectos que proyectan este tipo de casas es grupoarquitectura que nos proporcionaron imágenes de varios de sus proyectos"
                pbxLogo1.Image = pbxLogoGrupoArquitectura.Image
                pbxCuadro1.Image = pbxImagen81.Image
                Paso = 11
                '--------PASO 11--------
            Case 11
                lblFotos1.Text = "CASA EL SERENO"
                pbxCuadro2.Image = pbxImagen82.Image
                pbxLogo2.Image = pbxLogoGrupoArquitectura.Image
                Paso = 12
                '--------PASO 12--------
            Case 12
                ' Steps 12 to 19 change only captions and frame images. Both logos stay on the
                ' images set in steps 10 and 11.
                lblFotos1.Text = "RANCHO EN VALLE DE BRAVO"
                pbxCuadro1.Image = pbxImagen91.Image
                Paso = 13
                '--------PASO 13--------
            Case 13
                pbxCuadro2.Image = pbxImagen93.Image
                Paso = 14
                '--------PASO 14--------
            Case 14
                lblFotos1.Text = "CASA EN LOS ENCINOS"
                pbxCuadro1.Image = pbxImagen101.Image
                Paso = 15
                '--------PASO 15--------
            Case 15
                pbxCuadro2.Image = pbxImagen102.Image
                Paso = 16
                '--------PASO 16--------
            Case 16
                lblFotos1.Text = "CASA IZAR"
                pbxCuadro1.Image = pbxImagen111.Image
                Paso = 17
                '--------PASO 17--------
            Case 17
                pbxCuadro2.Image = pbxImagen112.Image
                Paso = 18
                '--------PASO 18--------
            Case 18
                lblFotos1.Text = "CASA M + O"
                pbxCuadro1.Image = pbxImagen121.Image
                Paso = 19
                '--------PASO 19--------
            Case 19
                pbxCuadro2.Image = pbxImagen122.Image
                ' The final step does not advance Paso. It hides the button instead, so no more
                ' clicks can arrive while this form instance is open.
                btnSteImagen.Visible = False

        End Select

    End Sub

    Private Sub frmInicioFlexion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblFotos1.Visible = True
        ' This caption appears before the first click. Step 2 replaces it.
        lblFotos1.Text = "Los elementos que trabajan a flexión son los que soportan los techos de las construcciones y los pisos en edificios y centros comerciales; a estos elementos se les denomina vigas o trabes y se caracterizan, porque la dimensión longitudinal es varias veces mayor, que las otras dos dimensiones de su sección transversal."
        LabelCortesia1.Visible = False
        pbxLogo1.Visible = False
        pbxLogo1.Image = pbxLogoGerdau.Image
        ' Paso is reset here, so a newly loaded instance of the form always starts the sequence at
        ' step 1.
        Paso = 1
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        ' Closing the form is the only exit, and it can be used at any step.
        Me.Close()
    End Sub
End Class
