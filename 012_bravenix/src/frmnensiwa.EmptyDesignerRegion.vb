Imports CsmCtl
Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "


#End Region

End Class
