' Declares part of a Windows Forms form: two numbered input/label pairs, a panel, a public string
' array and a disposal override. Disposal first releases the components container and then always
' hands off to the base form.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmgaikyoutukibetu
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents madekamokunyu23 As CsmCtl.textex
    Friend WithEvents madesekamokumei23 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents madekamokunyu24 As CsmCtl.textex
    Friend WithEvents madesekamokumei24 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Bounds run from 0 to 28, so the array holds 29 strings.
    ''' </summary>
    Public gaikoumoku(28) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When components is Nothing there is nothing of its own to release.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes base cleanup run even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
