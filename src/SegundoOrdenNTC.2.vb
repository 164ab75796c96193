Partial Public Class SegundoOrdenNTC
    Inherits System.Windows.Forms.Form

#Region "Comienzo del Formulario"
    ''' <summary>
    ''' Runs once when the form loads, before it is first shown. It sets up step 1 of the example,
    ''' showing only the picture, the next-step button, the opening label and the input for L.
    ''' </summary>
    Private Sub SegundoOrdenNTC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Indica el primer paso del ejemplo
        Paso = 1

        'Muestra la imagen del ejemplo
        pbxEjemplo.Visible = True
        ' AutoSize makes the picture box take the image's own size, so the example picture is
        ' neither cropped nor stretched.
        pbxEjemplo.SizeMode = PictureBoxSizeMode.AutoSize

        'Muestra el botón Próximo Paso
        btnAdelante.Visible = True

        'Hace visible el primer letrero del ejemplo
        lblLetreroInicial.Visible = True

        'Letrero de la altura L y cuadro de texto para ingresar el dato de L 
        lblAltura.Visible = True
        ' The label, the text box and the unit label for L are shown together so the input reads
        ' as one line. L is the only input asked for in this first step.
        lblL.Visible = True
        txtL.Visible = True
        lblcmL.Visible = True

        'Da el valor de los factores de amplificación
        Qxx = 2
        ' Both directions get the same factor. If the example's factor changes, Qxx and Qyy need
        ' to be set separately.
        Qyy = 2

        'Coloca el punto intermitente en el cuadro de texto L 
        txtL.Select()
    End Sub
#End Region
End Class
