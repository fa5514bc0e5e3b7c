<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmgaikamoku2
    Inherits System.Windows.Forms.Form

    Public gaikoumoku(28) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu1 As CsmCtl.textex
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents karasekamokumei1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu2 As CsmCtl.textex
    Friend WithEvents karasekamokumei2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu3 As CsmCtl.textex
    Friend WithEvents karasekamokumei3 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu1 As CsmCtl.textex
    Friend WithEvents madesekamokumei1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu2 As CsmCtl.textex
    Friend WithEvents madesekamokumei2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu3 As CsmCtl.textex
    Friend WithEvents madesekamokumei3 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu4 As CsmCtl.textex
    Friend WithEvents karasekamokumei4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu5 As CsmCtl.textex
    Friend WithEvents karasekamokumei5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu6 As CsmCtl.textex
    Friend WithEvents karasekamokumei6 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu4 As CsmCtl.textex
    Friend WithEvents madesekamokumei4 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu5 As CsmCtl.textex
    Friend WithEvents madesekamokumei5 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu6 As CsmCtl.textex
    Friend WithEvents madesekamokumei6 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu7 As CsmCtl.textex
    Friend WithEvents karasekamokumei7 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu8 As CsmCtl.textex
    Friend WithEvents karasekamokumei8 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu9 As CsmCtl.textex
    Friend WithEvents karasekamokumei9 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu7 As CsmCtl.textex
    Friend WithEvents madesekamokumei7 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu8 As CsmCtl.textex
    Friend WithEvents madesekamokumei8 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu9 As CsmCtl.textex
    Friend WithEvents madesekamokumei9 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu10 As CsmCtl.textex
    Friend WithEvents karasekamokumei10 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu11 As CsmCtl.textex
    Friend WithEvents karasekamokumei11 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu12 As CsmCtl.textex
    Friend WithEvents karasekamokumei12 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu10 As CsmCtl.textex
    Friend WithEvents madesekamokumei10 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu11 As CsmCtl.textex
    Friend WithEvents madesekamokumei11 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu12 As CsmCtl.textex
    Friend WithEvents madesekamokumei12 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu13 As CsmCtl.textex
    Friend WithEvents karasekamokumei13 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu14 As CsmCtl.textex
    Friend WithEvents karasekamokumei14 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu15 As CsmCtl.textex
    Friend WithEvents karasekamokumei15 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu13 As CsmCtl.textex
    Friend WithEvents madesekamokumei13 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu14 As CsmCtl.textex
    Friend WithEvents madesekamokumei14 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu15 As CsmCtl.textex
    Friend WithEvents madesekamokumei15 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu16 As CsmCtl.textex
    Friend WithEvents karasekamokumei16 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu17 As CsmCtl.textex
    Friend WithEvents karasekamokumei17 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu18 As CsmCtl.textex
    Friend WithEvents karasekamokumei18 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu16 As CsmCtl.textex
    Friend WithEvents madesekamokumei16 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu17 As CsmCtl.textex
    Friend WithEvents madesekamokumei17 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu18 As CsmCtl.textex
    Friend WithEvents madesekamokumei18 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu19 As CsmCtl.textex
    Friend WithEvents karasekamokumei19 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu20 As CsmCtl.textex
    Friend WithEvents karasekamokumei20 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu21 As CsmCtl.textex
    Friend WithEvents karasekamokumei21 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu19 As CsmCtl.textex
    Friend WithEvents madesekamokumei19 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu20 As CsmCtl.textex
    Friend WithEvents madesekamokumei20 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu21 As CsmCtl.textex
    Friend WithEvents madesekamokumei21 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu22 As CsmCtl.textex
    Friend WithEvents karasekamokumei22 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu23 As CsmCtl.textex
    Friend WithEvents karasekamokumei23 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu24 As CsmCtl.textex
    Friend WithEvents karasekamokumei24 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu22 As CsmCtl.textex
    Friend WithEvents madesekamokumei22 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu23 As CsmCtl.textex
    Friend WithEvents madesekamokumei23 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu24 As CsmCtl.textex
    Friend WithEvents madesekamokumei24 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu25 As CsmCtl.textex
    Friend WithEvents karasekamokumei25 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu26 As CsmCtl.textex
    Friend WithEvents karasekamokumei26 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents karakamokunyu27 As CsmCtl.textex
    Friend WithEvents karasekamokumei27 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu25 As CsmCtl.textex
    Friend WithEvents madesekamokumei25 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu26 As CsmCtl.textex
    Friend WithEvents madesekamokumei26 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu27 As CsmCtl.textex
    Friend WithEvents madesekamokumei27 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents lblhyoudai As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblupdn As System.Windows.Forms.Label
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
