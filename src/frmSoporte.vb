''' <summary>
''' Tells users how to reach the developers for support, through frmInformacion's layout.
''' </summary>
Public Class frmSoporte
    Inherits frmInformacion

    Public Sub New()
        MyBase.New("Soporte", "Para dudas, comentarios o errores encontrados en la guía, escribe a los desarrolladores por medio de su página, www.desarrollador.example.")
    End Sub
End Class
