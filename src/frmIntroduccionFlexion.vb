''' <summary>
''' Runs a slide-style walkthrough on a form by copying pictures from other picture boxes into two
''' display boxes, `pbxTexto` and `pbxImagen`. The `Paso` field holds the current step and is shared
''' by both navigation handlers. Load sets it to 1, `btnSiguiente` moves forward one step, and
''' `btnAnterior` undoes one step. Each handler must give every step number the same meaning, or
''' going back shows a different screen than going forward did.
''' </summary>
Public Class frmIntroduccionFlexion
    ''' <summary>
    ''' Step numbers do not follow display order: the walk goes 1, 2, 3, 4, 5, 13, 14, then 6
    ''' through 12. Before Load runs, Paso is 0, which no case handles.
    ''' </summary>
    Dim Paso As Integer

    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click

        ' Apart from step 1, each step replaces only one of the two boxes, taking turns between
        ' them. The other box keeps the picture from the step before. This is why Previous can
        ' rebuild a screen by resetting a single box.
        Select Case Paso
            Case Is = 1
                'Paso 2
                pbxImagen.Visible = True
                pbxTexto.Image = pbxTexto1Fallas.Image
                pbxImagen.Image = pbxTextoDuctilidad.Image
                Paso = 2

            Case Is = 2
                'Paso 3
                pbxTexto.Image = pbxTextoTiposSeccionPatines.Image

                Paso = 3

            Case Is = 3
                'Paso 4
                pbxImagen.Image = pbxTextoTiposAlmas.Image
                Paso = 4

            Case Is = 4
                'Paso 5
                pbxTexto.Image = pbxFluencia.Image
                Paso = 5

            ' Steps 13 and 14 come between 5 and 6, so the next step after 14 is 6.
            Case Is = 5
                'Paso 13
                pbxImagen.Image = pbxTextoPandeoLateral.Image
                Paso = 13

            Case Is = 13
                'Paso 14
                pbxTexto.Image = pbxTextoCb.Image
                Paso = 14

            Case Is = 14
                'Paso 6  
                pbxImagen.Image = pbxTextoDiagramaCb.Image
                Paso = 6

            Case Is = 6
                pbxTexto.Image = pbxTextoLpLrAISC.Image
                Paso = 7

            Case Is = 7
                pbxImagen.Image = pbxAlmaYPatinCompactoAISC.Image
                Paso = 8

            Case Is = 8
                pbxTexto.Image = pbxTextoAlmaComPatinNoComp.Image
                Paso = 9

            Case Is = 9
                pbxImagen.Image = pbxLuLrNTC.Image
                Paso = 10

            Case Is = 10
                pbxTexto.Image = pbxTextoXuLu.Image
                Paso = 11

            Case Is = 11
                pbxImagen.Image = pbxMn1y2NTC.Image
                Paso = 12

            ' Last page: the button is hidden and Paso stays 12; Previous shows the button again.
            Case Is = 12
                pbxTexto.Image = pbxMn3y4NTC.Image
                btnSiguiente.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Each time the form loads, the walk restarts at step 1 and the Next button is shown again.
    ''' </summary>
    Private Sub frmIntroduccionFlexion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Paso = 1
        btnSiguiente.Visible = True
    End Sub

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        ' Each case puts back the box that the matching forward step changed. For example, at step
        ' 6 it restores `pbxTextoPandeoLateral` and sets Paso to 14. There is no case for 1 or 2,
        ' so Previous does nothing on the first two steps.
        Select Case Paso
            ' Step 2 is the only step after step 1 that set both boxes, so going back to it
            ' restores both.
            Case Is = 3
                pbxTexto.Image = pbxTexto1Fallas.Image
                pbxImagen.Image = pbxTextoDuctilidad.Image
                Paso = 2
            Case Is = 4
                pbxImagen.Image = pbxTextoDuctilidad.Image
                Paso = 3

            Case Is = 5
                pbxTexto.Image = pbxTextoTiposSeccionPatines.Image
                Paso = 4
            Case Is = 6
                pbxImagen.Image = pbxTextoPandeoLateral.Image
                Paso = 14
            Case Is = 7
                pbxTexto.Image = pbxTextoCb.Image
                Paso = 6
            Case Is = 8
                pbxImagen.Image = pbxTextoDiagramaCb.Image
                Paso = 7
            Case Is = 9
                pbxTexto.Image = pbxTextoLpLrAISC.Image
                Paso = 8
            Case Is = 10
                pbxImagen.Image = pbxAlmaYPatinCompactoAISC.Image
                Paso = 9
            Case Is = 11
                pbxTexto.Image = pbxTextoAlmaComPatinNoComp.Image
                Paso = 10
            Case Is = 12
                ' A hidden Next button means the last page, reached from Paso 12, is showing. The
                ' first Previous goes back to step 12 and keeps Paso at 12. A second Previous then
                ' goes to step 11.
                If Not btnSiguiente.Visible Then
                    pbxTexto.Image = pbxTextoXuLu.Image
                    btnSiguiente.Visible = True
                Else
                    pbxImagen.Image = pbxLuLrNTC.Image
                    Paso = 11
                End If
            Case Is = 13
                pbxImagen.Image = pbxTextoTiposAlmas.Image
                Paso = 5
            Case Is = 14
                pbxTexto.Image = pbxFluencia.Image
                Paso = 13
        End Select
    End Sub

    ''' <summary>
    ''' Closing only closes this form. Paso is not reset here.
    ''' </summary>
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
