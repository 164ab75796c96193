''' <summary>
''' A slideshow form in which each click of btnImagenes advances one step through steel building
''' photos with captions. The Select on Imagen picks the current step, and each case sets that
''' step's picture and credit and then stores the next step number in Imagen. Photos go into two
''' slots: pbxTexto with its credit in lblImagenFoto, and pbxFoto with its credit in lblImagenFoto2.
''' From step 2 onward the slots alternate, so each click changes one slot and the other photo stays
''' on screen. Form load sets the starting step.
''' </summary>
Public Class frmIniciaFlexoCompresion

    Private Sub btnImagenes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImagenes.Click
        ' Imagen is the step counter. Any value outside 1 to 16 matches no case, so the click does
        ' nothing.
        Select Case Imagen

            Case 1 ' Visibilidad texto
                pbxFoto.Visible = False
                lblFotos1.Visible = True
                lblFotos1.Text = "El diseño de elementos a Flexocompresión está asociado principalmente con los edificios urbanos"
                lblImagenFoto.Visible = True
                pbxTexto.Image = pbxOficinaKorea.Image
                ' Each case must set the next value itself. Without that, the same step would
                ' repeat on every click.
                Imagen = 2

            Case 2
                pbxFoto.Visible = True
                lblFotos1.Visible = True
                ' Slide images are taken from other picture boxes on the form, not loaded from
                ' files.
                pbxFoto.Image = pbxCharlangeBlegica.Image
                ' AutoSize resizes the box to each new image. Photos of different sizes therefore
                ' change the box's size on screen.
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Visible = True
                lblImagenFoto2.Text = "Imagen revista IISI"
                Imagen = 3

            Case 3

                pbxTexto.Image = pbxNY.Image
                lblImagenFoto.Text = "Imagen R.Olvera"
                Imagen = 4

            Case 4

                pbxFoto.Visible = True
                pbxFoto.Image = pbxRestGotemberg.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen revista IISI"
                Imagen = 5

            Case 5

                pbxTexto.Image = pbxEdificioSolana.Image
                lblImagenFoto.Text = "Imagen E.Metálicas de Puebla"
                Imagen = 6

            Case 6

                pbxFoto.Image = pbxEdificioGJarque.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen G.J Ingenieros"
                Imagen = 7

            Case 7

                ' lblFotos1 is only rewritten at steps 7, 14 and 16, where a new building category
                ' begins. The steps between them keep the previous text.
                lblFotos1.Text = "Ya se están construyendo casa de pura estructura metálica"
                pbxTexto.Image = pbxCasaMiller.Image
                lblImagenFoto.Text = "Imagen revista IISI"
                Imagen = 8

            Case 8

                pbxFoto.Image = pbxCasaTepoztlan.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen Grupo Arquitectura"
                Imagen = 9

            Case 9

                pbxTexto.Image = pbxCasa2.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto.Text = "Imagen Grupo Arquitectura"
                Imagen = 10

            Case 10

                pbxFoto.Visible = True
                pbxFoto.Image = pbxCasaEncinos.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen Grupo Arquitectura"
                Imagen = 11

            Case 11
                pbxTexto.Image = pbxCasaHidalga.Image
                ' Here the counter is set before the caption. This order has no effect, since
                ' nothing reads Imagen until the next click.
                Imagen = 12
                lblImagenFoto.Text = "Imagen Grupo Arquitectura"

            Case 12
                pbxFoto.Image = pbxCasaHP.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen Grupo Arquitectura"
                Imagen = 13

            Case 13

                pbxTexto.Image = pbxAlberca.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto.Text = "Imagen Grupo Arquitectura"
                Imagen = 14


            Case 14

                lblFotos1.Text = "Otras grandes construcciones son las de naves industriales"
                pbxFoto.Image = pbxNaveSolana.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen E.Metálicas de Puebla"
                Imagen = 15


            Case 15

                pbxTexto.Image = pbxNaveFabre.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto.Text = "Imagen Grupo FABRE"
                Imagen = 16


            Case 16


                lblFotos1.Text = "También se usa mucho el acero en Estacionamientos"
                pbxFoto.Image = pbxTena.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize
                lblImagenFoto2.Text = "Imagen Ing. Roberto Salas"
                ' The last step leaves Imagen unchanged and hides the button instead, so the
                ' slideshow stops at step 16.
                btnImagenes.Visible = False


        End Select
    End Sub

    Private Sub frmIniciaFlexoCompresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sequence starts at step 2, which is the first case to make pbxFoto visible.
        Imagen = 2
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        ' Closing the form ends the slideshow. A new instance starts again at step 2 when its Load
        ' runs.
        Me.Close()
    End Sub

End Class
