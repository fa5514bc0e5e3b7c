<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmprngurafu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmprngurafu))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.hyoujinendo = New System.Windows.Forms.Label()
        Me.hyoushogo = New System.Windows.Forms.Label()
        Me.lblkamoku1 = New System.Windows.Forms.Label()
        Me.kamokunyu2 = New CsmCtl.textex()
        Me.kamokunyu1 = New CsmCtl.textex()
        Me.lblkamoku2 = New System.Windows.Forms.Label()
        Me.lblkamo = New System.Windows.Forms.Label()
        Me.lblupdn = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblkamoku3 = New System.Windows.Forms.Label()
        Me.lblkamoku4 = New System.Windows.Forms.Label()
        Me.lblkamoku5 = New System.Windows.Forms.Label()
        Me.lblkamoku6 = New System.Windows.Forms.Label()
        Me.lblkamoku7 = New System.Windows.Forms.Label()
        Me.lblkamoku8 = New System.Windows.Forms.Label()
        Me.lblkamoku9 = New System.Windows.Forms.Label()
        Me.lblkamoku10 = New System.Windows.Forms.Label()
        Me.lblkamoku11 = New System.Windows.Forms.Label()
        Me.lblkamoku12 = New System.Windows.Forms.Label()
        Me.lblkamoku13 = New System.Windows.Forms.Label()
        Me.lblkamoku14 = New System.Windows.Forms.Label()
        Me.lblkamoku15 = New System.Windows.Forms.Label()
        Me.kamokumei2 = New System.Windows.Forms.Label()
        Me.tukinyu = New CsmCtl.textex()
        Me.kamokumei1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.kamokuhyou = New System.Windows.Forms.Panel()
        Me.lblhyoudai = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Textex2 = New CsmCtl.textex()
        Me.Textex1 = New CsmCtl.textex()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hyoudai = New System.Windows.Forms.Label()
        Me.CsmDocument1 = New CsmCtl.CsmDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Textex3 = New CsmCtl.textex()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.kamokuhyou.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.hyoujinendo)
        Me.Panel3.Controls.Add(Me.hyoushogo)
        Me.Panel3.Location = New System.Drawing.Point(143, 174)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(485, 85)
        Me.Panel3.TabIndex = 28
        '
        'hyoujinendo
        '
        Me.hyoujinendo.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hyoujinendo.Location = New System.Drawing.Point(83, 42)
        Me.hyoujinendo.Name = "hyoujinendo"
        Me.hyoujinendo.Size = New System.Drawing.Size(303, 31)
        Me.hyoujinendo.TabIndex = 2
        Me.hyoujinendo.Text = "事業年度"
        Me.hyoujinendo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hyoushogo
        '
        Me.hyoushogo.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hyoushogo.Location = New System.Drawing.Point(83, 11)
        Me.hyoushogo.Name = "hyoushogo"
        Me.hyoushogo.Size = New System.Drawing.Size(303, 31)
        Me.hyoushogo.TabIndex = 1
        Me.hyoushogo.Text = "商号"
        Me.hyoushogo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblkamoku1
        '
        Me.lblkamoku1.BackColor = System.Drawing.Color.White
        Me.lblkamoku1.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku1.Location = New System.Drawing.Point(3, 0)
        Me.lblkamoku1.Name = "lblkamoku1"
        Me.lblkamoku1.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku1.TabIndex = 29
        Me.lblkamoku1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kamokunyu2
        '
        Me.kamokunyu2.Canma = False
        Me.kamokunyu2.hyozero = False
        Me.kamokunyu2.Location = New System.Drawing.Point(492, 134)
        Me.kamokunyu2.Name = "kamokunyu2"
        Me.kamokunyu2.shoketa = 0
        Me.kamokunyu2.Shosu = False
        Me.kamokunyu2.Size = New System.Drawing.Size(47, 19)
        Me.kamokunyu2.TabEnter = True
        Me.kamokunyu2.TabIndex = 2
        Me.kamokunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kamokunyu2.Value = "0"
        Me.kamokunyu2.zeroketa = 4
        '
        'kamokunyu1
        '
        Me.kamokunyu1.Canma = False
        Me.kamokunyu1.hyozero = False
        Me.kamokunyu1.Location = New System.Drawing.Point(257, 139)
        Me.kamokunyu1.Name = "kamokunyu1"
        Me.kamokunyu1.shoketa = 0
        Me.kamokunyu1.Shosu = False
        Me.kamokunyu1.Size = New System.Drawing.Size(47, 19)
        Me.kamokunyu1.TabEnter = True
        Me.kamokunyu1.TabIndex = 1
        Me.kamokunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kamokunyu1.Value = "0"
        Me.kamokunyu1.zeroketa = 4
        '
        'lblkamoku2
        '
        Me.lblkamoku2.BackColor = System.Drawing.Color.White
        Me.lblkamoku2.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku2.Location = New System.Drawing.Point(3, 20)
        Me.lblkamoku2.Name = "lblkamoku2"
        Me.lblkamoku2.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku2.TabIndex = 30
        Me.lblkamoku2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamo
        '
        Me.lblkamo.BackColor = System.Drawing.Color.Yellow
        Me.lblkamo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkamo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamo.Location = New System.Drawing.Point(141, 9)
        Me.lblkamo.Name = "lblkamo"
        Me.lblkamo.Size = New System.Drawing.Size(109, 26)
        Me.lblkamo.TabIndex = 32
        Me.lblkamo.Text = "表示"
        Me.lblkamo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblupdn
        '
        Me.lblupdn.BackColor = System.Drawing.Color.White
        Me.lblupdn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblupdn.CausesValidation = False
        Me.lblupdn.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblupdn.Location = New System.Drawing.Point(444, 13)
        Me.lblupdn.Name = "lblupdn"
        Me.lblupdn.Size = New System.Drawing.Size(222, 18)
        Me.lblupdn.TabIndex = 31
        Me.lblupdn.Text = "前項目=PageUp　次項目=PageDn"
        Me.lblupdn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku1)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku2)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku3)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku4)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku5)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku6)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku7)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku8)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku9)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku10)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku11)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku12)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku13)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku14)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblkamoku15)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(47, 42)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(619, 107)
        Me.FlowLayoutPanel1.TabIndex = 30
        '
        'lblkamoku3
        '
        Me.lblkamoku3.BackColor = System.Drawing.Color.White
        Me.lblkamoku3.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku3.Location = New System.Drawing.Point(3, 40)
        Me.lblkamoku3.Name = "lblkamoku3"
        Me.lblkamoku3.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku3.TabIndex = 31
        Me.lblkamoku3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku4
        '
        Me.lblkamoku4.BackColor = System.Drawing.Color.White
        Me.lblkamoku4.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku4.Location = New System.Drawing.Point(3, 60)
        Me.lblkamoku4.Name = "lblkamoku4"
        Me.lblkamoku4.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku4.TabIndex = 32
        Me.lblkamoku4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku5
        '
        Me.lblkamoku5.BackColor = System.Drawing.Color.White
        Me.lblkamoku5.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkamoku5.Location = New System.Drawing.Point(3, 80)
        Me.lblkamoku5.Name = "lblkamoku5"
        Me.lblkamoku5.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku5.TabIndex = 33
        Me.lblkamoku5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku6
        '
        Me.lblkamoku6.BackColor = System.Drawing.Color.White
        Me.lblkamoku6.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku6.Location = New System.Drawing.Point(209, 0)
        Me.lblkamoku6.Name = "lblkamoku6"
        Me.lblkamoku6.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku6.TabIndex = 34
        Me.lblkamoku6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku7
        '
        Me.lblkamoku7.BackColor = System.Drawing.Color.White
        Me.lblkamoku7.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku7.Location = New System.Drawing.Point(209, 20)
        Me.lblkamoku7.Name = "lblkamoku7"
        Me.lblkamoku7.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku7.TabIndex = 35
        Me.lblkamoku7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku8
        '
        Me.lblkamoku8.BackColor = System.Drawing.Color.White
        Me.lblkamoku8.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku8.Location = New System.Drawing.Point(209, 40)
        Me.lblkamoku8.Name = "lblkamoku8"
        Me.lblkamoku8.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku8.TabIndex = 36
        Me.lblkamoku8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku9
        '
        Me.lblkamoku9.BackColor = System.Drawing.Color.White
        Me.lblkamoku9.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku9.Location = New System.Drawing.Point(209, 60)
        Me.lblkamoku9.Name = "lblkamoku9"
        Me.lblkamoku9.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku9.TabIndex = 37
        Me.lblkamoku9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku10
        '
        Me.lblkamoku10.BackColor = System.Drawing.Color.White
        Me.lblkamoku10.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku10.Location = New System.Drawing.Point(209, 80)
        Me.lblkamoku10.Name = "lblkamoku10"
        Me.lblkamoku10.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku10.TabIndex = 38
        Me.lblkamoku10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku11
        '
        Me.lblkamoku11.BackColor = System.Drawing.Color.White
        Me.lblkamoku11.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku11.Location = New System.Drawing.Point(415, 0)
        Me.lblkamoku11.Name = "lblkamoku11"
        Me.lblkamoku11.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku11.TabIndex = 39
        Me.lblkamoku11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku12
        '
        Me.lblkamoku12.BackColor = System.Drawing.Color.White
        Me.lblkamoku12.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku12.Location = New System.Drawing.Point(415, 20)
        Me.lblkamoku12.Name = "lblkamoku12"
        Me.lblkamoku12.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku12.TabIndex = 40
        Me.lblkamoku12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku13
        '
        Me.lblkamoku13.BackColor = System.Drawing.Color.White
        Me.lblkamoku13.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku13.Location = New System.Drawing.Point(415, 40)
        Me.lblkamoku13.Name = "lblkamoku13"
        Me.lblkamoku13.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku13.TabIndex = 41
        Me.lblkamoku13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku14
        '
        Me.lblkamoku14.BackColor = System.Drawing.Color.White
        Me.lblkamoku14.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku14.Location = New System.Drawing.Point(415, 60)
        Me.lblkamoku14.Name = "lblkamoku14"
        Me.lblkamoku14.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku14.TabIndex = 42
        Me.lblkamoku14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkamoku15
        '
        Me.lblkamoku15.BackColor = System.Drawing.Color.White
        Me.lblkamoku15.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkamoku15.Location = New System.Drawing.Point(415, 80)
        Me.lblkamoku15.Name = "lblkamoku15"
        Me.lblkamoku15.Size = New System.Drawing.Size(200, 20)
        Me.lblkamoku15.TabIndex = 43
        Me.lblkamoku15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kamokumei2
        '
        Me.kamokumei2.BackColor = System.Drawing.Color.White
        Me.kamokumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kamokumei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kamokumei2.Location = New System.Drawing.Point(556, 130)
        Me.kamokumei2.Name = "kamokumei2"
        Me.kamokumei2.Size = New System.Drawing.Size(110, 28)
        Me.kamokumei2.TabIndex = 15
        Me.kamokumei2.Text = "科目選択"
        Me.kamokumei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tukinyu
        '
        Me.tukinyu.Canma = False
        Me.tukinyu.hyozero = False
        Me.tukinyu.Location = New System.Drawing.Point(263, 101)
        Me.tukinyu.Name = "tukinyu"
        Me.tukinyu.shoketa = 0
        Me.tukinyu.Shosu = False
        Me.tukinyu.Size = New System.Drawing.Size(47, 19)
        Me.tukinyu.TabEnter = True
        Me.tukinyu.TabIndex = 0
        Me.tukinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu.Value = "0"
        Me.tukinyu.zeroketa = 4
        '
        'kamokumei1
        '
        Me.kamokumei1.BackColor = System.Drawing.Color.White
        Me.kamokumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kamokumei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kamokumei1.Location = New System.Drawing.Point(310, 130)
        Me.kamokumei1.Name = "kamokumei1"
        Me.kamokumei1.Size = New System.Drawing.Size(110, 28)
        Me.kamokumei1.TabIndex = 14
        Me.kamokumei1.Text = "科目選択"
        Me.kamokumei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(423, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 28)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "～"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(121, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 28)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "科目コード"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(317, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 28)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "月まで"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblkirikae
        '
        Me.lblkirikae.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblkirikae.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblkirikae.CausesValidation = False
        Me.lblkirikae.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkirikae.Location = New System.Drawing.Point(6, 9)
        Me.lblkirikae.Name = "lblkirikae"
        Me.lblkirikae.Size = New System.Drawing.Size(129, 26)
        Me.lblkirikae.TabIndex = 37
        Me.lblkirikae.Text = "表示切替＝Ｆ９"
        Me.lblkirikae.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(121, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 28)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "期首から"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(158, 37)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 160
        Me.kamokuhyou.Visible = False
        '
        'lblhyoudai
        '
        Me.lblhyoudai.BackColor = System.Drawing.Color.Red
        Me.lblhyoudai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhyoudai.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblhyoudai.ForeColor = System.Drawing.Color.White
        Me.lblhyoudai.Location = New System.Drawing.Point(284, 9)
        Me.lblhyoudai.Name = "lblhyoudai"
        Me.lblhyoudai.Size = New System.Drawing.Size(145, 30)
        Me.lblhyoudai.TabIndex = 8
        Me.lblhyoudai.Text = "勘定科目"
        Me.lblhyoudai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.kamokunyu2)
        Me.Panel1.Controls.Add(Me.kamokunyu1)
        Me.Panel1.Controls.Add(Me.tukinyu)
        Me.Panel1.Controls.Add(Me.kamokumei2)
        Me.Panel1.Controls.Add(Me.kamokumei1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.hyoudai)
        Me.Panel1.Location = New System.Drawing.Point(130, 205)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 332)
        Me.Panel1.TabIndex = 161
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(297, 28)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "期首から"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Textex3)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Textex2)
        Me.Panel2.Controls.Add(Me.Textex1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Location = New System.Drawing.Point(471, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(246, 92)
        Me.Panel2.TabIndex = 33
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Lime
        Me.Label8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(186, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 24)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "千円"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Lime
        Me.Label4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(186, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 24)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "千円"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Textex2
        '
        Me.Textex2.Canma = False
        Me.Textex2.hyozero = False
        Me.Textex2.Location = New System.Drawing.Point(106, 65)
        Me.Textex2.Name = "Textex2"
        Me.Textex2.shoketa = 0
        Me.Textex2.Shosu = False
        Me.Textex2.Size = New System.Drawing.Size(72, 19)
        Me.Textex2.TabEnter = True
        Me.Textex2.TabIndex = 34
        Me.Textex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex2.Value = "0"
        Me.Textex2.zeroketa = 4
        '
        'Textex1
        '
        Me.Textex1.Canma = False
        Me.Textex1.hyozero = False
        Me.Textex1.Location = New System.Drawing.Point(106, 19)
        Me.Textex1.Name = "Textex1"
        Me.Textex1.shoketa = 0
        Me.Textex1.Shosu = False
        Me.Textex1.Size = New System.Drawing.Size(72, 19)
        Me.Textex1.TabEnter = True
        Me.Textex1.TabIndex = 33
        Me.Textex1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex1.Value = "0"
        Me.Textex1.zeroketa = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lime
        Me.Label7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 24)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "マイナス最大値"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lime
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 24)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "プラス最大値"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(19, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(112, 16)
        Me.CheckBox1.TabIndex = 30
        Me.CheckBox1.Text = "最大値を設定する"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(12, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 33)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "プレビュウ"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(471, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 33)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "終了"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(143, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 33)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "印刷の実行"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'hyoudai
        '
        Me.hyoudai.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hyoudai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hyoudai.Font = New System.Drawing.Font("HGS明朝E", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hyoudai.ForeColor = System.Drawing.Color.Blue
        Me.hyoudai.Location = New System.Drawing.Point(192, 16)
        Me.hyoudai.Name = "hyoudai"
        Me.hyoudai.Size = New System.Drawing.Size(271, 33)
        Me.hyoudai.TabIndex = 0
        Me.hyoudai.Text = "月別３期比較グラフの印刷"
        Me.hyoudai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CsmDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Textex3
        '
        Me.Textex3.Canma = False
        Me.Textex3.hyozero = False
        Me.Textex3.Location = New System.Drawing.Point(135, 40)
        Me.Textex3.Name = "Textex3"
        Me.Textex3.shoketa = 0
        Me.Textex3.Shosu = False
        Me.Textex3.Size = New System.Drawing.Size(43, 19)
        Me.Textex3.TabEnter = True
        Me.Textex3.TabIndex = 37
        Me.Textex3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex3.Value = "0"
        Me.Textex3.zeroketa = 4
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Lime
        Me.Label10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 24)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "プラス線数"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmprngurafu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 574)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmprngurafu"
        Me.Text = "グラフの印刷"
        Me.Panel3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.kamokuhyou.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents hyoujinendo As System.Windows.Forms.Label
    Protected WithEvents hyoushogo As System.Windows.Forms.Label
    Public WithEvents lblkamoku1 As System.Windows.Forms.Label
    Friend WithEvents kamokunyu2 As CsmCtl.textex
    Friend WithEvents kamokunyu1 As CsmCtl.textex
    Public WithEvents lblkamoku2 As System.Windows.Forms.Label
    Public WithEvents lblkamo As System.Windows.Forms.Label
    Friend WithEvents lblupdn As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents lblkamoku3 As System.Windows.Forms.Label
    Public WithEvents lblkamoku4 As System.Windows.Forms.Label
    Public WithEvents lblkamoku5 As System.Windows.Forms.Label
    Public WithEvents lblkamoku6 As System.Windows.Forms.Label
    Public WithEvents lblkamoku7 As System.Windows.Forms.Label
    Public WithEvents lblkamoku8 As System.Windows.Forms.Label
    Public WithEvents lblkamoku9 As System.Windows.Forms.Label
    Public WithEvents lblkamoku10 As System.Windows.Forms.Label
    Public WithEvents lblkamoku11 As System.Windows.Forms.Label
    Public WithEvents lblkamoku12 As System.Windows.Forms.Label
    Public WithEvents lblkamoku13 As System.Windows.Forms.Label
    Public WithEvents lblkamoku14 As System.Windows.Forms.Label
    Public WithEvents lblkamoku15 As System.Windows.Forms.Label
    Friend WithEvents kamokumei2 As System.Windows.Forms.Label
    Friend WithEvents tukinyu As CsmCtl.textex
    Friend WithEvents kamokumei1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
    Friend WithEvents lblhyoudai As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hyoudai As System.Windows.Forms.Label
    Friend WithEvents CsmDocument1 As CsmCtl.CsmDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Textex2 As CsmCtl.textex
    Friend WithEvents Textex1 As CsmCtl.textex
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Textex3 As CsmCtl.textex
End Class
