<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsiwakeprn
    Inherits System.Windows.Forms.Form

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CsmDocument1 = New CsmCtl.CsmDocument()
        Me.hyoushogo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.hyoujinendo = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.tukinyu2 = New CsmCtl.textex()
        Me.tukinyu1 = New CsmCtl.textex()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CsmDocument1
        '
        '
        'hyoushogo
        '
        Me.hyoushogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hyoushogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hyoushogo.Location = New System.Drawing.Point(148, 9)
        Me.hyoushogo.Name = "hyoushogo"
        Me.hyoushogo.Size = New System.Drawing.Size(273, 26)
        Me.hyoushogo.TabIndex = 1
        Me.hyoushogo.Text = "商号"
        Me.hyoushogo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.hyoujinendo)
        Me.Panel2.Controls.Add(Me.hyoushogo)
        Me.Panel2.Location = New System.Drawing.Point(119, 320)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(535, 74)
        Me.Panel2.TabIndex = 5
        '
        'hyoujinendo
        '
        Me.hyoujinendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hyoujinendo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hyoujinendo.Location = New System.Drawing.Point(104, 35)
        Me.hyoujinendo.Name = "hyoujinendo"
        Me.hyoujinendo.Size = New System.Drawing.Size(363, 26)
        Me.hyoujinendo.TabIndex = 2
        Me.hyoujinendo.Text = "事業年度"
        Me.hyoujinendo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(129, 177)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(221, 25)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "未処理"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'tukinyu2
        '
        Me.tukinyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tukinyu2.Canma = False
        Me.tukinyu2.hyozero = False
        Me.tukinyu2.Location = New System.Drawing.Point(310, 58)
        Me.tukinyu2.Name = "tukinyu2"
        Me.tukinyu2.shoketa = 0
        Me.tukinyu2.Shosu = False
        Me.tukinyu2.Size = New System.Drawing.Size(40, 24)
        Me.tukinyu2.TabEnter = True
        Me.tukinyu2.TabIndex = 1
        Me.tukinyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu2.Value = "0"
        Me.tukinyu2.zeroketa = 4
        '
        'tukinyu1
        '
        Me.tukinyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tukinyu1.Canma = False
        Me.tukinyu1.hyozero = False
        Me.tukinyu1.Location = New System.Drawing.Point(191, 58)
        Me.tukinyu1.Name = "tukinyu1"
        Me.tukinyu1.shoketa = 0
        Me.tukinyu1.Shosu = False
        Me.tukinyu1.Size = New System.Drawing.Size(40, 24)
        Me.tukinyu1.TabEnter = True
        Me.tukinyu1.TabIndex = 0
        Me.tukinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu1.Value = "0"
        Me.tukinyu1.zeroketa = 4
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.tukinyu2)
        Me.Panel1.Controls.Add(Me.tukinyu1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(119, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 282)
        Me.Panel1.TabIndex = 4
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(25, 239)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(84, 38)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "プレビュー"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(327, 237)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 40)
        Me.Button8.TabIndex = 10
        Me.Button8.Text = "終了"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(115, 237)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(206, 40)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "印刷の実行"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(265, 208)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(222, 25)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "消費税一覧表"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(129, 146)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(221, 25)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "伝票順"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(129, 119)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(221, 25)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "日付順・入力順"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(129, 89)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(221, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "日付順"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(356, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 26)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "月まで"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(237, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 26)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "月から"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(52, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "印刷月は"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lime
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(103, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "仕訳帳の印刷"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frmsiwakeprn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 426)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmsiwakeprn"
        Me.Text = "仕訳帳の印刷"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CsmDocument1 As CsmCtl.CsmDocument
    Friend WithEvents hyoushogo As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents hyoujinendo As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents tukinyu2 As CsmCtl.textex
    Friend WithEvents tukinyu1 As CsmCtl.textex
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
