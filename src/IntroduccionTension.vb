''' <summary>
''' Runs a click-through slideshow of steel-structure photos with Spanish captions and photo
''' credits. Load shows the first caption and sets the shared Paso counter to 1. Each btnAdelante
''' click reads Paso, copies the next picture from a hidden picture box into pbxFoto, updates both
''' labels and sets Paso to the following step. The counter advances by exactly one per click until
''' the final click closes the form, and btnSalir closes it at any step.
''' </summary>
Public Class IntroduccionTension

    Private Sub btnAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdelante.Click

        ' Paso names the slide to show on this click, not the one on screen. A value outside 1 to
        ' 13 matches no case, so the click does nothing.
        Select Case Paso

            Case 1
                pbxFoto.Image = Me.pbxTexto2.Image
                lblTextoImagen.Text = "Y este otro construido en el siglo XX"
                Paso = 2

            Case 2
                ' Load never sets Visible on lblImagenFoto, so this is where this code first turns
                ' the credit label on. Later steps only change the text.
                lblTextoImagen.Visible = True
                lblImagenFoto.Visible = True

                pbxFoto.Image = Me.pbxPuenteCarlos.Image
                lblTextoImagen.Text = "Las elementos de las armaduras de puentes, trabajan a Tensión y Compresión"
                lblImagenFoto.Text = "Imagen Pedro Ramírez Soto"
                Paso = 3

            Case 3
                pbxFoto.Image = Me.pbxColgante.Image
                lblTextoImagen.Text = "Los tensores más utilizados, son los cables que soportan puentes colgantes"
                lblImagenFoto.Text = "Imagen revista IIS"
                Paso = 4

            Case 4
                pbxFoto.Image = Me.pbxKansai.Image
                lblTextoImagen.Text = "Otras estructuras son las armaduras espaciales usadas en cubiertas de Aeropuertos  "
                lblImagenFoto.Text = "Fotografía John Linden Libro Eco-Tech"
                Paso = 5

            Case 5
                pbxFoto.Image = Me.pbxStansted.Image
                lblTextoImagen.Text = "También existen Estructuras Arboladas que son muy económicas y funcionales"
                lblImagenFoto.Text = "Fotografía John Linden Libro Eco-Tech"
                Paso = 6

            Case 6
                pbxFoto.Image = Me.pbxStutgart.Image
                lblTextoImagen.Text = "estas estructuras son muy utilizadas sobre todo por los espacios libres que permiten"
                lblImagenFoto.Text = "Fotografía John Linden Libro Eco-Tech"
                Paso = 7

            Case 7
                pbxFoto.Image = Me.pbxAutobus.Image
                lblTextoImagen.Text = "También se construyen cubiertas colgantes en terminales de pasajeros"
                lblImagenFoto.Text = "Imagen revista IIS"
                Paso = 8

            Case 8
                pbxFoto.Image = Me.pbxBaseball.Image
                lblTextoImagen.Text = "y en cubiertas de Estadios junto con otros elementos estructurales"
                lblImagenFoto.Text = "Imagen revista IIS"
                Paso = 9

            Case 9
                pbxFoto.Image = Me.pbxTransparente.Image
                lblTextoImagen.Text = "En muchas ciudades se utilizan las estructuras como fachadas transparentes"
                lblImagenFoto.Text = "Imagen revista IIS"
                Paso = 10

            Case 10
                pbxFoto.Image = Me.pbxTeatro.Image
                lblTextoImagen.Text = "En las estructuras de acero la creatividad es el punto clave"
                lblImagenFoto.Text = "Imagen revista IIS"
                Paso = 11

            Case 11
                pbxFoto.Image = Me.pbxUltimo.Image
                ' The last photo is shown with no caption. Step 12 turns the caption back on.
                lblTextoImagen.Visible = False

                lblImagenFoto.Text = "Imagen revista IIS"
                Paso = 12

            Case 12
                ' The image and credit are left as they are, and only the closing caption is added
                ' over the last photo.
                lblTextoImagen.Visible = True
                lblTextoImagen.Text = "Al usar esta Guía verás que es muy fácil diseñar con acero"
                Paso = 13

            Case 13
                ' The thirteenth click ends the tour by closing the form.
                btnAdelante.Visible = False
                Me.Close()

        End Select
    End Sub

    Private Sub IntroduccionTension_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.pbxFoto.Visible = True
        lblTextoImagen.Text = "Las Estructuras de acero se han utilizado desde hace siglos, como este puente de 1779"
        lblTextoImagen.Visible = True
        lblImagenFoto.Text = "Imagen revista IIS"
        ' Load must reset Paso to 1 so that the first click moves from the opening slide to step
        ' 1's content.
        Paso = 1
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        ' Closes the form at any step without walking through the remaining slides.
        Me.Close()
    End Sub
End Class
