''' <summary>
''' The layout shared by the Información General forms: a title, a text and a button that closes
''' the form.
''' </summary>
Public Class frmInformacion

    Public Sub New(ByVal titulo As String, ByVal texto As String)
        InitializeComponent()
        Me.Text = titulo
        lblTitulo.Text = titulo
        lblTexto.Text = texto
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
