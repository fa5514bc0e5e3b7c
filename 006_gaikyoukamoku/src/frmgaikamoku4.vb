' Declares the designer-managed half of a Windows Forms form whose fields hold its controls:
' numbered pairs of CsmCtl.textex input boxes and Label captions under the
' karakamokunyu/karasekamokumei and madekamokunyu/madesekamokumei prefixes, plain Label captions,
' a Panel, two FlowLayoutPanel containers and three buttons. The constructor builds these
' controls, so every WithEvents field stays Nothing until it has run. The public gaikoumoku array
' is the one plain data field other code can read or fill, and Dispose releases the component
' container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is declared WithEvents, so a method with a Handles clause on it is wired to
    ''' whatever control is assigned here and rewired if the field is reassigned. The numbers in the
    ''' names are not contiguous: the kara fields declared here run 9 to 16 and 25 to 27, the made
    ''' fields 7 to 15 and 25 to 27.
    ''' </summary>
    Friend WithEvents karasekamokumei9 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' The input boxes are CsmCtl.textex controls rather than the standard TextBox, so their input
    ''' behaviour comes from that library's control.
    ''' </summary>
    Friend WithEvents karakamokunyu9 As CsmCtl.textex
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents madesekamokumei7 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu7 As CsmCtl.textex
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
    ''' <summary>
    ''' Panel1 and the FlowLayoutPanel fields are containers; a FlowLayoutPanel places its children
    ''' one after another, so the order in which controls are added to it decides their on-screen
    ''' order.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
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
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' VB array bounds are inclusive, so gaikoumoku(28) has 29 slots, indices 0 through 28, each
    ''' Nothing until assigned. Being Public, callers can set entries directly on the form instance.
    ''' </summary>
    Public gaikoumoku(28) As String

    ''' <summary>
    ''' InitializeComponent creates and configures the controls; any code touching the control
    ''' fields must run after this call, or it will meet Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose runs even if disposing the component container
        ' throws, so the form's own handle and resources are still released.
        Try
            ' disposing is False when called from the finalizer, where other managed objects may
            ' already be finalized, so components is only disposed on an explicit Dispose; it can
            ' also be Nothing if no component needing a container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
