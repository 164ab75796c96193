''' <summary>
''' Runs a click-through introduction by copying images from other picture boxes into two display
''' boxes, pbxTexto and pbxImagen. The load handler sets Paso to 2 and shows btnTexto, and each
''' btnTexto click shows the images for the current Paso, then moves Paso to the next step. btnSalir
''' closes the form.
''' </summary>
Public Class frmIntroduccionCompresion


    ''' <summary>
    ''' Each click handles one step only. From step 9 on, only one of the two boxes changes per
    ''' click, so the other keeps its last image.
    ''' </summary>
    Private Sub btnTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTexto.Click
        Select Case Paso
            Case 2
                pbxTexto.Image = pbxTextoPandeo.Image
                pbxImagen.Image = pbxImagenPandeo.Image
                Paso = 3

            Case 3
                ' pbxImagen is made visible at step 3, and nothing in this form hides it again.
                pbxImagen.Visible = True
                pbxTexto.Image = pbxTextoK.Image
                pbxImagen.Image = pbxImagenValoresK.Image
                Paso = 4

            Case 4
                pbxTexto.Image = pbxTextoCortasLargas.Image
                pbxImagen.Image = pbxImagenColumnasCorIntLar.Image
                Paso = 5

            Case 5
                pbxTexto.Image = pbxTextoColumnasInteLar.Image
                pbxImagen.Image = pbxImagenTabla.Image
                Paso = 6

            Case 6
                pbxTexto.Image = pbxTextoFeLcAISC.Image
                pbxImagen.Image = pbxImagenGraficaLr.Image
                Paso = 7

            Case 7
                pbxTexto.Image = pbxTextoFeTorsionLc.Image
                pbxImagen.Image = pbxTextoXNTC.Image
                Paso = 8

            Case 8
                pbxTexto.Image = pbxTextoLocal.Image
                pbxImagen.Image = pbxImagenPandeoLocal.Image
                Paso = 9

            ' Paso goes from 9 straight to 11, so no Case 10 is ever reached.
            Case 9
                pbxTexto.Image = pbxTextoLocalPatinesAISC.Image
                Paso = 11

            Case 11
                pbxImagen.Image = pbxTextoLocalAlmaAISC.Image
                Paso = 12

            Case 12
                pbxTexto.Image = pbxCompresionAISC.Image
                Paso = 13

            Case 13
                pbxImagen.Image = pbxTextoLocalNTC.Image
                Paso = 14

            Case 14
                pbxTexto.Image = pbxTextoAefectivaNTC.Image
                Paso = 15

            Case 15
                pbxImagen.Image = pbxTextoAngulosPlanaAISC.Image
                Paso = 16

            Case 16
                pbxTexto.Image = pbxAngulosEspacioAISC.Image
                Paso = 17

            ' This is the last step. Once Paso is 18, no case matches and further clicks change
            ' nothing.
            Case 17
                pbxImagen.Image = pbxAngulosNTC.Image
                Paso = 18
        End Select
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub


    Private Sub frmIntroduccionCompresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Paso must start at 2, the first Case; any value outside the cases leaves every click
        ' with no effect.
        Paso = 2
        btnTexto.Visible = True

    End Sub
End Class
