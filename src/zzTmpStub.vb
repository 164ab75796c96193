Partial Class SegundoOrden
    Private Sub InitializeComponent()
    End Sub
End Class
Partial Class SegundoOrdenNTC
    Private Sub InitializeComponent()
    End Sub
End Class
Public Class frmDatosIRCortante
    Inherits Form
    Friend pbxEjemplo As New PictureBox
    Friend lblResistenciaSin, lblVrSin, lbltxtVrSin, lbltxtVrSinInt, lblcmVrSin, lblcmVrSinInt As New Label
End Class
Public Class frmResponsabilidad
    Inherits Form
End Class
Public Class frmSoporte
    Inherits Form
End Class
Public Class frmActualizaciones
    Inherits Form
End Class
Public Class frmEspecificaciones
    Inherits Form
End Class
Public Class frmTensionTeoria
    Inherits Form
End Class
