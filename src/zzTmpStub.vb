Public Class frmDatosIRCortante
    Inherits Form
    Friend pbxEjemplo As New PictureBox
    Friend lblResistenciaSin, lblVrSin, lbltxtVrSin, lbltxtVrSinInt, lblcmVrSin, lblcmVrSinInt As New Label
End Class
