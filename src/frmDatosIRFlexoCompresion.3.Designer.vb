Partial Class frmDatosIRFlexoCompresion
    Inherits System.Windows.Forms.Form

End Class
