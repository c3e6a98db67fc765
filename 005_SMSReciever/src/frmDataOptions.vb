Partial Public Class frmDataOptions
    Inherits System.Windows.Forms.Form

End Class
