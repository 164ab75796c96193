Partial Public Class SegundoOrdenNTC
    Inherits System.Windows.Forms.Form

End Class
