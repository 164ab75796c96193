''' <summary>
''' Shows a fixed sequence of 15 images, one per click of btnSiguiente, by copying each image from a
''' source picture box into one of two display boxes. Odd steps fill pbxFoto and even steps fill
''' pbxTexto, so each box keeps its picture until it is overwritten two clicks later. Paso carries
''' the position between clicks. Load sets it to 1, and the last step hides the button.
''' </summary>
Public Class frmIntroduccionFlexocompresion
    ''' <summary>
    ''' Holds the step that the next click will show, from 1 to 15; Case 15 does not advance it.
    ''' </summary>
    Dim Paso As Integer
    Dim Imagen As Integer

    ''' <summary>
    ''' Runs the Case for the current Paso, then stores the next step. After click 2, for example,
    ''' pbxFoto holds step 1's image and pbxTexto holds step 2's.
    ''' </summary>
    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click
        Select Case Paso
            Case 1
                ' Once shown here, pbxFoto stays visible, so later odd steps only need to swap its
                ' Image.
                pbxFoto.Visible = True
                pbxFoto.Image = pbxPalabraDiseño.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 2
            Case 2
                pbxTexto.Image = pbxTextMetodosAnalisis.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 3
            Case 3
                pbxFoto.Visible = True
                pbxFoto.Image = pbxTextoResistenciasRequeridas.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 4
            Case 4
                pbxTexto.Visible = True
                pbxTexto.Image = pbxSegundoOrdenAISC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 5
            Case 5
                pbxFoto.Image = pbxTextoSegundoOrdenNTC.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 6
            Case 6
                pbxTexto.Visible = True
                pbxTexto.Image = pbxPrimerOrdenAISC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 7
            Case 7
                pbxFoto.Image = pbxTexto4PDeltaGrandeAISC.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 8
            Case 8
                pbxTexto.Image = pbxTexto2PDeltaChicaAISC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 9
            Case 9
                pbxFoto.Image = pbxMomentosAmplificadosAISC.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 10

            Case 10
                pbxTexto.Image = pbxSumaInteraccionAISC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 11

            Case 11

                pbxFoto.Image = pbxPrimerOrdenNTC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize
                Paso = 12

            Case 12
                pbxTexto.Image = pbxTextoIesB2NTC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 13

            Case 13
                pbxFoto.Image = pbxTextoB1NTC.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 14

            Case 14
                pbxTexto.Image = pbxMomentosAmplificadosNTC.Image
                pbxTexto.SizeMode = PictureBoxSizeMode.AutoSize

                Paso = 15

            Case 15
                pbxFoto.Image = pbxSumaInteraccionNTC.Image
                pbxFoto.SizeMode = PictureBoxSizeMode.AutoSize

                ' Hiding the button ends the sequence, because Paso stays 15 and another click
                ' would only repeat this step.
                btnSiguiente.Visible = False

        End Select
    End Sub

    Private Sub frmIntroduccionFlexocompresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An Integer field starts at 0, which matches no Case, so without this line the first
        ' click would do nothing.
        Paso = 1
        Imagen = 1
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
