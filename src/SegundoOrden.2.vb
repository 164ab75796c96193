Partial Public Class SegundoOrden
    Inherits System.Windows.Forms.Form

    Private Sub SegundoOrden_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each load sets the shared step counter Paso in ModuloGuiaEstudiantil back to 1, so the
        ' form starts from its first step.
        ModuloGuiaEstudiantil.Paso = 1
        lblLetreroInicial.Visible = True
        pbxEjemplo.Visible = True
        ' AutoSize makes the picture box take the image's own size.
        pbxEjemplo.SizeMode = PictureBoxSizeMode.AutoSize
        btnAdelante.Visible = True
        lblAltura.Visible = True
        lblL.Visible = True
        txtL.Visible = True
        lblcmL.Visible = True
        ' Gives txtL the focus, so typing goes straight into that box.
        txtL.Select()
    End Sub
End Class
