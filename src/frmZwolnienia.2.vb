Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form

End Class
