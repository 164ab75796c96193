Partial Class frmCompresionAISC
    Inherits System.Windows.Forms.Form

End Class
