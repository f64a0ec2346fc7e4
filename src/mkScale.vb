Partial Public Class mkScale
    Inherits System.Windows.Forms.Form

End Class
