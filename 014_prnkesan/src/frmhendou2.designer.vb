<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmhendou2
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents hendounyu25 As CsmCtl.textex
    Friend WithEvents hendounyu26 As CsmCtl.textex
    Friend WithEvents hendounyu27 As CsmCtl.textex
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents hendounyu24 As CsmCtl.textex
    Friend WithEvents hendounyu28 As CsmCtl.textex
    Friend WithEvents hendounyu29 As CsmCtl.textex
    Friend WithEvents hendounyu32 As CsmCtl.textex
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents hendounyu14 As CsmCtl.textex
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents hendounyu15 As CsmCtl.textex
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents hendounyu16 As CsmCtl.textex
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents hendounyu23 As CsmCtl.textex
    Friend WithEvents hendounyu17 As CsmCtl.textex
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents hendounyu22 As CsmCtl.textex
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents hendounyu19 As CsmCtl.textex
    Friend WithEvents hendounyu18 As CsmCtl.textex
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents hendounyu33 As CsmCtl.textex
    Friend WithEvents hendounyu34 As CsmCtl.textex
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hendounyu13 As CsmCtl.textex
    Friend WithEvents hendounyu35 As CsmCtl.textex
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hendounyu36 As CsmCtl.textex
    Friend WithEvents hendounyu37 As CsmCtl.textex
    Friend WithEvents hendounyu38 As CsmCtl.textex
    Friend WithEvents hendounyu39 As CsmCtl.textex
    Friend WithEvents hendounyu42 As CsmCtl.textex
    Friend WithEvents hendounyu43 As CsmCtl.textex
    Friend WithEvents hendounyu44 As CsmCtl.textex
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents hendounyu10 As CsmCtl.textex
    Friend WithEvents hendounyu20 As CsmCtl.textex
    Friend WithEvents hendounyu30 As CsmCtl.textex
    Friend WithEvents hendounyu40 As CsmCtl.textex
    Friend WithEvents hendounyu50 As CsmCtl.textex
    Friend WithEvents hendounyu45 As CsmCtl.textex
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents hendounyu1 As CsmCtl.textex
    Friend WithEvents hendounyu11 As CsmCtl.textex
    Friend WithEvents hendounyu21 As CsmCtl.textex
    Friend WithEvents hendounyu31 As CsmCtl.textex
    Friend WithEvents _
        hendounyu41 As CsmCtl.textex
    Friend WithEvents hendounyu46 As CsmCtl.textex
    Friend WithEvents hendounyu47 As CsmCtl.textex
    Friend WithEvents hendounyu48 As CsmCtl.textex
    Friend WithEvents hendounyu49 As CsmCtl.textex
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents hendounyu2 As CsmCtl.textex
    Friend WithEvents hendounyu3 As CsmCtl.textex
    Friend WithEvents hendounyu4 As CsmCtl.textex
    Friend WithEvents hendounyu5 As CsmCtl.textex
    Friend WithEvents hendounyu6 As CsmCtl.textex
    Friend WithEvents hendounyu7 As CsmCtl.textex
    Friend WithEvents hendounyu8 As CsmCtl.textex
    Friend WithEvents hendounyu9 As CsmCtl.textex
    Friend WithEvents hendounyu12 As CsmCtl.textex
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents CsmDocument1 As CsmCtl.CsmDocument
End Class
