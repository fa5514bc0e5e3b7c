<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkensaku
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
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblkamoku7 = New System.Windows.Forms.Label()
        Me.kstekiyoumei = New CsmCtl.textmoji()
        Me.ksaitesakimei = New CsmCtl.textmoji()
        Me.lblkamoku8 = New System.Windows.Forms.Label()
        Me.kstekiyouban = New CsmCtl.textex()
        Me.ksaitesakiban = New CsmCtl.textex()
        Me.lblkamoku6 = New System.Windows.Forms.Label()
        Me.kskasikingaku = New CsmCtl.textex()
        Me.lblkamoku5 = New System.Windows.Forms.Label()
        Me.kskarikingaku = New CsmCtl.textex()
        Me.kskasishou = New CsmCtl.textex()
        Me.lblkamoku9 = New System.Windows.Forms.Label()
        Me.kskasihojo = New CsmCtl.textex()
        Me.lblkamoku10 = New System.Windows.Forms.Label()
        Me.kskasikamoku = New CsmCtl.textex()
        Me.lblkamoku11 = New System.Windows.Forms.Label()
        Me.kskarihojo = New CsmCtl.textex()
        Me.kskarishou = New CsmCtl.textex()
        Me.lblkamoku4 = New System.Windows.Forms.Label()
        Me.kskarikamoku = New CsmCtl.textex()
        Me.kshinyu = New CsmCtl.textex()
        Me.lblkamoku2 = New System.Windows.Forms.Label()
        Me.lblkamoku3 = New System.Windows.Forms.Label()
        Me.kstukinyu = New CsmCtl.textex()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblkamoku12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lablsuihy2 = New System.Windows.Forms.Label()
        Me.lablsuihy1 = New System.Windows.Forms.Label()
        Me.lblsuihy6 = New System.Windows.Forms.Label()
        Me.lablsuihy3 = New System.Windows.Forms.Label()
        Me.lblkamoku13 = New System.Windows.Forms.Label()
        Me.lblkamoku15 = New System.Windows.Forms.Label()
        Me.lblsuihy5 = New System.Windows.Forms.Label()
        Me.lablsuihy4 = New System.Windows.Forms.Label()
        Me.lblkamoku14 = New System.Windows.Forms.Label()
        Me.lblkamoku1 = New System.Windows.Forms.Label()
        Me.kskasihojomei = New System.Windows.Forms.Label()
        Me.kskasishoumei = New System.Windows.Forms.Label()
        Me.kskasikamomei = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.kskarishoumei = New System.Windows.Forms.Label()
        Me.lablsuihy8 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lablsuihy15 = New System.Windows.Forms.Label()
        Me.kskarikamomei = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.kskarihojomei = New System.Windows.Forms.Label()
        Me.lablsuihy16 = New System.Windows.Forms.Label()
        Me.lablsuihy9 = New System.Windows.Forms.Label()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblkamo = New System.Windows.Forms.Label()
        Me.lblupdn = New System.Windows.Forms.Label()
        Me.kamokuhyou = New System.Windows.Forms.Panel()
        Me.lblhyoudai = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.kamokuhyou.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(314, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(215, 34)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "検索項目の入力"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'kstekiyoumei
        '
        Me.kstekiyoumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kstekiyoumei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kstekiyoumei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.kstekiyoumei.Location = New System.Drawing.Point(785, 54)
        Me.kstekiyoumei.Name = "kstekiyoumei"
        Me.kstekiyoumei.Size = New System.Drawing.Size(187, 18)
        Me.kstekiyoumei.TabEnter = False
        Me.kstekiyoumei.TabIndex = 282
        '
        'ksaitesakimei
        '
        Me.ksaitesakimei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ksaitesakimei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ksaitesakimei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ksaitesakimei.Location = New System.Drawing.Point(785, 36)
        Me.ksaitesakimei.Name = "ksaitesakimei"
        Me.ksaitesakimei.Size = New System.Drawing.Size(187, 18)
        Me.ksaitesakimei.TabEnter = False
        Me.ksaitesakimei.TabIndex = 280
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
        'kstekiyouban
        '
        Me.kstekiyouban.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kstekiyouban.Canma = True
        Me.kstekiyouban.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kstekiyouban.hyozero = False
        Me.kstekiyouban.Location = New System.Drawing.Point(750, 54)
        Me.kstekiyouban.Name = "kstekiyouban"
        Me.kstekiyouban.shoketa = 0
        Me.kstekiyouban.Shosu = False
        Me.kstekiyouban.Size = New System.Drawing.Size(35, 18)
        Me.kstekiyouban.TabEnter = False
        Me.kstekiyouban.TabIndex = 281
        Me.kstekiyouban.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kstekiyouban.Value = "0"
        Me.kstekiyouban.zeroketa = 4
        '
        'ksaitesakiban
        '
        Me.ksaitesakiban.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ksaitesakiban.Canma = True
        Me.ksaitesakiban.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ksaitesakiban.hyozero = False
        Me.ksaitesakiban.Location = New System.Drawing.Point(750, 36)
        Me.ksaitesakiban.Name = "ksaitesakiban"
        Me.ksaitesakiban.shoketa = 0
        Me.ksaitesakiban.Shosu = False
        Me.ksaitesakiban.Size = New System.Drawing.Size(35, 18)
        Me.ksaitesakiban.TabEnter = False
        Me.ksaitesakiban.TabIndex = 279
        Me.ksaitesakiban.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ksaitesakiban.Value = "0"
        Me.ksaitesakiban.zeroketa = 4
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
        'kskasikingaku
        '
        Me.kskasikingaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kskasikingaku.Canma = True
        Me.kskasikingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasikingaku.hyozero = False
        Me.kskasikingaku.Location = New System.Drawing.Point(628, 48)
        Me.kskasikingaku.Name = "kskasikingaku"
        Me.kskasikingaku.shoketa = 0
        Me.kskasikingaku.Shosu = False
        Me.kskasikingaku.Size = New System.Drawing.Size(114, 15)
        Me.kskasikingaku.TabEnter = False
        Me.kskasikingaku.TabIndex = 278
        Me.kskasikingaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskasikingaku.Value = "0"
        Me.kskasikingaku.zeroketa = 4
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
        'kskarikingaku
        '
        Me.kskarikingaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kskarikingaku.Canma = True
        Me.kskarikingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarikingaku.hyozero = False
        Me.kskarikingaku.Location = New System.Drawing.Point(495, 48)
        Me.kskarikingaku.Name = "kskarikingaku"
        Me.kskarikingaku.shoketa = 0
        Me.kskarikingaku.Shosu = False
        Me.kskarikingaku.Size = New System.Drawing.Size(114, 15)
        Me.kskarikingaku.TabEnter = False
        Me.kskarikingaku.TabIndex = 277
        Me.kskarikingaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskarikingaku.Value = "0"
        Me.kskarikingaku.zeroketa = 4
        '
        'kskasishou
        '
        Me.kskasishou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kskasishou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskasishou.Canma = True
        Me.kskasishou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasishou.hyozero = False
        Me.kskasishou.Location = New System.Drawing.Point(344, 36)
        Me.kskasishou.Name = "kskasishou"
        Me.kskasishou.shoketa = 0
        Me.kskasishou.Shosu = False
        Me.kskasishou.Size = New System.Drawing.Size(29, 18)
        Me.kskasishou.TabEnter = False
        Me.kskasishou.TabIndex = 275
        Me.kskasishou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskasishou.Value = "0"
        Me.kskasishou.zeroketa = 4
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
        'kskasihojo
        '
        Me.kskasihojo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskasihojo.Canma = True
        Me.kskasihojo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasihojo.hyozero = False
        Me.kskasihojo.Location = New System.Drawing.Point(344, 54)
        Me.kskasihojo.Name = "kskasihojo"
        Me.kskasihojo.shoketa = 0
        Me.kskasihojo.Shosu = False
        Me.kskasihojo.Size = New System.Drawing.Size(29, 18)
        Me.kskasihojo.TabEnter = False
        Me.kskasihojo.TabIndex = 276
        Me.kskasihojo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskasihojo.Value = "0"
        Me.kskasihojo.zeroketa = 4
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
        'kskasikamoku
        '
        Me.kskasikamoku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kskasikamoku.Canma = True
        Me.kskasikamoku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasikamoku.hyozero = False
        Me.kskasikamoku.Location = New System.Drawing.Point(302, 48)
        Me.kskasikamoku.Name = "kskasikamoku"
        Me.kskasikamoku.shoketa = 0
        Me.kskasikamoku.Shosu = False
        Me.kskasikamoku.Size = New System.Drawing.Size(35, 15)
        Me.kskasikamoku.TabEnter = False
        Me.kskasikamoku.TabIndex = 274
        Me.kskasikamoku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskasikamoku.Value = "0"
        Me.kskasikamoku.zeroketa = 4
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
        'kskarihojo
        '
        Me.kskarihojo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskarihojo.Canma = True
        Me.kskarihojo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarihojo.hyozero = False
        Me.kskarihojo.Location = New System.Drawing.Point(154, 54)
        Me.kskarihojo.Name = "kskarihojo"
        Me.kskarihojo.shoketa = 0
        Me.kskarihojo.Shosu = False
        Me.kskarihojo.Size = New System.Drawing.Size(29, 18)
        Me.kskarihojo.TabEnter = False
        Me.kskarihojo.TabIndex = 273
        Me.kskarihojo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskarihojo.Value = "0"
        Me.kskarihojo.zeroketa = 4
        '
        'kskarishou
        '
        Me.kskarishou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kskarishou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskarishou.Canma = True
        Me.kskarishou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarishou.hyozero = False
        Me.kskarishou.Location = New System.Drawing.Point(154, 36)
        Me.kskarishou.Name = "kskarishou"
        Me.kskarishou.shoketa = 0
        Me.kskarishou.Shosu = False
        Me.kskarishou.Size = New System.Drawing.Size(29, 18)
        Me.kskarishou.TabEnter = False
        Me.kskarishou.TabIndex = 272
        Me.kskarishou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskarishou.Value = "0"
        Me.kskarishou.zeroketa = 4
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
        'kskarikamoku
        '
        Me.kskarikamoku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kskarikamoku.Canma = True
        Me.kskarikamoku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarikamoku.hyozero = False
        Me.kskarikamoku.Location = New System.Drawing.Point(113, 48)
        Me.kskarikamoku.Name = "kskarikamoku"
        Me.kskarikamoku.shoketa = 0
        Me.kskarikamoku.Shosu = False
        Me.kskarikamoku.Size = New System.Drawing.Size(35, 15)
        Me.kskarikamoku.TabEnter = False
        Me.kskarikamoku.TabIndex = 271
        Me.kskarikamoku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kskarikamoku.Value = "0"
        Me.kskarikamoku.zeroketa = 4
        '
        'kshinyu
        '
        Me.kshinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kshinyu.Canma = True
        Me.kshinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kshinyu.hyozero = False
        Me.kshinyu.Location = New System.Drawing.Point(60, 48)
        Me.kshinyu.Name = "kshinyu"
        Me.kshinyu.shoketa = 0
        Me.kshinyu.Shosu = False
        Me.kshinyu.Size = New System.Drawing.Size(35, 15)
        Me.kshinyu.TabEnter = False
        Me.kshinyu.TabIndex = 270
        Me.kshinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kshinyu.Value = "0"
        Me.kshinyu.zeroketa = 4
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
        'kstukinyu
        '
        Me.kstukinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kstukinyu.Canma = True
        Me.kstukinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kstukinyu.hyozero = False
        Me.kstukinyu.Location = New System.Drawing.Point(14, 48)
        Me.kstukinyu.Name = "kstukinyu"
        Me.kstukinyu.shoketa = 0
        Me.kstukinyu.Shosu = False
        Me.kstukinyu.Size = New System.Drawing.Size(35, 15)
        Me.kstukinyu.TabEnter = False
        Me.kstukinyu.TabIndex = 269
        Me.kstukinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kstukinyu.Value = "0"
        Me.kstukinyu.zeroketa = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 36)
        Me.Label4.TabIndex = 263
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 36)
        Me.Label1.TabIndex = 262
        Me.Label1.Text = "月"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(290, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 36)
        Me.Label3.TabIndex = 261
        Me.Label3.Text = "貸方科目"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy2
        '
        Me.lablsuihy2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lablsuihy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy2.Location = New System.Drawing.Point(100, 0)
        Me.lablsuihy2.Name = "lablsuihy2"
        Me.lablsuihy2.Size = New System.Drawing.Size(190, 36)
        Me.lablsuihy2.TabIndex = 259
        Me.lablsuihy2.Text = "借方科目"
        Me.lablsuihy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy1
        '
        Me.lablsuihy1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lablsuihy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy1.Location = New System.Drawing.Point(54, 0)
        Me.lablsuihy1.Name = "lablsuihy1"
        Me.lablsuihy1.Size = New System.Drawing.Size(46, 36)
        Me.lablsuihy1.TabIndex = 255
        Me.lablsuihy1.Text = "日"
        Me.lablsuihy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblsuihy6
        '
        Me.lblsuihy6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblsuihy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsuihy6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsuihy6.Location = New System.Drawing.Point(615, 0)
        Me.lblsuihy6.Name = "lblsuihy6"
        Me.lblsuihy6.Size = New System.Drawing.Size(135, 36)
        Me.lblsuihy6.TabIndex = 257
        Me.lblsuihy6.Text = "貸方金額"
        Me.lblsuihy6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy3
        '
        Me.lablsuihy3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lablsuihy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy3.Location = New System.Drawing.Point(750, 0)
        Me.lablsuihy3.Name = "lablsuihy3"
        Me.lablsuihy3.Size = New System.Drawing.Size(222, 18)
        Me.lablsuihy3.TabIndex = 256
        Me.lablsuihy3.Text = "支払先又は入金先"
        Me.lablsuihy3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lblsuihy5
        '
        Me.lblsuihy5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblsuihy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsuihy5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsuihy5.Location = New System.Drawing.Point(480, 0)
        Me.lblsuihy5.Name = "lblsuihy5"
        Me.lblsuihy5.Size = New System.Drawing.Size(135, 36)
        Me.lblsuihy5.TabIndex = 258
        Me.lblsuihy5.Text = "借方金額"
        Me.lblsuihy5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy4
        '
        Me.lablsuihy4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lablsuihy4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy4.Location = New System.Drawing.Point(750, 18)
        Me.lablsuihy4.Name = "lablsuihy4"
        Me.lablsuihy4.Size = New System.Drawing.Size(222, 18)
        Me.lablsuihy4.TabIndex = 260
        Me.lablsuihy4.Text = "摘要"
        Me.lablsuihy4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'kskasihojomei
        '
        Me.kskasihojomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kskasihojomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskasihojomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasihojomei.Location = New System.Drawing.Point(424, 54)
        Me.kskasihojomei.Name = "kskasihojomei"
        Me.kskasihojomei.Size = New System.Drawing.Size(56, 18)
        Me.kskasihojomei.TabIndex = 125
        Me.kskasihojomei.Text = "補助名"
        Me.kskasihojomei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kskasishoumei
        '
        Me.kskasishoumei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kskasishoumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskasishoumei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasishoumei.Location = New System.Drawing.Point(373, 54)
        Me.kskasishoumei.Name = "kskasishoumei"
        Me.kskasishoumei.Size = New System.Drawing.Size(51, 18)
        Me.kskasishoumei.TabIndex = 124
        Me.kskasishoumei.Text = "消費区"
        Me.kskasishoumei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kskasikamomei
        '
        Me.kskasikamomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kskasikamomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskasikamomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskasikamomei.Location = New System.Drawing.Point(373, 36)
        Me.kskasikamomei.Name = "kskasikamomei"
        Me.kskasikamomei.Size = New System.Drawing.Size(107, 18)
        Me.kskasikamomei.TabIndex = 123
        Me.kskasikamomei.Text = "科目名"
        Me.kskasikamomei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(290, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 36)
        Me.Label2.TabIndex = 122
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kskarishoumei
        '
        Me.kskarishoumei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kskarishoumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskarishoumei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarishoumei.Location = New System.Drawing.Point(183, 54)
        Me.kskarishoumei.Name = "kskarishoumei"
        Me.kskarishoumei.Size = New System.Drawing.Size(51, 18)
        Me.kskarishoumei.TabIndex = 121
        Me.kskarishoumei.Text = "消費区"
        Me.kskarishoumei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lablsuihy8
        '
        Me.lablsuihy8.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy8.Location = New System.Drawing.Point(54, 36)
        Me.lablsuihy8.Name = "lablsuihy8"
        Me.lablsuihy8.Size = New System.Drawing.Size(46, 36)
        Me.lablsuihy8.TabIndex = 116
        Me.lablsuihy8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lablsuihy15
        '
        Me.lablsuihy15.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy15.Location = New System.Drawing.Point(480, 36)
        Me.lablsuihy15.Name = "lablsuihy15"
        Me.lablsuihy15.Size = New System.Drawing.Size(135, 36)
        Me.lablsuihy15.TabIndex = 117
        Me.lablsuihy15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kskarikamomei
        '
        Me.kskarikamomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kskarikamomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskarikamomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarikamomei.Location = New System.Drawing.Point(183, 36)
        Me.kskarikamomei.Name = "kskarikamomei"
        Me.kskarikamomei.Size = New System.Drawing.Size(107, 18)
        Me.kskarikamomei.TabIndex = 114
        Me.kskarikamomei.Text = "科目名"
        Me.kskarikamomei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.kstekiyoumei)
        Me.Panel1.Controls.Add(Me.ksaitesakimei)
        Me.Panel1.Controls.Add(Me.kstekiyouban)
        Me.Panel1.Controls.Add(Me.ksaitesakiban)
        Me.Panel1.Controls.Add(Me.kskasikingaku)
        Me.Panel1.Controls.Add(Me.kskarikingaku)
        Me.Panel1.Controls.Add(Me.kskasihojo)
        Me.Panel1.Controls.Add(Me.kskasishou)
        Me.Panel1.Controls.Add(Me.kskasikamoku)
        Me.Panel1.Controls.Add(Me.kskarihojo)
        Me.Panel1.Controls.Add(Me.kskarishou)
        Me.Panel1.Controls.Add(Me.kskarikamoku)
        Me.Panel1.Controls.Add(Me.kshinyu)
        Me.Panel1.Controls.Add(Me.kstukinyu)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lablsuihy2)
        Me.Panel1.Controls.Add(Me.lablsuihy1)
        Me.Panel1.Controls.Add(Me.lablsuihy3)
        Me.Panel1.Controls.Add(Me.lblsuihy6)
        Me.Panel1.Controls.Add(Me.lblsuihy5)
        Me.Panel1.Controls.Add(Me.lablsuihy4)
        Me.Panel1.Controls.Add(Me.kskasihojomei)
        Me.Panel1.Controls.Add(Me.kskasishoumei)
        Me.Panel1.Controls.Add(Me.kskasikamomei)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.kskarishoumei)
        Me.Panel1.Controls.Add(Me.lablsuihy15)
        Me.Panel1.Controls.Add(Me.lablsuihy8)
        Me.Panel1.Controls.Add(Me.kskarikamomei)
        Me.Panel1.Controls.Add(Me.kskarihojomei)
        Me.Panel1.Controls.Add(Me.lablsuihy16)
        Me.Panel1.Controls.Add(Me.lablsuihy9)
        Me.Panel1.Location = New System.Drawing.Point(21, 231)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 94)
        Me.Panel1.TabIndex = 156
        '
        'kskarihojomei
        '
        Me.kskarihojomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kskarihojomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kskarihojomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kskarihojomei.Location = New System.Drawing.Point(234, 54)
        Me.kskarihojomei.Name = "kskarihojomei"
        Me.kskarihojomei.Size = New System.Drawing.Size(56, 18)
        Me.kskarihojomei.TabIndex = 115
        Me.kskarihojomei.Text = "補助名"
        Me.kskarihojomei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lablsuihy16
        '
        Me.lablsuihy16.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy16.Location = New System.Drawing.Point(615, 36)
        Me.lablsuihy16.Name = "lablsuihy16"
        Me.lablsuihy16.Size = New System.Drawing.Size(135, 36)
        Me.lablsuihy16.TabIndex = 118
        Me.lablsuihy16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy9
        '
        Me.lablsuihy9.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy9.Location = New System.Drawing.Point(100, 36)
        Me.lablsuihy9.Name = "lablsuihy9"
        Me.lablsuihy9.Size = New System.Drawing.Size(54, 36)
        Me.lablsuihy9.TabIndex = 119
        Me.lablsuihy9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Location = New System.Drawing.Point(21, 191)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(984, 42)
        Me.Panel2.TabIndex = 157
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
        Me.lblupdn.TabIndex = 38
        Me.lblupdn.Text = "前項目=PgUp　次項目=PgDn"
        Me.lblupdn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(145, 19)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 158
        Me.kamokuhyou.Visible = False
        '
        'lblhyoudai
        '
        Me.lblhyoudai.BackColor = System.Drawing.Color.Red
        Me.lblhyoudai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhyoudai.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblhyoudai.ForeColor = System.Drawing.Color.White
        Me.lblhyoudai.Location = New System.Drawing.Point(284, 9)
        Me.lblhyoudai.Name = "lblhyoudai"
        Me.lblhyoudai.Size = New System.Drawing.Size(145, 30)
        Me.lblhyoudai.TabIndex = 8
        Me.lblhyoudai.Text = "勘定科目"
        Me.lblhyoudai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 26)
        Me.Label5.TabIndex = 159
        Me.Label5.Text = "label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmkensaku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 348)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Name = "frmkensaku"
        Me.Text = "仕訳の検索"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.kamokuhyou.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents lblkamoku7 As System.Windows.Forms.Label
    Friend WithEvents kstekiyoumei As CsmCtl.textmoji
    Friend WithEvents ksaitesakimei As CsmCtl.textmoji
    Public WithEvents lblkamoku8 As System.Windows.Forms.Label
    Friend WithEvents kstekiyouban As CsmCtl.textex
    Friend WithEvents ksaitesakiban As CsmCtl.textex
    Public WithEvents lblkamoku6 As System.Windows.Forms.Label
    Friend WithEvents kskasikingaku As CsmCtl.textex
    Public WithEvents lblkamoku5 As System.Windows.Forms.Label
    Friend WithEvents kskarikingaku As CsmCtl.textex
    Friend WithEvents kskasishou As CsmCtl.textex
    Public WithEvents lblkamoku9 As System.Windows.Forms.Label
    Friend WithEvents kskasihojo As CsmCtl.textex
    Public WithEvents lblkamoku10 As System.Windows.Forms.Label
    Friend WithEvents kskasikamoku As CsmCtl.textex
    Public WithEvents lblkamoku11 As System.Windows.Forms.Label
    Friend WithEvents kskarihojo As CsmCtl.textex
    Friend WithEvents kskarishou As CsmCtl.textex
    Public WithEvents lblkamoku4 As System.Windows.Forms.Label
    Friend WithEvents kskarikamoku As CsmCtl.textex
    Friend WithEvents kshinyu As CsmCtl.textex
    Public WithEvents lblkamoku2 As System.Windows.Forms.Label
    Public WithEvents lblkamoku3 As System.Windows.Forms.Label
    Friend WithEvents kstukinyu As CsmCtl.textex
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblkamoku12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy2 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy1 As System.Windows.Forms.Label
    Friend WithEvents lblsuihy6 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy3 As System.Windows.Forms.Label
    Public WithEvents lblkamoku13 As System.Windows.Forms.Label
    Public WithEvents lblkamoku15 As System.Windows.Forms.Label
    Friend WithEvents lblsuihy5 As System.Windows.Forms.Label
    Friend WithEvents lablsuihy4 As System.Windows.Forms.Label
    Public WithEvents lblkamoku14 As System.Windows.Forms.Label
    Public WithEvents lblkamoku1 As System.Windows.Forms.Label
    Public WithEvents kskasihojomei As System.Windows.Forms.Label
    Public WithEvents kskasishoumei As System.Windows.Forms.Label
    Public WithEvents kskasikamomei As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents kskarishoumei As System.Windows.Forms.Label
    Public WithEvents lablsuihy8 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lablsuihy15 As System.Windows.Forms.Label
    Public WithEvents kskarikamomei As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents kskarihojomei As System.Windows.Forms.Label
    Friend WithEvents lablsuihy16 As System.Windows.Forms.Label
    Public WithEvents lablsuihy9 As System.Windows.Forms.Label
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents lblkamo As System.Windows.Forms.Label
    Friend WithEvents lblupdn As System.Windows.Forms.Label
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
    Friend WithEvents lblhyoudai As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
End Class
