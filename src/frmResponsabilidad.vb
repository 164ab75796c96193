''' <summary>
''' Shows the notice that designs made with the program are the user's responsibility, through
''' frmInformacion's shared layout.
''' </summary>
Public Class frmResponsabilidad
    Inherits frmInformacion

    Public Sub New()
        MyBase.New("Responsabilidad", "Esta guía tiene fines didácticos. Los diseños que se hagan con el programa son responsabilidad exclusiva del usuario, quien debe revisarlos conforme a las especificaciones vigentes antes de usarlos en una obra.")
    End Sub
End Class
