Partial Public Class AssDet
    Inherits System.Windows.Forms.Form

End Class
