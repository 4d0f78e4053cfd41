Partial Public Class escolher
    Inherits System.Windows.Forms.Form

End Class
