Partial Class frmgaikamoku2
    Inherits System.Windows.Forms.Form

End Class
