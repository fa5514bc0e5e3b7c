Partial Class frmsuitou
    Inherits System.Windows.Forms.Form

End Class
