Public Class frmDatosLICompresion
    Inherits Form
    Friend pbxEjemplo, pbxEjemploLI76, pbxEjemploLI127 As New PictureBox
    Friend lblKLx, lblKLz, lblKLrEquivalente, lblLetreroRc, lblRc, lblcmRc, lblcmRcInt As New Label
    Friend txtKLx, txtKLz, txtRc, txtRcInt As New TextBox
End Class
Public Class frmDatosIRCortante
    Inherits Form
    Friend pbxEjemplo As New PictureBox
    Friend lblResistenciaSin, lblVrSin, lbltxtVrSin, lbltxtVrSinInt, lblcmVrSin, lblcmVrSinInt As New Label
End Class
