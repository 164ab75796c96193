Partial Class SegundoOrden
    Private Sub InitializeComponent()
    End Sub
End Class
Partial Class SegundoOrdenNTC
    Private Sub InitializeComponent()
    End Sub
End Class
Public Class frmDatosLICompresion
    Inherits Form
    Friend pbxEjemplo, pbxEjemploLI76, pbxEjemploLI127 As New PictureBox
    Friend lblKLx, lblKLz, lblKLrEquivalente, lblLetreroRc, lblRc, lblcmRc, lblcmRcInt As New Label
    Friend txtKLx, txtKLz, txtRc, txtRcInt As New TextBox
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
