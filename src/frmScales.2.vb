Partial Public Class frmScales
    Inherits System.Windows.Forms.Form

End Class
