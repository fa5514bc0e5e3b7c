' Declares a designer-built form that holds input text boxes of the CsmCtl.textex type, each with
' a label beside it and an extra numbered label: the "made" set covers indexes 22 to 27 and the
' "kara" set covers 25 to 27. A public array, gaikoumoku, holds 29 strings (indexes 0 to 28). The
' constructor builds the controls, and Dispose releases the components container before the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmgaikamoku1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls' events through Handles clauses.
    ''' </summary>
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ' 変数
    Public gaikoumoku(28) As String

    ''' <summary>
    ''' InitializeComponent must run first, because the control fields stay Nothing until it creates
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing test keeps managed objects untouched when the call comes from the
            ' finalizer, and the Nothing test covers a form with no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed even if disposing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
