Partial Class frmCompresionNTC
    Inherits System.Windows.Forms.Form

End Class
