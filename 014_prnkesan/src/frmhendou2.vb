Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

End Class
