<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmzanhyouji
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblkamoku = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblhojo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbltuki = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.zanhyou = New System.Windows.Forms.DataGridView()
        Me.colhi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colkari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colkasi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colzan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.zanhyou, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblkamoku)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblhojo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lbltuki)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(788, 92)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "日別残高表示"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Cyan
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 31)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "勘定科目"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblkamoku
        '
        Me.lblkamoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblkamoku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku.Location = New System.Drawing.Point(107, 50)
        Me.lblkamoku.Name = "lblkamoku"
        Me.lblkamoku.Size = New System.Drawing.Size(196, 31)
        Me.lblkamoku.TabIndex = 3
        Me.lblkamoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(312, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 31)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "補　助"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhojo
        '
        Me.lblhojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhojo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblhojo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblhojo.Location = New System.Drawing.Point(375, 50)
        Me.lblhojo.Name = "lblhojo"
        Me.lblhojo.Size = New System.Drawing.Size(129, 31)
        Me.lblhojo.TabIndex = 5
        Me.lblhojo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(513, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 31)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltuki
        '
        Me.lbltuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltuki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltuki.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltuki.Location = New System.Drawing.Point(576, 50)
        Me.lbltuki.Name = "lbltuki"
        Me.lbltuki.Size = New System.Drawing.Size(100, 31)
        Me.lbltuki.TabIndex = 7
        Me.lbltuki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(600, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "終了（ＥＳＣ）"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'zanhyou
        '
        Me.zanhyou.AllowUserToAddRows = False
        Me.zanhyou.AllowUserToDeleteRows = False
        Me.zanhyou.AllowUserToResizeRows = False
        Me.zanhyou.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.zanhyou.BackgroundColor = System.Drawing.Color.White
        Me.zanhyou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.zanhyou.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colhi, Me.colkari, Me.colkasi, Me.colzan})
        Me.zanhyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zanhyou.Location = New System.Drawing.Point(12, 110)
        Me.zanhyou.MultiSelect = False
        Me.zanhyou.Name = "zanhyou"
        Me.zanhyou.ReadOnly = True
        Me.zanhyou.RowHeadersVisible = False
        Me.zanhyou.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.zanhyou.Size = New System.Drawing.Size(788, 396)
        Me.zanhyou.TabIndex = 2
        '
        'colhi
        '
        Me.colhi.HeaderText = "日付"
        Me.colhi.Name = "colhi"
        Me.colhi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'colkari
        '
        Me.colkari.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colkari.HeaderText = "借方"
        Me.colkari.Name = "colkari"
        Me.colkari.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'colkasi
        '
        Me.colkasi.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colkasi.HeaderText = "貸方"
        Me.colkasi.Name = "colkasi"
        Me.colkasi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'colzan
        '
        Me.colzan.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colzan.HeaderText = "残高"
        Me.colzan.Name = "colzan"
        Me.colzan.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmzanhyouji
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 518)
        Me.Controls.Add(Me.zanhyou)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "frmzanhyouji"
        Me.Text = "日別残高表示"
        Me.Panel1.ResumeLayout(False)
        CType(Me.zanhyou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblkamoku As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblhojo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbltuki As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents zanhyou As System.Windows.Forms.DataGridView
    Friend WithEvents colhi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colkari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colkasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colzan As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
