''' <summary>
''' Walks the form through a fixed sequence of images: each click of btnSiguiente reveals or swaps a
''' picture and advances Paso, until the last step hides the button.
''' </summary>
Public Class TeoriaCortanteAISC2016

    Private Sub TeoriaCortanteAISC2016_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting at 1 makes the first click only reveal pbxImagen.
        Paso = 1
        btnSiguiente.Visible = True

    End Sub

    Private Sub btnSiguiente_Click(sender As Object, e As EventArgs) Handles btnSiguiente.Click
        Select Case Paso
            Case 1
                pbxImagen.Visible = True
                Paso = 2
            Case 2
                pbxTexto.Image = pbxTexto3CortanteAISC.Image
                Paso = 3
            Case 3
                pbxImagen.Image = pbxTexto4CortanteAISC.Image
                Paso = 4
            Case 4
                pbxTexto.Image = pbxTexto5CortanteAISC.Image
                Paso = 3
                ' Hiding the button blocks further clicks, so the sequence ends here.
                btnSiguiente.Visible = False

        End Select

    End Sub
    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()

    End Sub
End Class
