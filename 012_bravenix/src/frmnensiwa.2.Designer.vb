Partial Class frmnensiwa
    Inherits System.Windows.Forms.Form

End Class
