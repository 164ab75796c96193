Partial Class frmFlexionNTC
    Inherits System.Windows.Forms.Form

End Class
