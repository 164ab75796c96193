''' <summary>
''' Updates notice: the constructor passes its title and text to frmInformacion, which shows them.
''' </summary>
Public Class frmActualizaciones
    Inherits frmInformacion

    Public Sub New()
        MyBase.New("Actualizaciones", "Las nuevas versiones de la guía se publican en la página de los desarrolladores, www.desarrollador.example. Descarga la más reciente e instálala en lugar de la anterior.")
    End Sub
End Class
