Partial Class frmDatosIRTension
    Inherits System.Windows.Forms.Form

End Class
