''' <summary>
''' Steps the user through three explanatory images, one per click of btnSiguiente, by copying
''' pictures from other picture boxes into pbxTexto and pbxImagen, with Paso holding the next step.
''' </summary>
Public Class frmIntroduccionCortante

    Private Sub frmIntroduccionCortante_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resetting Paso on each load starts the sequence from step 1.
        Paso = 1
        Me.btnSiguiente.Visible = True
    End Sub

    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click
        Select Case Paso
            Case 1
                pbxImagen.Visible = True
                pbxTexto.Image = pbxTexto1Cortante.Image
                pbxImagen.Image = pbxTexto2CvIR.Image
                Paso = 2
            Case 2
                pbxTexto.Image = pbxTexto3Atiesadores.Image
                Paso = 3
            Case 3
                ' Paso stays 3 and the button is hidden, so this is the final click.
                pbxImagen.Image = pbxTextoCampoTension.Image
                btnSiguiente.Visible = False
        End Select
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
