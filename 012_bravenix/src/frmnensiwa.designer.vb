<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmnensiwa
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tukinyu6 As CsmCtl.textex
    Friend WithEvents tukinyu5 As CsmCtl.textex
    Friend WithEvents tukinyu4 As CsmCtl.textex
    Friend WithEvents tukinyu3 As CsmCtl.textex
    Friend WithEvents tukinyu2 As CsmCtl.textex
    Friend WithEvents hinyu6 As CsmCtl.textex
    Friend WithEvents hinyu5 As CsmCtl.textex
    Friend WithEvents hinyu4 As CsmCtl.textex
    Friend WithEvents hinyu3 As CsmCtl.textex
    Friend WithEvents hinyu2 As CsmCtl.textex
    Friend WithEvents karikamoku6 As CsmCtl.textex
    Friend WithEvents karikamoku5 As CsmCtl.textex
    Friend WithEvents karikamoku4 As CsmCtl.textex
    Friend WithEvents karikamoku3 As CsmCtl.textex
    Friend WithEvents karikamoku2 As CsmCtl.textex
    Friend WithEvents karihojo6 As CsmCtl.textex
    Friend WithEvents karishou6 As CsmCtl.textex
    Friend WithEvents karihojo5 As CsmCtl.textex
    Friend WithEvents karishou5 As CsmCtl.textex
    Friend WithEvents karihojo4 As CsmCtl.textex
    Friend WithEvents karishou4 As CsmCtl.textex
    Friend WithEvents karihojo3 As CsmCtl.textex
    Friend WithEvents karishou3 As CsmCtl.textex
    Friend WithEvents karihojo2 As CsmCtl.textex
    Friend WithEvents karishou2 As CsmCtl.textex
    Friend WithEvents kasikamoku6 As CsmCtl.textex
    Friend WithEvents kasikamoku5 As CsmCtl.textex
    Friend WithEvents kasikamoku4 As CsmCtl.textex
    Friend WithEvents kasikamoku3 As CsmCtl.textex
    Friend WithEvents kasikamoku2 As CsmCtl.textex
    Friend WithEvents kasihojo6 As CsmCtl.textex
    Friend WithEvents kasishou6 As CsmCtl.textex
    Friend WithEvents kasihojo5 As CsmCtl.textex
    Friend WithEvents kasishou5 As CsmCtl.textex
    Friend WithEvents kasihojo4 As CsmCtl.textex
    Friend WithEvents kasishou4 As CsmCtl.textex
    Friend WithEvents kasihojo3 As CsmCtl.textex
    Friend WithEvents kasishou3 As CsmCtl.textex
    Friend WithEvents kasihojo2 As CsmCtl.textex
    Friend WithEvents kasishou2 As CsmCtl.textex
    Friend WithEvents karikingaku6 As CsmCtl.textex
    Friend WithEvents karikingaku5 As CsmCtl.textex
    Friend WithEvents karikingaku4 As CsmCtl.textex
    Friend WithEvents karikingaku3 As CsmCtl.textex
    Friend WithEvents karikingaku2 As CsmCtl.textex
    Friend WithEvents kasikingaku6 As CsmCtl.textex
    Friend WithEvents kasikingaku5 As CsmCtl.textex
    Friend WithEvents kasikingaku4 As CsmCtl.textex
    Friend WithEvents kasikingaku3 As CsmCtl.textex
    Friend WithEvents kasikingaku2 As CsmCtl.textex
    Friend WithEvents tekiyoumei6 As CsmCtl.textmoji
    Friend WithEvents aitesakimei6 As CsmCtl.textmoji
    Friend WithEvents tekiyoumei5 As CsmCtl.textmoji
    Friend WithEvents aitesakimei5 As CsmCtl.textmoji
    Friend WithEvents tekiyoumei4 As CsmCtl.textmoji
    Friend WithEvents aitesakimei4 As CsmCtl.textmoji
    Friend WithEvents tekiyoumei3 As CsmCtl.textmoji
    Friend WithEvents aitesakimei3 As CsmCtl.textmoji
    Friend WithEvents tekiyoumei2 As CsmCtl.textmoji
    Friend WithEvents aitesakimei2 As CsmCtl.textmoji
    Friend WithEvents tekiyouban6 As CsmCtl.textex
    Friend WithEvents aitesakiban6 As CsmCtl.textex
    Friend WithEvents tekiyouban5 As CsmCtl.textex
    Friend WithEvents aitesakiban5 As CsmCtl.textex
    Friend WithEvents tekiyouban4 As CsmCtl.textex
    Friend WithEvents aitesakiban4 As CsmCtl.textex
    Friend WithEvents tekiyouban3 As CsmCtl.textex
    Friend WithEvents aitesakiban3 As CsmCtl.textex
    Friend WithEvents tekiyouban2 As CsmCtl.textex
    Friend WithEvents aitesakiban2 As CsmCtl.textex
    Friend WithEvents tekiyoumei1 As CsmCtl.textmoji
    Friend WithEvents aitesakimei1 As CsmCtl.textmoji
    Friend WithEvents tekiyouban1 As CsmCtl.textex
    Friend WithEvents aitesakiban1 As CsmCtl.textex
    Friend WithEvents kasikingaku1 As CsmCtl.textex
    Friend WithEvents karikingaku1 As CsmCtl.textex
    Friend WithEvents kasihojo1 As CsmCtl.textex
    Friend WithEvents kasishou1 As CsmCtl.textex
    Friend WithEvents kasikamoku1 As CsmCtl.textex
    Friend WithEvents karihojo1 As CsmCtl.textex
    Friend WithEvents karishou1 As CsmCtl.textex
    Friend WithEvents karikamoku1 As CsmCtl.textex
    Friend WithEvents hinyu1 As CsmCtl.textex
    Friend WithEvents tukinyu1 As CsmCtl.textex
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy2 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy1 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy3 As System.Windows.Forms.Label
    Friend WithEvents lblsuihy6 As System.Windows.Forms.Label
    Friend WithEvents lblsuihy5 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy4 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy15 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy16 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblupdn As System.Windows.Forms.Label
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Friend WithEvents lblhyoudai As System.Windows.Forms.Label
    Friend WithEvents aitesakicmd3 As System.Windows.Forms.Button
    Friend WithEvents lblhyou1 As System.Windows.Forms.Label
    Friend WithEvents sousa3 As System.Windows.Forms.Label
    Friend WithEvents sousa2 As System.Windows.Forms.Label
    Friend WithEvents sousa1 As System.Windows.Forms.Label
    Friend WithEvents kamokuhelp As System.Windows.Forms.GroupBox
    Friend WithEvents lblhyou2 As System.Windows.Forms.Label
    Friend WithEvents lblhyou3 As System.Windows.Forms.Label
    Friend WithEvents aitesakikananyu As CsmCtl.textmoji
    Friend WithEvents aitesakimeinyu As CsmCtl.textmoji
    Friend WithEvents aitesakinonyu As CsmCtl.textex
    Friend WithEvents aitesakicmd1 As System.Windows.Forms.Button
    Friend WithEvents aitesakicmd2 As System.Windows.Forms.Button
    Friend WithEvents lblhyou0 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents aitesakicmd0 As System.Windows.Forms.Button
    Friend WithEvents hihyouji As System.Windows.Forms.Button
    Friend WithEvents CsmDocument1 As CsmCtl.CsmDocument
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents koutouroku As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Textex1 As CsmCtl.textex
    Friend WithEvents Textex2 As CsmCtl.textex
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
