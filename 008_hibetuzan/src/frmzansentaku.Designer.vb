<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmzansentaku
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
        Me.kamokuhyou = New System.Windows.Forms.Panel()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.lblkamo = New System.Windows.Forms.Label()
        Me.lblupdn = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblkamoku1 = New System.Windows.Forms.Label()
        Me.lblkamoku2 = New System.Windows.Forms.Label()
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
        Me.lblhyoudai = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.suikamokunyu = New CsmCtl.textex()
        Me.suihojonyu = New CsmCtl.textex()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tukinyu = New CsmCtl.textex()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.hojomei1 = New System.Windows.Forms.Label()
        Me.suikamomei = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.kamokuhyou.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(61, 12)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 123
        Me.kamokuhyou.Visible = False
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
        Me.lblupdn.Text = "前項目=PgUp　次項目=PgDn"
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.suikamokunyu)
        Me.Panel2.Location = New System.Drawing.Point(142, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(98, 31)
        Me.Panel2.TabIndex = 4
        '
        'suikamokunyu
        '
        Me.suikamokunyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.suikamokunyu.Canma = False
        Me.suikamokunyu.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.suikamokunyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suikamokunyu.hyozero = False
        Me.suikamokunyu.Location = New System.Drawing.Point(10, 8)
        Me.suikamokunyu.Name = "suikamokunyu"
        Me.suikamokunyu.shoketa = 0
        Me.suikamokunyu.Shosu = False
        Me.suikamokunyu.Size = New System.Drawing.Size(74, 15)
        Me.suikamokunyu.TabEnter = False
        Me.suikamokunyu.TabIndex = 1
        Me.suikamokunyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suikamokunyu.Value = "0"
        Me.suikamokunyu.zeroketa = 4
        '
        'suihojonyu
        '
        Me.suihojonyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.suihojonyu.Canma = True
        Me.suihojonyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suihojonyu.hyozero = False
        Me.suihojonyu.Location = New System.Drawing.Point(13, 8)
        Me.suihojonyu.Name = "suihojonyu"
        Me.suihojonyu.shoketa = 0
        Me.suihojonyu.Shosu = False
        Me.suihojonyu.Size = New System.Drawing.Size(47, 15)
        Me.suihojonyu.TabEnter = True
        Me.suihojonyu.TabIndex = 1
        Me.suihojonyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suihojonyu.Value = "0"
        Me.suihojonyu.zeroketa = 4
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.suihojonyu)
        Me.Panel3.Location = New System.Drawing.Point(166, 87)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(74, 31)
        Me.Panel3.TabIndex = 5
        Me.Panel3.Visible = False
        '
        'tukinyu
        '
        Me.tukinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu.Canma = True
        Me.tukinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu.hyozero = False
        Me.tukinyu.Location = New System.Drawing.Point(13, 6)
        Me.tukinyu.Name = "tukinyu"
        Me.tukinyu.shoketa = 0
        Me.tukinyu.Shosu = False
        Me.tukinyu.Size = New System.Drawing.Size(48, 15)
        Me.tukinyu.TabEnter = False
        Me.tukinyu.TabIndex = 2
        Me.tukinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu.Value = "0"
        Me.tukinyu.zeroketa = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(267, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 36)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "終了（ＥＳＣ）"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(204, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 31)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "月分"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hojomei1
        '
        Me.hojomei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hojomei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hojomei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hojomei1.Location = New System.Drawing.Point(246, 87)
        Me.hojomei1.Name = "hojomei1"
        Me.hojomei1.Size = New System.Drawing.Size(129, 31)
        Me.hojomei1.TabIndex = 2
        Me.hojomei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hojomei1.Visible = False
        '
        'suikamomei
        '
        Me.suikamomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.suikamomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suikamomei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suikamomei.Location = New System.Drawing.Point(246, 44)
        Me.suikamomei.Name = "suikamomei"
        Me.suikamomei.Size = New System.Drawing.Size(194, 31)
        Me.suikamomei.TabIndex = 1
        Me.suikamomei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.tukinyu)
        Me.Panel4.Location = New System.Drawing.Point(126, 133)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(72, 31)
        Me.Panel4.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.hojomei1)
        Me.Panel1.Controls.Add(Me.suikamomei)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(175, 194)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 171)
        Me.Panel1.TabIndex = 124
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 31)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "補助(全体はゼロ)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Cyan
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 31)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "勘定科目"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(63, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 31)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "日別残表示の選択"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(30, 266)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 31)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "集計中"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'frmzansentaku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 386)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmzansentaku"
        Me.Text = "日別算表示"
        Me.kamokuhyou.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Public WithEvents lblkamo As System.Windows.Forms.Label
    Friend WithEvents lblupdn As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents lblkamoku1 As System.Windows.Forms.Label
    Public WithEvents lblkamoku2 As System.Windows.Forms.Label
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
    Friend WithEvents lblhyoudai As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents suikamokunyu As CsmCtl.textex
    Friend WithEvents suihojonyu As CsmCtl.textex
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents tukinyu As CsmCtl.textex
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents hojomei1 As System.Windows.Forms.Label
    Friend WithEvents suikamomei As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
