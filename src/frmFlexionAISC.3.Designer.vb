Partial Class frmFlexionAISC
    Inherits System.Windows.Forms.Form

End Class
