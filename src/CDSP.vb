Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

End Class
