Partial Public Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

End Class
