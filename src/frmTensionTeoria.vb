Public Class frmTensionTeoria

    Private Sub frmTensionTeoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Paso = 1
        btnSiguiente.Visible = True
    End Sub

    ''' <summary>
    ''' Each click swaps the next page, held in a hidden picture box, into pbxTexto; the last page
    ''' hides the button.
    ''' </summary>
    Private Sub btnSiguiente_Click(sender As Object, e As EventArgs) Handles btnSiguiente.Click
        Select Case Paso
            Case 1
                pbxTexto.Image = pbxTexto2Tension.Image
                Paso = 2
            Case 2
                pbxTexto.Image = pbxTexto3Tension.Image
                btnSiguiente.Visible = False
        End Select
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
