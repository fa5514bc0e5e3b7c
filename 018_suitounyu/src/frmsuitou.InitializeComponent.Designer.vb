Partial Class frmsuitou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tukishozan = New CsmCtl.textex()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.suikamokunyu = New CsmCtl.textex()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tukinyu = New CsmCtl.textex()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.suihojonyu = New CsmCtl.textex()
        Me.suishounyu = New CsmCtl.textex()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.suihojomei = New System.Windows.Forms.Label()
        Me.suishouhimei = New System.Windows.Forms.Label()
        Me.lblkamoku9 = New System.Windows.Forms.Label()
        Me.lblkamoku10 = New System.Windows.Forms.Label()
        Me.lblkamoku11 = New System.Windows.Forms.Label()
        Me.suikamomei = New System.Windows.Forms.Label()
        Me.lblkamoku12 = New System.Windows.Forms.Label()
        Me.lblkamoku13 = New System.Windows.Forms.Label()
        Me.lblhyoudai = New System.Windows.Forms.Label()
        Me.lblkamoku14 = New System.Windows.Forms.Label()
        Me.lblkamoku15 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblkamoku1 = New System.Windows.Forms.Label()
        Me.lblkamoku2 = New System.Windows.Forms.Label()
        Me.lblkamoku3 = New System.Windows.Forms.Label()
        Me.lblkamoku4 = New System.Windows.Forms.Label()
        Me.kamokuhyou = New System.Windows.Forms.Panel()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.lblkamo = New System.Windows.Forms.Label()
        Me.lblupdn = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblkamoku5 = New System.Windows.Forms.Label()
        Me.lblkamoku6 = New System.Windows.Forms.Label()
        Me.lblkamoku7 = New System.Windows.Forms.Label()
        Me.lblkamoku8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.kamokuhelp = New System.Windows.Forms.GroupBox()
        Me.sousa4 = New System.Windows.Forms.Label()
        Me.sousa3 = New System.Windows.Forms.Label()
        Me.sousa2 = New System.Windows.Forms.Label()
        Me.sousa1 = New System.Windows.Forms.Label()
        Me.koutouroku = New System.Windows.Forms.GroupBox()
        Me.aitesakimeinyu = New CsmCtl.textmoji()
        Me.aitesakikananyu = New CsmCtl.textmoji()
        Me.aitesakinonyu = New CsmCtl.textex()
        Me.aitesakicmd1 = New System.Windows.Forms.Button()
        Me.aitesakicmd2 = New System.Windows.Forms.Button()
        Me.lblhyou0 = New System.Windows.Forms.Label()
        Me.aitesakicmd0 = New System.Windows.Forms.Button()
        Me.lblhyou3 = New System.Windows.Forms.Label()
        Me.lblhyou2 = New System.Windows.Forms.Label()
        Me.aitesakicmd3 = New System.Windows.Forms.Button()
        Me.lblhyou1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.karikingaku6 = New CsmCtl.textex()
        Me.zannyu6 = New CsmCtl.textex()
        Me.zannyu5 = New CsmCtl.textex()
        Me.zannyu4 = New CsmCtl.textex()
        Me.zannyu3 = New CsmCtl.textex()
        Me.zannyu2 = New CsmCtl.textex()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.aitesakimei2 = New CsmCtl.textmoji()
        Me.tekiyouban6 = New CsmCtl.textex()
        Me.aitesakiban6 = New CsmCtl.textex()
        Me.tekiyouban5 = New CsmCtl.textex()
        Me.aitesakiban5 = New CsmCtl.textex()
        Me.tekiyouban4 = New CsmCtl.textex()
        Me.aitesakiban4 = New CsmCtl.textex()
        Me.tekiyouban3 = New CsmCtl.textex()
        Me.aitesakiban3 = New CsmCtl.textex()
        Me.tekiyouban2 = New CsmCtl.textex()
        Me.aitesakiban2 = New CsmCtl.textex()
        Me.tekiyouban1 = New CsmCtl.textex()
        Me.aitesakiban1 = New CsmCtl.textex()
        Me.tekiyoumei6 = New CsmCtl.textmoji()
        Me.aitesakimei6 = New CsmCtl.textmoji()
        Me.tekiyoumei5 = New CsmCtl.textmoji()
        Me.aitesakimei5 = New CsmCtl.textmoji()
        Me.tekiyoumei4 = New CsmCtl.textmoji()
        Me.aitesakimei4 = New CsmCtl.textmoji()
        Me.tekiyoumei3 = New CsmCtl.textmoji()
        Me.aitesakimei3 = New CsmCtl.textmoji()
        Me.tekiyoumei2 = New CsmCtl.textmoji()
        Me.tekiyoumei1 = New CsmCtl.textmoji()
        Me.aitesakimei1 = New CsmCtl.textmoji()
        Me.zannyu1 = New CsmCtl.textex()
        Me.kasikingaku6 = New CsmCtl.textex()
        Me.kasikingaku5 = New CsmCtl.textex()
        Me.kasikingaku4 = New CsmCtl.textex()
        Me.kasikingaku3 = New CsmCtl.textex()
        Me.kasikingaku2 = New CsmCtl.textex()
        Me.kasikingaku1 = New CsmCtl.textex()
        Me.karikingaku5 = New CsmCtl.textex()
        Me.karikingaku4 = New CsmCtl.textex()
        Me.karikingaku3 = New CsmCtl.textex()
        Me.karikingaku2 = New CsmCtl.textex()
        Me.karikingaku1 = New CsmCtl.textex()
        Me.karihojo6 = New CsmCtl.textex()
        Me.karishou6 = New CsmCtl.textex()
        Me.karihojo5 = New CsmCtl.textex()
        Me.karishou5 = New CsmCtl.textex()
        Me.karihojo4 = New CsmCtl.textex()
        Me.karishou4 = New CsmCtl.textex()
        Me.karihojo3 = New CsmCtl.textex()
        Me.karishou3 = New CsmCtl.textex()
        Me.karihojo2 = New CsmCtl.textex()
        Me.karishou2 = New CsmCtl.textex()
        Me.karihojo1 = New CsmCtl.textex()
        Me.karishou1 = New CsmCtl.textex()
        Me.karikamoku6 = New CsmCtl.textex()
        Me.karikamoku5 = New CsmCtl.textex()
        Me.karikamoku4 = New CsmCtl.textex()
        Me.karikamoku3 = New CsmCtl.textex()
        Me.karikamoku2 = New CsmCtl.textex()
        Me.karikamoku1 = New CsmCtl.textex()
        Me.hinyu6 = New CsmCtl.textex()
        Me.hinyu5 = New CsmCtl.textex()
        Me.hinyu4 = New CsmCtl.textex()
        Me.hinyu3 = New CsmCtl.textex()
        Me.hinyu2 = New CsmCtl.textex()
        Me.hinyu1 = New CsmCtl.textex()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lablsuihy2 = New System.Windows.Forms.Label()
        Me.lablsuihy1 = New System.Windows.Forms.Label()
        Me.lablsuihy3 = New System.Windows.Forms.Label()
        Me.lblsuihy6 = New System.Windows.Forms.Label()
        Me.lblsuihy5 = New System.Windows.Forms.Label()
        Me.lablsuihy4 = New System.Windows.Forms.Label()
        Me.karishoumei4 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.karikamomei4 = New System.Windows.Forms.Label()
        Me.karihojomei4 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.karishoumei5 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.karikamomei5 = New System.Windows.Forms.Label()
        Me.karihojomei5 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.karishoumei6 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.karikamomei6 = New System.Windows.Forms.Label()
        Me.karihojomei6 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.karishoumei3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.karikamomei3 = New System.Windows.Forms.Label()
        Me.karihojomei3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.karishoumei2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.karikamomei2 = New System.Windows.Forms.Label()
        Me.karihojomei2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.karishoumei1 = New System.Windows.Forms.Label()
        Me.lablsuihy15 = New System.Windows.Forms.Label()
        Me.lablsuihy8 = New System.Windows.Forms.Label()
        Me.karikamomei1 = New System.Windows.Forms.Label()
        Me.karihojomei1 = New System.Windows.Forms.Label()
        Me.lablsuihy16 = New System.Windows.Forms.Label()
        Me.lablsuihy9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.kamokuhyou.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.kamokuhelp.SuspendLayout()
        Me.koutouroku.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tukishozan
        '
        Me.tukishozan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukishozan.Canma = True
        Me.tukishozan.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukishozan.hyozero = False
        Me.tukishozan.Location = New System.Drawing.Point(735, 15)
        Me.tukishozan.Name = "tukishozan"
        Me.tukishozan.shoketa = 0
        Me.tukishozan.Shosu = False
        Me.tukishozan.Size = New System.Drawing.Size(114, 15)
        Me.tukishozan.TabEnter = True
        Me.tukishozan.TabIndex = 129
        Me.tukishozan.TabStop = False
        Me.tukishozan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukishozan.Value = "0"
        Me.tukishozan.zeroketa = 4
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(729, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(132, 36)
        Me.Label15.TabIndex = 132
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'suikamokunyu
        '
        Me.suikamokunyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.suikamokunyu.Canma = False
        Me.suikamokunyu.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suikamokunyu.hyozero = False
        Me.suikamokunyu.Location = New System.Drawing.Point(113, 15)
        Me.suikamokunyu.MaxLength = 3
        Me.suikamokunyu.Name = "suikamokunyu"
        Me.suikamokunyu.shoketa = 0
        Me.suikamokunyu.Shosu = False
        Me.suikamokunyu.Size = New System.Drawing.Size(35, 15)
        Me.suikamokunyu.TabEnter = False
        Me.suikamokunyu.TabIndex = 1
        Me.suikamokunyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suikamokunyu.Value = "0"
        Me.suikamokunyu.zeroketa = 4
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(104, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 36)
        Me.Label14.TabIndex = 131
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tukinyu
        '
        Me.tukinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu.Canma = False
        Me.tukinyu.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu.hyozero = False
        Me.tukinyu.Location = New System.Drawing.Point(17, 15)
        Me.tukinyu.MaxLength = 2
        Me.tukinyu.Name = "tukinyu"
        Me.tukinyu.shoketa = 0
        Me.tukinyu.Shosu = False
        Me.tukinyu.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu.TabEnter = False
        Me.tukinyu.TabIndex = 0
        Me.tukinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu.Value = "0"
        Me.tukinyu.zeroketa = 4
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 36)
        Me.Label13.TabIndex = 130
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'suihojonyu
        '
        Me.suihojonyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suihojonyu.Canma = False
        Me.suihojonyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suihojonyu.hyozero = False
        Me.suihojonyu.Location = New System.Drawing.Point(158, 22)
        Me.suihojonyu.MaxLength = 3
        Me.suihojonyu.Name = "suihojonyu"
        Me.suihojonyu.shoketa = 0
        Me.suihojonyu.Shosu = False
        Me.suihojonyu.Size = New System.Drawing.Size(29, 18)
        Me.suihojonyu.TabEnter = False
        Me.suihojonyu.TabIndex = 3
        Me.suihojonyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suihojonyu.Value = "0"
        Me.suihojonyu.zeroketa = 4
        '
        'suishounyu
        '
        Me.suishounyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suishounyu.Canma = False
        Me.suishounyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suishounyu.hyozero = False
        Me.suishounyu.Location = New System.Drawing.Point(158, 4)
        Me.suishounyu.MaxLength = 2
        Me.suishounyu.Name = "suishounyu"
        Me.suishounyu.shoketa = 0
        Me.suishounyu.Shosu = False
        Me.suishounyu.Size = New System.Drawing.Size(29, 18)
        Me.suishounyu.TabEnter = False
        Me.suishounyu.TabIndex = 2
        Me.suishounyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suishounyu.Value = "0"
        Me.suishounyu.zeroketa = 4
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(629, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 36)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "月初残高"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(130, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 23)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "科目変更"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'suihojomei
        '
        Me.suihojomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.suihojomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suihojomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suihojomei.Location = New System.Drawing.Point(238, 22)
        Me.suihojomei.Name = "suihojomei"
        Me.suihojomei.Size = New System.Drawing.Size(56, 18)
        Me.suihojomei.TabIndex = 123
        Me.suihojomei.Text = "補助名"
        Me.suihojomei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'suishouhimei
        '
        Me.suishouhimei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.suishouhimei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suishouhimei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suishouhimei.Location = New System.Drawing.Point(187, 22)
        Me.suishouhimei.Name = "suishouhimei"
        Me.suishouhimei.Size = New System.Drawing.Size(51, 18)
        Me.suishouhimei.TabIndex = 122
        Me.suishouhimei.Text = "消費区"
        Me.suishouhimei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        'suikamomei
        '
        Me.suikamomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.suikamomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suikamomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suikamomei.Location = New System.Drawing.Point(187, 4)
        Me.suikamomei.Name = "suikamomei"
        Me.suikamomei.Size = New System.Drawing.Size(107, 18)
        Me.suikamomei.TabIndex = 115
        Me.suikamomei.Text = "科目名"
        Me.suikamomei.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        'lblhyoudai
        '
        Me.lblhyoudai.BackColor = System.Drawing.Color.Red
        Me.lblhyoudai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhyoudai.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblhyoudai.ForeColor = System.Drawing.Color.White
        Me.lblhyoudai.Location = New System.Drawing.Point(281, 13)
        Me.lblhyoudai.Name = "lblhyoudai"
        Me.lblhyoudai.Size = New System.Drawing.Size(145, 30)
        Me.lblhyoudai.TabIndex = 8
        Me.lblhyoudai.Text = "勘定科目"
        Me.lblhyoudai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.tukishozan)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.suikamokunyu)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.tukinyu)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.suihojonyu)
        Me.Panel2.Controls.Add(Me.suishounyu)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.suihojomei)
        Me.Panel2.Controls.Add(Me.suishouhimei)
        Me.Panel2.Controls.Add(Me.suikamomei)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Location = New System.Drawing.Point(82, 172)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(873, 42)
        Me.Panel2.TabIndex = 158
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(391, 4)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(215, 36)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "出納帳形式入力"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(58, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(46, 36)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "月"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(173, 8)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 160
        Me.kamokuhyou.Visible = False
        '
        'lblkirikae
        '
        Me.lblkirikae.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblkirikae.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblkirikae.CausesValidation = False
        Me.lblkirikae.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkirikae.Location = New System.Drawing.Point(3, 13)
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
        Me.lblkamo.Location = New System.Drawing.Point(138, 13)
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
        Me.lblupdn.Location = New System.Drawing.Point(441, 17)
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
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(44, 46)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(619, 107)
        Me.FlowLayoutPanel1.TabIndex = 30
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
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Location = New System.Drawing.Point(529, 485)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(426, 29)
        Me.Panel4.TabIndex = 161
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(16, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(83, 23)
        Me.Button4.TabIndex = 78
        Me.Button4.Text = "戻る"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(318, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 23)
        Me.Button3.TabIndex = 81
        Me.Button3.Text = "入力終了"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(219, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 23)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "月の変更"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'kamokuhelp
        '
        Me.kamokuhelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kamokuhelp.Controls.Add(Me.sousa4)
        Me.kamokuhelp.Controls.Add(Me.sousa3)
        Me.kamokuhelp.Controls.Add(Me.sousa2)
        Me.kamokuhelp.Controls.Add(Me.sousa1)
        Me.kamokuhelp.Location = New System.Drawing.Point(82, 485)
        Me.kamokuhelp.Name = "kamokuhelp"
        Me.kamokuhelp.Size = New System.Drawing.Size(425, 33)
        Me.kamokuhelp.TabIndex = 159
        Me.kamokuhelp.TabStop = False
        Me.kamokuhelp.Text = "キー操作"
        '
        'sousa4
        '
        Me.sousa4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sousa4.Location = New System.Drawing.Point(278, 10)
        Me.sousa4.Name = "sousa4"
        Me.sousa4.Size = New System.Drawing.Size(90, 17)
        Me.sousa4.TabIndex = 3
        Me.sousa4.Text = "Label62"
        Me.sousa4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sousa3
        '
        Me.sousa3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sousa3.Location = New System.Drawing.Point(201, 9)
        Me.sousa3.Name = "sousa3"
        Me.sousa3.Size = New System.Drawing.Size(71, 17)
        Me.sousa3.TabIndex = 2
        Me.sousa3.Text = "Label62"
        Me.sousa3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sousa2
        '
        Me.sousa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sousa2.Location = New System.Drawing.Point(124, 10)
        Me.sousa2.Name = "sousa2"
        Me.sousa2.Size = New System.Drawing.Size(71, 17)
        Me.sousa2.TabIndex = 1
        Me.sousa2.Text = "Label62"
        Me.sousa2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sousa1
        '
        Me.sousa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sousa1.Location = New System.Drawing.Point(47, 9)
        Me.sousa1.Name = "sousa1"
        Me.sousa1.Size = New System.Drawing.Size(71, 17)
        Me.sousa1.TabIndex = 0
        Me.sousa1.Text = "Label61"
        Me.sousa1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'koutouroku
        '
        Me.koutouroku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.koutouroku.Controls.Add(Me.aitesakimeinyu)
        Me.koutouroku.Controls.Add(Me.aitesakikananyu)
        Me.koutouroku.Controls.Add(Me.aitesakinonyu)
        Me.koutouroku.Controls.Add(Me.aitesakicmd1)
        Me.koutouroku.Controls.Add(Me.aitesakicmd2)
        Me.koutouroku.Controls.Add(Me.lblhyou0)
        Me.koutouroku.Controls.Add(Me.aitesakicmd0)
        Me.koutouroku.Controls.Add(Me.lblhyou3)
        Me.koutouroku.Controls.Add(Me.lblhyou2)
        Me.koutouroku.Controls.Add(Me.aitesakicmd3)
        Me.koutouroku.Controls.Add(Me.lblhyou1)
        Me.koutouroku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.koutouroku.Location = New System.Drawing.Point(158, 17)
        Me.koutouroku.Name = "koutouroku"
        Me.koutouroku.Size = New System.Drawing.Size(365, 247)
        Me.koutouroku.TabIndex = 149
        Me.koutouroku.TabStop = False
        Me.koutouroku.Visible = False
        '
        'aitesakimeinyu
        '
        Me.aitesakimeinyu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimeinyu.Location = New System.Drawing.Point(113, 88)
        Me.aitesakimeinyu.Name = "aitesakimeinyu"
        Me.aitesakimeinyu.Size = New System.Drawing.Size(164, 20)
        Me.aitesakimeinyu.TabEnter = True
        Me.aitesakimeinyu.TabIndex = 99
        '
        'aitesakikananyu
        '
        Me.aitesakikananyu.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.aitesakikananyu.Location = New System.Drawing.Point(113, 114)
        Me.aitesakikananyu.Name = "aitesakikananyu"
        Me.aitesakikananyu.Size = New System.Drawing.Size(43, 20)
        Me.aitesakikananyu.TabEnter = True
        Me.aitesakikananyu.TabIndex = 100
        '
        'aitesakinonyu
        '
        Me.aitesakinonyu.Canma = True
        Me.aitesakinonyu.hyozero = False
        Me.aitesakinonyu.Location = New System.Drawing.Point(113, 64)
        Me.aitesakinonyu.Name = "aitesakinonyu"
        Me.aitesakinonyu.shoketa = 0
        Me.aitesakinonyu.Shosu = False
        Me.aitesakinonyu.Size = New System.Drawing.Size(43, 18)
        Me.aitesakinonyu.TabEnter = True
        Me.aitesakinonyu.TabIndex = 98
        Me.aitesakinonyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakinonyu.Value = "0"
        Me.aitesakinonyu.zeroketa = 4
        '
        'aitesakicmd1
        '
        Me.aitesakicmd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aitesakicmd1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.aitesakicmd1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakicmd1.Location = New System.Drawing.Point(67, 173)
        Me.aitesakicmd1.Name = "aitesakicmd1"
        Me.aitesakicmd1.Padding = New System.Windows.Forms.Padding(3)
        Me.aitesakicmd1.Size = New System.Drawing.Size(222, 25)
        Me.aitesakicmd1.TabIndex = 102
        Me.aitesakicmd1.Text = "第二科目に登録する"
        Me.aitesakicmd1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.aitesakicmd1.UseVisualStyleBackColor = False
        '
        'aitesakicmd2
        '
        Me.aitesakicmd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aitesakicmd2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.aitesakicmd2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakicmd2.Location = New System.Drawing.Point(67, 206)
        Me.aitesakicmd2.Name = "aitesakicmd2"
        Me.aitesakicmd2.Padding = New System.Windows.Forms.Padding(3)
        Me.aitesakicmd2.Size = New System.Drawing.Size(222, 25)
        Me.aitesakicmd2.TabIndex = 103
        Me.aitesakicmd2.Text = "キャンセル"
        Me.aitesakicmd2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.aitesakicmd2.UseVisualStyleBackColor = False
        '
        'lblhyou0
        '
        Me.lblhyou0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblhyou0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblhyou0.Location = New System.Drawing.Point(113, 16)
        Me.lblhyou0.Name = "lblhyou0"
        Me.lblhyou0.Size = New System.Drawing.Size(154, 35)
        Me.lblhyou0.TabIndex = 83
        Me.lblhyou0.Text = "相手先名の登録"
        Me.lblhyou0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aitesakicmd0
        '
        Me.aitesakicmd0.BackColor = System.Drawing.Color.Yellow
        Me.aitesakicmd0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.aitesakicmd0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.aitesakicmd0.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakicmd0.ForeColor = System.Drawing.Color.Black
        Me.aitesakicmd0.Location = New System.Drawing.Point(67, 142)
        Me.aitesakicmd0.Name = "aitesakicmd0"
        Me.aitesakicmd0.Padding = New System.Windows.Forms.Padding(3)
        Me.aitesakicmd0.Size = New System.Drawing.Size(222, 25)
        Me.aitesakicmd0.TabIndex = 101
        Me.aitesakicmd0.Text = "第一科目に登録する"
        Me.aitesakicmd0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.aitesakicmd0.UseVisualStyleBackColor = False
        '
        'lblhyou3
        '
        Me.lblhyou3.AutoSize = True
        Me.lblhyou3.Location = New System.Drawing.Point(29, 117)
        Me.lblhyou3.Name = "lblhyou3"
        Me.lblhyou3.Size = New System.Drawing.Size(70, 13)
        Me.lblhyou3.TabIndex = 80
        Me.lblhyou3.Text = "相手先カナ"
        '
        'lblhyou2
        '
        Me.lblhyou2.AutoSize = True
        Me.lblhyou2.Location = New System.Drawing.Point(29, 92)
        Me.lblhyou2.Name = "lblhyou2"
        Me.lblhyou2.Size = New System.Drawing.Size(63, 13)
        Me.lblhyou2.TabIndex = 79
        Me.lblhyou2.Text = "相手先名"
        '
        'aitesakicmd3
        '
        Me.aitesakicmd3.Location = New System.Drawing.Point(297, 30)
        Me.aitesakicmd3.Name = "aitesakicmd3"
        Me.aitesakicmd3.Size = New System.Drawing.Size(56, 25)
        Me.aitesakicmd3.TabIndex = 104
        Me.aitesakicmd3.Text = "削除"
        Me.aitesakicmd3.UseVisualStyleBackColor = True
        '
        'lblhyou1
        '
        Me.lblhyou1.AutoSize = True
        Me.lblhyou1.Location = New System.Drawing.Point(31, 67)
        Me.lblhyou1.Name = "lblhyou1"
        Me.lblhyou1.Size = New System.Drawing.Size(68, 13)
        Me.lblhyou1.TabIndex = 0
        Me.lblhyou1.Text = "相手先NO"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.koutouroku)
        Me.Panel1.Controls.Add(Me.karikingaku6)
        Me.Panel1.Controls.Add(Me.zannyu6)
        Me.Panel1.Controls.Add(Me.zannyu5)
        Me.Panel1.Controls.Add(Me.zannyu4)
        Me.Panel1.Controls.Add(Me.zannyu3)
        Me.Panel1.Controls.Add(Me.zannyu2)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.aitesakimei2)
        Me.Panel1.Controls.Add(Me.tekiyouban6)
        Me.Panel1.Controls.Add(Me.aitesakiban6)
        Me.Panel1.Controls.Add(Me.tekiyouban5)
        Me.Panel1.Controls.Add(Me.aitesakiban5)
        Me.Panel1.Controls.Add(Me.tekiyouban4)
        Me.Panel1.Controls.Add(Me.aitesakiban4)
        Me.Panel1.Controls.Add(Me.tekiyouban3)
        Me.Panel1.Controls.Add(Me.aitesakiban3)
        Me.Panel1.Controls.Add(Me.tekiyouban2)
        Me.Panel1.Controls.Add(Me.aitesakiban2)
        Me.Panel1.Controls.Add(Me.tekiyouban1)
        Me.Panel1.Controls.Add(Me.aitesakiban1)
        Me.Panel1.Controls.Add(Me.tekiyoumei6)
        Me.Panel1.Controls.Add(Me.aitesakimei6)
        Me.Panel1.Controls.Add(Me.tekiyoumei5)
        Me.Panel1.Controls.Add(Me.aitesakimei5)
        Me.Panel1.Controls.Add(Me.tekiyoumei4)
        Me.Panel1.Controls.Add(Me.aitesakimei4)
        Me.Panel1.Controls.Add(Me.tekiyoumei3)
        Me.Panel1.Controls.Add(Me.aitesakimei3)
        Me.Panel1.Controls.Add(Me.tekiyoumei2)
        Me.Panel1.Controls.Add(Me.tekiyoumei1)
        Me.Panel1.Controls.Add(Me.aitesakimei1)
        Me.Panel1.Controls.Add(Me.zannyu1)
        Me.Panel1.Controls.Add(Me.kasikingaku6)
        Me.Panel1.Controls.Add(Me.kasikingaku5)
        Me.Panel1.Controls.Add(Me.kasikingaku4)
        Me.Panel1.Controls.Add(Me.kasikingaku3)
        Me.Panel1.Controls.Add(Me.kasikingaku2)
        Me.Panel1.Controls.Add(Me.kasikingaku1)
        Me.Panel1.Controls.Add(Me.karikingaku5)
        Me.Panel1.Controls.Add(Me.karikingaku4)
        Me.Panel1.Controls.Add(Me.karikingaku3)
        Me.Panel1.Controls.Add(Me.karikingaku2)
        Me.Panel1.Controls.Add(Me.karikingaku1)
        Me.Panel1.Controls.Add(Me.karihojo6)
        Me.Panel1.Controls.Add(Me.karishou6)
        Me.Panel1.Controls.Add(Me.karihojo5)
        Me.Panel1.Controls.Add(Me.karishou5)
        Me.Panel1.Controls.Add(Me.karihojo4)
        Me.Panel1.Controls.Add(Me.karishou4)
        Me.Panel1.Controls.Add(Me.karihojo3)
        Me.Panel1.Controls.Add(Me.karishou3)
        Me.Panel1.Controls.Add(Me.karihojo2)
        Me.Panel1.Controls.Add(Me.karishou2)
        Me.Panel1.Controls.Add(Me.karihojo1)
        Me.Panel1.Controls.Add(Me.karishou1)
        Me.Panel1.Controls.Add(Me.karikamoku6)
        Me.Panel1.Controls.Add(Me.karikamoku5)
        Me.Panel1.Controls.Add(Me.karikamoku4)
        Me.Panel1.Controls.Add(Me.karikamoku3)
        Me.Panel1.Controls.Add(Me.karikamoku2)
        Me.Panel1.Controls.Add(Me.karikamoku1)
        Me.Panel1.Controls.Add(Me.hinyu6)
        Me.Panel1.Controls.Add(Me.hinyu5)
        Me.Panel1.Controls.Add(Me.hinyu4)
        Me.Panel1.Controls.Add(Me.hinyu3)
        Me.Panel1.Controls.Add(Me.hinyu2)
        Me.Panel1.Controls.Add(Me.hinyu1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lablsuihy2)
        Me.Panel1.Controls.Add(Me.lablsuihy1)
        Me.Panel1.Controls.Add(Me.lablsuihy3)
        Me.Panel1.Controls.Add(Me.lblsuihy6)
        Me.Panel1.Controls.Add(Me.lblsuihy5)
        Me.Panel1.Controls.Add(Me.lablsuihy4)
        Me.Panel1.Controls.Add(Me.karishoumei4)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.karikamomei4)
        Me.Panel1.Controls.Add(Me.karihojomei4)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.karishoumei5)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.karikamomei5)
        Me.Panel1.Controls.Add(Me.karihojomei5)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.karishoumei6)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.karikamomei6)
        Me.Panel1.Controls.Add(Me.karihojomei6)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.karishoumei3)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.karikamomei3)
        Me.Panel1.Controls.Add(Me.karihojomei3)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.karishoumei2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.karikamomei2)
        Me.Panel1.Controls.Add(Me.karihojomei2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.karishoumei1)
        Me.Panel1.Controls.Add(Me.lablsuihy15)
        Me.Panel1.Controls.Add(Me.lablsuihy8)
        Me.Panel1.Controls.Add(Me.karikamomei1)
        Me.Panel1.Controls.Add(Me.karihojomei1)
        Me.Panel1.Controls.Add(Me.lablsuihy16)
        Me.Panel1.Controls.Add(Me.lablsuihy9)
        Me.Panel1.Location = New System.Drawing.Point(82, 215)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(873, 264)
        Me.Panel1.TabIndex = 157
        '
        'karikingaku6
        '
        Me.karikingaku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku6.Canma = True
        Me.karikingaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku6.hyozero = False
        Me.karikingaku6.Location = New System.Drawing.Point(464, 229)
        Me.karikingaku6.Name = "karikingaku6"
        Me.karikingaku6.shoketa = 0
        Me.karikingaku6.Shosu = False
        Me.karikingaku6.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku6.TabEnter = True
        Me.karikingaku6.TabIndex = 62
        Me.karikingaku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku6.Value = "0"
        Me.karikingaku6.zeroketa = 4
        '
        'zannyu6
        '
        Me.zannyu6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.zannyu6.Canma = True
        Me.zannyu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zannyu6.hyozero = False
        Me.zannyu6.Location = New System.Drawing.Point(734, 229)
        Me.zannyu6.Name = "zannyu6"
        Me.zannyu6.shoketa = 0
        Me.zannyu6.Shosu = False
        Me.zannyu6.Size = New System.Drawing.Size(114, 15)
        Me.zannyu6.TabEnter = True
        Me.zannyu6.TabIndex = 304
        Me.zannyu6.TabStop = False
        Me.zannyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.zannyu6.Value = "0"
        Me.zannyu6.zeroketa = 4
        '
        'zannyu5
        '
        Me.zannyu5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.zannyu5.Canma = True
        Me.zannyu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zannyu5.hyozero = False
        Me.zannyu5.Location = New System.Drawing.Point(734, 193)
        Me.zannyu5.Name = "zannyu5"
        Me.zannyu5.shoketa = 0
        Me.zannyu5.Shosu = False
        Me.zannyu5.Size = New System.Drawing.Size(114, 15)
        Me.zannyu5.TabEnter = True
        Me.zannyu5.TabIndex = 303
        Me.zannyu5.TabStop = False
        Me.zannyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.zannyu5.Value = "0"
        Me.zannyu5.zeroketa = 4
        '
        'zannyu4
        '
        Me.zannyu4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.zannyu4.Canma = True
        Me.zannyu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zannyu4.hyozero = False
        Me.zannyu4.Location = New System.Drawing.Point(734, 157)
        Me.zannyu4.Name = "zannyu4"
        Me.zannyu4.shoketa = 0
        Me.zannyu4.Shosu = False
        Me.zannyu4.Size = New System.Drawing.Size(114, 15)
        Me.zannyu4.TabEnter = True
        Me.zannyu4.TabIndex = 302
        Me.zannyu4.TabStop = False
        Me.zannyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.zannyu4.Value = "0"
        Me.zannyu4.zeroketa = 4
        '
        'zannyu3
        '
        Me.zannyu3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.zannyu3.Canma = True
        Me.zannyu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zannyu3.hyozero = False
        Me.zannyu3.Location = New System.Drawing.Point(734, 121)
        Me.zannyu3.Name = "zannyu3"
        Me.zannyu3.shoketa = 0
        Me.zannyu3.Shosu = False
        Me.zannyu3.Size = New System.Drawing.Size(114, 15)
        Me.zannyu3.TabEnter = True
        Me.zannyu3.TabIndex = 301
        Me.zannyu3.TabStop = False
        Me.zannyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.zannyu3.Value = "0"
        Me.zannyu3.zeroketa = 4
        '
        'zannyu2
        '
        Me.zannyu2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.zannyu2.Canma = True
        Me.zannyu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zannyu2.hyozero = False
        Me.zannyu2.Location = New System.Drawing.Point(734, 85)
        Me.zannyu2.Name = "zannyu2"
        Me.zannyu2.shoketa = 0
        Me.zannyu2.Shosu = False
        Me.zannyu2.Size = New System.Drawing.Size(114, 15)
        Me.zannyu2.TabEnter = True
        Me.zannyu2.TabIndex = 300
        Me.zannyu2.TabStop = False
        Me.zannyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.zannyu2.Value = "0"
        Me.zannyu2.zeroketa = 4
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Window
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(459, 217)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(135, 36)
        Me.Label29.TabIndex = 192
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(729, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 36)
        Me.Label10.TabIndex = 333
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(729, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 36)
        Me.Label6.TabIndex = 332
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(729, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 36)
        Me.Label5.TabIndex = 331
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(729, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 36)
        Me.Label4.TabIndex = 330
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(729, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 36)
        Me.Label1.TabIndex = 329
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aitesakimei2
        '
        Me.aitesakimei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei2.Location = New System.Drawing.Point(272, 73)
        Me.aitesakimei2.Margin = New System.Windows.Forms.Padding(0)
        Me.aitesakimei2.Name = "aitesakimei2"
        Me.aitesakimei2.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei2.TabEnter = True
        Me.aitesakimei2.TabIndex = 19
        '
        'tekiyouban6
        '
        Me.tekiyouban6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban6.Canma = False
        Me.tekiyouban6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban6.hyozero = False
        Me.tekiyouban6.Location = New System.Drawing.Point(243, 235)
        Me.tekiyouban6.MaxLength = 3
        Me.tekiyouban6.Name = "tekiyouban6"
        Me.tekiyouban6.shoketa = 0
        Me.tekiyouban6.Shosu = False
        Me.tekiyouban6.Size = New System.Drawing.Size(29, 18)
        Me.tekiyouban6.TabEnter = False
        Me.tekiyouban6.TabIndex = 60
        Me.tekiyouban6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban6.Value = "0"
        Me.tekiyouban6.zeroketa = 4
        '
        'aitesakiban6
        '
        Me.aitesakiban6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban6.Canma = False
        Me.aitesakiban6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban6.hyozero = False
        Me.aitesakiban6.Location = New System.Drawing.Point(243, 217)
        Me.aitesakiban6.MaxLength = 3
        Me.aitesakiban6.Name = "aitesakiban6"
        Me.aitesakiban6.shoketa = 0
        Me.aitesakiban6.Shosu = False
        Me.aitesakiban6.Size = New System.Drawing.Size(29, 18)
        Me.aitesakiban6.TabEnter = False
        Me.aitesakiban6.TabIndex = 58
        Me.aitesakiban6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban6.Value = "0"
        Me.aitesakiban6.zeroketa = 4
        '
        'tekiyouban5
        '
        Me.tekiyouban5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban5.Canma = False
        Me.tekiyouban5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban5.hyozero = False
        Me.tekiyouban5.Location = New System.Drawing.Point(243, 199)
        Me.tekiyouban5.MaxLength = 3
        Me.tekiyouban5.Name = "tekiyouban5"
        Me.tekiyouban5.shoketa = 0
        Me.tekiyouban5.Shosu = False
        Me.tekiyouban5.Size = New System.Drawing.Size(29, 18)
        Me.tekiyouban5.TabEnter = False
        Me.tekiyouban5.TabIndex = 50
        Me.tekiyouban5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban5.Value = "0"
        Me.tekiyouban5.zeroketa = 4
        '
        'aitesakiban5
        '
        Me.aitesakiban5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban5.Canma = False
        Me.aitesakiban5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban5.hyozero = False
        Me.aitesakiban5.Location = New System.Drawing.Point(243, 181)
        Me.aitesakiban5.MaxLength = 3
        Me.aitesakiban5.Name = "aitesakiban5"
        Me.aitesakiban5.shoketa = 0
        Me.aitesakiban5.Shosu = False
        Me.aitesakiban5.Size = New System.Drawing.Size(29, 18)
        Me.aitesakiban5.TabEnter = False
        Me.aitesakiban5.TabIndex = 48
        Me.aitesakiban5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban5.Value = "0"
        Me.aitesakiban5.zeroketa = 4
        '
        'tekiyouban4
        '
        Me.tekiyouban4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban4.Canma = False
        Me.tekiyouban4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban4.hyozero = False
        Me.tekiyouban4.Location = New System.Drawing.Point(243, 163)
        Me.tekiyouban4.MaxLength = 3
        Me.tekiyouban4.Name = "tekiyouban4"
        Me.tekiyouban4.shoketa = 0
        Me.tekiyouban4.Shosu = False
        Me.tekiyouban4.Size = New System.Drawing.Size(29, 18)
        Me.tekiyouban4.TabEnter = False
        Me.tekiyouban4.TabIndex = 40
        Me.tekiyouban4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban4.Value = "0"
        Me.tekiyouban4.zeroketa = 4
        '
        'aitesakiban4
        '
        Me.aitesakiban4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban4.Canma = False
        Me.aitesakiban4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban4.hyozero = False
        Me.aitesakiban4.Location = New System.Drawing.Point(243, 145)
        Me.aitesakiban4.MaxLength = 3
        Me.aitesakiban4.Name = "aitesakiban4"
        Me.aitesakiban4.shoketa = 0
        Me.aitesakiban4.Shosu = False
        Me.aitesakiban4.Size = New System.Drawing.Size(29, 18)
        Me.aitesakiban4.TabEnter = False
        Me.aitesakiban4.TabIndex = 38
        Me.aitesakiban4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban4.Value = "0"
        Me.aitesakiban4.zeroketa = 4
        '
        'tekiyouban3
        '
        Me.tekiyouban3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban3.Canma = False
        Me.tekiyouban3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban3.hyozero = False
        Me.tekiyouban3.Location = New System.Drawing.Point(243, 127)
        Me.tekiyouban3.MaxLength = 3
        Me.tekiyouban3.Name = "tekiyouban3"
        Me.tekiyouban3.shoketa = 0
        Me.tekiyouban3.Shosu = False
        Me.tekiyouban3.Size = New System.Drawing.Size(29, 18)
        Me.tekiyouban3.TabEnter = False
        Me.tekiyouban3.TabIndex = 30
        Me.tekiyouban3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban3.Value = "0"
        Me.tekiyouban3.zeroketa = 4
        '
        'aitesakiban3
        '
        Me.aitesakiban3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban3.Canma = False
        Me.aitesakiban3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban3.hyozero = False
        Me.aitesakiban3.Location = New System.Drawing.Point(243, 109)
        Me.aitesakiban3.MaxLength = 3
        Me.aitesakiban3.Name = "aitesakiban3"
        Me.aitesakiban3.shoketa = 0
        Me.aitesakiban3.Shosu = False
        Me.aitesakiban3.Size = New System.Drawing.Size(29, 18)
        Me.aitesakiban3.TabEnter = False
        Me.aitesakiban3.TabIndex = 28
        Me.aitesakiban3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban3.Value = "0"
        Me.aitesakiban3.zeroketa = 4
        '
        'tekiyouban2
        '
        Me.tekiyouban2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban2.Canma = False
        Me.tekiyouban2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban2.hyozero = False
        Me.tekiyouban2.Location = New System.Drawing.Point(243, 91)
        Me.tekiyouban2.MaxLength = 3
        Me.tekiyouban2.Name = "tekiyouban2"
        Me.tekiyouban2.shoketa = 0
        Me.tekiyouban2.Shosu = False
        Me.tekiyouban2.Size = New System.Drawing.Size(29, 18)
        Me.tekiyouban2.TabEnter = False
        Me.tekiyouban2.TabIndex = 20
        Me.tekiyouban2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban2.Value = "0"
        Me.tekiyouban2.zeroketa = 4
        '
        'aitesakiban2
        '
        Me.aitesakiban2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban2.Canma = False
        Me.aitesakiban2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban2.hyozero = False
        Me.aitesakiban2.Location = New System.Drawing.Point(243, 73)
        Me.aitesakiban2.MaxLength = 3
        Me.aitesakiban2.Name = "aitesakiban2"
        Me.aitesakiban2.shoketa = 0
        Me.aitesakiban2.Shosu = False
        Me.aitesakiban2.Size = New System.Drawing.Size(29, 18)
        Me.aitesakiban2.TabEnter = False
        Me.aitesakiban2.TabIndex = 18
        Me.aitesakiban2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban2.Value = "0"
        Me.aitesakiban2.zeroketa = 4
        '
        'tekiyouban1
        '
        Me.tekiyouban1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban1.Canma = False
        Me.tekiyouban1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban1.hyozero = False
        Me.tekiyouban1.Location = New System.Drawing.Point(243, 55)
        Me.tekiyouban1.MaxLength = 3
        Me.tekiyouban1.Name = "tekiyouban1"
        Me.tekiyouban1.shoketa = 0
        Me.tekiyouban1.Shosu = False
        Me.tekiyouban1.Size = New System.Drawing.Size(29, 18)
        Me.tekiyouban1.TabEnter = False
        Me.tekiyouban1.TabIndex = 10
        Me.tekiyouban1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban1.Value = "0"
        Me.tekiyouban1.zeroketa = 4
        '
        'aitesakiban1
        '
        Me.aitesakiban1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban1.Canma = False
        Me.aitesakiban1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban1.hyozero = False
        Me.aitesakiban1.Location = New System.Drawing.Point(243, 37)
        Me.aitesakiban1.MaxLength = 3
        Me.aitesakiban1.Name = "aitesakiban1"
        Me.aitesakiban1.shoketa = 0
        Me.aitesakiban1.Shosu = False
        Me.aitesakiban1.Size = New System.Drawing.Size(29, 18)
        Me.aitesakiban1.TabEnter = False
        Me.aitesakiban1.TabIndex = 8
        Me.aitesakiban1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban1.Value = "0"
        Me.aitesakiban1.zeroketa = 4
        '
        'tekiyoumei6
        '
        Me.tekiyoumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei6.Location = New System.Drawing.Point(272, 235)
        Me.tekiyoumei6.Margin = New System.Windows.Forms.Padding(0)
        Me.tekiyoumei6.Name = "tekiyoumei6"
        Me.tekiyoumei6.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei6.TabEnter = True
        Me.tekiyoumei6.TabIndex = 61
        '
        'aitesakimei6
        '
        Me.aitesakimei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei6.Location = New System.Drawing.Point(272, 217)
        Me.aitesakimei6.Margin = New System.Windows.Forms.Padding(0)
        Me.aitesakimei6.Name = "aitesakimei6"
        Me.aitesakimei6.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei6.TabEnter = True
        Me.aitesakimei6.TabIndex = 59
        '
        'tekiyoumei5
        '
        Me.tekiyoumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei5.Location = New System.Drawing.Point(272, 199)
        Me.tekiyoumei5.Margin = New System.Windows.Forms.Padding(0)
        Me.tekiyoumei5.Name = "tekiyoumei5"
        Me.tekiyoumei5.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei5.TabEnter = True
        Me.tekiyoumei5.TabIndex = 51
        '
        'aitesakimei5
        '
        Me.aitesakimei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei5.Location = New System.Drawing.Point(272, 181)
        Me.aitesakimei5.Margin = New System.Windows.Forms.Padding(0)
        Me.aitesakimei5.Name = "aitesakimei5"
        Me.aitesakimei5.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei5.TabEnter = True
        Me.aitesakimei5.TabIndex = 49
        '
        'tekiyoumei4
        '
        Me.tekiyoumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei4.Location = New System.Drawing.Point(272, 163)
        Me.tekiyoumei4.Margin = New System.Windows.Forms.Padding(0)
        Me.tekiyoumei4.Name = "tekiyoumei4"
        Me.tekiyoumei4.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei4.TabEnter = True
        Me.tekiyoumei4.TabIndex = 41
        '
        'aitesakimei4
        '
        Me.aitesakimei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei4.Location = New System.Drawing.Point(272, 145)
        Me.aitesakimei4.Margin = New System.Windows.Forms.Padding(0)
        Me.aitesakimei4.Name = "aitesakimei4"
        Me.aitesakimei4.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei4.TabEnter = True
        Me.aitesakimei4.TabIndex = 39
        '
        'tekiyoumei3
        '
        Me.tekiyoumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei3.Location = New System.Drawing.Point(272, 127)
        Me.tekiyoumei3.Margin = New System.Windows.Forms.Padding(0)
        Me.tekiyoumei3.Name = "tekiyoumei3"
        Me.tekiyoumei3.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei3.TabEnter = True
        Me.tekiyoumei3.TabIndex = 31
        '
        'aitesakimei3
        '
        Me.aitesakimei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei3.Location = New System.Drawing.Point(272, 109)
        Me.aitesakimei3.Margin = New System.Windows.Forms.Padding(0)
        Me.aitesakimei3.Name = "aitesakimei3"
        Me.aitesakimei3.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei3.TabEnter = True
        Me.aitesakimei3.TabIndex = 29
        '
        'tekiyoumei2
        '
        Me.tekiyoumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei2.Location = New System.Drawing.Point(272, 91)
        Me.tekiyoumei2.Margin = New System.Windows.Forms.Padding(0)
        Me.tekiyoumei2.Name = "tekiyoumei2"
        Me.tekiyoumei2.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei2.TabEnter = True
        Me.tekiyoumei2.TabIndex = 21
        '
        'tekiyoumei1
        '
        Me.tekiyoumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei1.Location = New System.Drawing.Point(272, 55)
        Me.tekiyoumei1.Margin = New System.Windows.Forms.Padding(0)
        Me.tekiyoumei1.Name = "tekiyoumei1"
        Me.tekiyoumei1.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei1.TabEnter = True
        Me.tekiyoumei1.TabIndex = 11
        '
        'aitesakimei1
        '
        Me.aitesakimei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei1.Location = New System.Drawing.Point(272, 37)
        Me.aitesakimei1.Margin = New System.Windows.Forms.Padding(0)
        Me.aitesakimei1.Name = "aitesakimei1"
        Me.aitesakimei1.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei1.TabEnter = True
        Me.aitesakimei1.TabIndex = 9
        '
        'zannyu1
        '
        Me.zannyu1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.zannyu1.Canma = True
        Me.zannyu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zannyu1.hyozero = False
        Me.zannyu1.Location = New System.Drawing.Point(734, 49)
        Me.zannyu1.Name = "zannyu1"
        Me.zannyu1.shoketa = 0
        Me.zannyu1.Shosu = False
        Me.zannyu1.Size = New System.Drawing.Size(114, 15)
        Me.zannyu1.TabEnter = False
        Me.zannyu1.TabIndex = 299
        Me.zannyu1.TabStop = False
        Me.zannyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.zannyu1.Value = "0"
        Me.zannyu1.zeroketa = 4
        '
        'kasikingaku6
        '
        Me.kasikingaku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku6.Canma = True
        Me.kasikingaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku6.hyozero = False
        Me.kasikingaku6.Location = New System.Drawing.Point(599, 229)
        Me.kasikingaku6.Name = "kasikingaku6"
        Me.kasikingaku6.shoketa = 0
        Me.kasikingaku6.Shosu = False
        Me.kasikingaku6.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku6.TabEnter = False
        Me.kasikingaku6.TabIndex = 63
        Me.kasikingaku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku6.Value = "0"
        Me.kasikingaku6.zeroketa = 4
        '
        'kasikingaku5
        '
        Me.kasikingaku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku5.Canma = True
        Me.kasikingaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku5.hyozero = False
        Me.kasikingaku5.Location = New System.Drawing.Point(599, 193)
        Me.kasikingaku5.Name = "kasikingaku5"
        Me.kasikingaku5.shoketa = 0
        Me.kasikingaku5.Shosu = False
        Me.kasikingaku5.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku5.TabEnter = False
        Me.kasikingaku5.TabIndex = 53
        Me.kasikingaku5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku5.Value = "0"
        Me.kasikingaku5.zeroketa = 4
        '
        'kasikingaku4
        '
        Me.kasikingaku4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku4.Canma = True
        Me.kasikingaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku4.hyozero = False
        Me.kasikingaku4.Location = New System.Drawing.Point(599, 157)
        Me.kasikingaku4.Name = "kasikingaku4"
        Me.kasikingaku4.shoketa = 0
        Me.kasikingaku4.Shosu = False
        Me.kasikingaku4.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku4.TabEnter = False
        Me.kasikingaku4.TabIndex = 43
        Me.kasikingaku4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku4.Value = "0"
        Me.kasikingaku4.zeroketa = 4
        '
        'kasikingaku3
        '
        Me.kasikingaku3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku3.Canma = True
        Me.kasikingaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku3.hyozero = False
        Me.kasikingaku3.Location = New System.Drawing.Point(599, 121)
        Me.kasikingaku3.Name = "kasikingaku3"
        Me.kasikingaku3.shoketa = 0
        Me.kasikingaku3.Shosu = False
        Me.kasikingaku3.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku3.TabEnter = False
        Me.kasikingaku3.TabIndex = 33
        Me.kasikingaku3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku3.Value = "0"
        Me.kasikingaku3.zeroketa = 4
        '
        'kasikingaku2
        '
        Me.kasikingaku2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku2.Canma = True
        Me.kasikingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku2.hyozero = False
        Me.kasikingaku2.Location = New System.Drawing.Point(599, 85)
        Me.kasikingaku2.Name = "kasikingaku2"
        Me.kasikingaku2.shoketa = 0
        Me.kasikingaku2.Shosu = False
        Me.kasikingaku2.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku2.TabEnter = False
        Me.kasikingaku2.TabIndex = 23
        Me.kasikingaku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku2.Value = "0"
        Me.kasikingaku2.zeroketa = 4
        '
        'kasikingaku1
        '
        Me.kasikingaku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku1.Canma = True
        Me.kasikingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku1.hyozero = False
        Me.kasikingaku1.Location = New System.Drawing.Point(599, 49)
        Me.kasikingaku1.Name = "kasikingaku1"
        Me.kasikingaku1.shoketa = 0
        Me.kasikingaku1.Shosu = False
        Me.kasikingaku1.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku1.TabEnter = False
        Me.kasikingaku1.TabIndex = 13
        Me.kasikingaku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku1.Value = "0"
        Me.kasikingaku1.zeroketa = 0
        '
        'karikingaku5
        '
        Me.karikingaku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku5.Canma = True
        Me.karikingaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku5.hyozero = False
        Me.karikingaku5.Location = New System.Drawing.Point(464, 193)
        Me.karikingaku5.Name = "karikingaku5"
        Me.karikingaku5.shoketa = 0
        Me.karikingaku5.Shosu = False
        Me.karikingaku5.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku5.TabEnter = True
        Me.karikingaku5.TabIndex = 52
        Me.karikingaku5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku5.Value = "0"
        Me.karikingaku5.zeroketa = 4
        '
        'karikingaku4
        '
        Me.karikingaku4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku4.Canma = True
        Me.karikingaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku4.hyozero = False
        Me.karikingaku4.Location = New System.Drawing.Point(464, 157)
        Me.karikingaku4.Name = "karikingaku4"
        Me.karikingaku4.shoketa = 0
        Me.karikingaku4.Shosu = False
        Me.karikingaku4.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku4.TabEnter = True
        Me.karikingaku4.TabIndex = 42
        Me.karikingaku4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku4.Value = "0"
        Me.karikingaku4.zeroketa = 4
        '
        'karikingaku3
        '
        Me.karikingaku3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku3.Canma = True
        Me.karikingaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku3.hyozero = False
        Me.karikingaku3.Location = New System.Drawing.Point(464, 121)
        Me.karikingaku3.Name = "karikingaku3"
        Me.karikingaku3.shoketa = 0
        Me.karikingaku3.Shosu = False
        Me.karikingaku3.Size = New System.Drawing.Size(114, 19)
        Me.karikingaku3.TabEnter = True
        Me.karikingaku3.TabIndex = 32
        Me.karikingaku3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku3.Value = "0"
        Me.karikingaku3.zeroketa = 4
        '
        'karikingaku2
        '
        Me.karikingaku2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku2.Canma = True
        Me.karikingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku2.hyozero = False
        Me.karikingaku2.Location = New System.Drawing.Point(464, 85)
        Me.karikingaku2.Name = "karikingaku2"
        Me.karikingaku2.shoketa = 0
        Me.karikingaku2.Shosu = False
        Me.karikingaku2.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku2.TabEnter = True
        Me.karikingaku2.TabIndex = 22
        Me.karikingaku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku2.Value = "0"
        Me.karikingaku2.zeroketa = 4
        '
        'karikingaku1
        '
        Me.karikingaku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku1.Canma = True
        Me.karikingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku1.hyozero = False
        Me.karikingaku1.Location = New System.Drawing.Point(464, 49)
        Me.karikingaku1.Name = "karikingaku1"
        Me.karikingaku1.shoketa = 0
        Me.karikingaku1.Shosu = False
        Me.karikingaku1.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku1.TabEnter = True
        Me.karikingaku1.TabIndex = 12
        Me.karikingaku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku1.Value = "0"
        Me.karikingaku1.zeroketa = 4
        '
        'karihojo6
        '
        Me.karihojo6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo6.Canma = False
        Me.karihojo6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo6.hyozero = False
        Me.karihojo6.Location = New System.Drawing.Point(107, 235)
        Me.karihojo6.MaxLength = 2
        Me.karihojo6.Name = "karihojo6"
        Me.karihojo6.shoketa = 0
        Me.karihojo6.Shosu = False
        Me.karihojo6.Size = New System.Drawing.Size(29, 18)
        Me.karihojo6.TabEnter = False
        Me.karihojo6.TabIndex = 57
        Me.karihojo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo6.Value = "0"
        Me.karihojo6.zeroketa = 4
        '
        'karishou6
        '
        Me.karishou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou6.Canma = False
        Me.karishou6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou6.hyozero = False
        Me.karishou6.Location = New System.Drawing.Point(107, 217)
        Me.karishou6.MaxLength = 2
        Me.karishou6.Name = "karishou6"
        Me.karishou6.shoketa = 0
        Me.karishou6.Shosu = False
        Me.karishou6.Size = New System.Drawing.Size(29, 18)
        Me.karishou6.TabEnter = False
        Me.karishou6.TabIndex = 56
        Me.karishou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou6.Value = "0"
        Me.karishou6.zeroketa = 4
        '
        'karihojo5
        '
        Me.karihojo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo5.Canma = False
        Me.karihojo5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo5.hyozero = False
        Me.karihojo5.Location = New System.Drawing.Point(107, 199)
        Me.karihojo5.MaxLength = 2
        Me.karihojo5.Name = "karihojo5"
        Me.karihojo5.shoketa = 0
        Me.karihojo5.Shosu = False
        Me.karihojo5.Size = New System.Drawing.Size(29, 18)
        Me.karihojo5.TabEnter = False
        Me.karihojo5.TabIndex = 47
        Me.karihojo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo5.Value = "0"
        Me.karihojo5.zeroketa = 4
        '
        'karishou5
        '
        Me.karishou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou5.Canma = False
        Me.karishou5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou5.hyozero = False
        Me.karishou5.Location = New System.Drawing.Point(107, 181)
        Me.karishou5.MaxLength = 2
        Me.karishou5.Name = "karishou5"
        Me.karishou5.shoketa = 0
        Me.karishou5.Shosu = False
        Me.karishou5.Size = New System.Drawing.Size(29, 18)
        Me.karishou5.TabEnter = False
        Me.karishou5.TabIndex = 46
        Me.karishou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou5.Value = "0"
        Me.karishou5.zeroketa = 4
        '
        'karihojo4
        '
        Me.karihojo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo4.Canma = False
        Me.karihojo4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo4.hyozero = False
        Me.karihojo4.Location = New System.Drawing.Point(107, 163)
        Me.karihojo4.MaxLength = 2
        Me.karihojo4.Name = "karihojo4"
        Me.karihojo4.shoketa = 0
        Me.karihojo4.Shosu = False
        Me.karihojo4.Size = New System.Drawing.Size(29, 18)
        Me.karihojo4.TabEnter = False
        Me.karihojo4.TabIndex = 37
        Me.karihojo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo4.Value = "0"
        Me.karihojo4.zeroketa = 4
        '
        'karishou4
        '
        Me.karishou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou4.Canma = False
        Me.karishou4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou4.hyozero = False
        Me.karishou4.Location = New System.Drawing.Point(107, 145)
        Me.karishou4.MaxLength = 2
        Me.karishou4.Name = "karishou4"
        Me.karishou4.shoketa = 0
        Me.karishou4.Shosu = False
        Me.karishou4.Size = New System.Drawing.Size(29, 18)
        Me.karishou4.TabEnter = False
        Me.karishou4.TabIndex = 36
        Me.karishou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou4.Value = "0"
        Me.karishou4.zeroketa = 4
        '
        'karihojo3
        '
        Me.karihojo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo3.Canma = False
        Me.karihojo3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo3.hyozero = False
        Me.karihojo3.Location = New System.Drawing.Point(107, 127)
        Me.karihojo3.MaxLength = 2
        Me.karihojo3.Name = "karihojo3"
        Me.karihojo3.shoketa = 0
        Me.karihojo3.Shosu = False
        Me.karihojo3.Size = New System.Drawing.Size(29, 18)
        Me.karihojo3.TabEnter = False
        Me.karihojo3.TabIndex = 27
        Me.karihojo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo3.Value = "0"
        Me.karihojo3.zeroketa = 4
        '
        'karishou3
        '
        Me.karishou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou3.Canma = False
        Me.karishou3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou3.hyozero = False
        Me.karishou3.Location = New System.Drawing.Point(107, 109)
        Me.karishou3.MaxLength = 2
        Me.karishou3.Name = "karishou3"
        Me.karishou3.shoketa = 0
        Me.karishou3.Shosu = False
        Me.karishou3.Size = New System.Drawing.Size(29, 18)
        Me.karishou3.TabEnter = False
        Me.karishou3.TabIndex = 26
        Me.karishou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou3.Value = "0"
        Me.karishou3.zeroketa = 4
        '
        'karihojo2
        '
        Me.karihojo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo2.Canma = False
        Me.karihojo2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo2.hyozero = False
        Me.karihojo2.Location = New System.Drawing.Point(107, 91)
        Me.karihojo2.MaxLength = 2
        Me.karihojo2.Name = "karihojo2"
        Me.karihojo2.shoketa = 0
        Me.karihojo2.Shosu = False
        Me.karihojo2.Size = New System.Drawing.Size(29, 18)
        Me.karihojo2.TabEnter = False
        Me.karihojo2.TabIndex = 17
        Me.karihojo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo2.Value = "0"
        Me.karihojo2.zeroketa = 4
        '
        'karishou2
        '
        Me.karishou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou2.Canma = False
        Me.karishou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou2.hyozero = False
        Me.karishou2.Location = New System.Drawing.Point(107, 73)
        Me.karishou2.MaxLength = 2
        Me.karishou2.Name = "karishou2"
        Me.karishou2.shoketa = 0
        Me.karishou2.Shosu = False
        Me.karishou2.Size = New System.Drawing.Size(29, 18)
        Me.karishou2.TabEnter = False
        Me.karishou2.TabIndex = 16
        Me.karishou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou2.Value = "0"
        Me.karishou2.zeroketa = 4
        '
        'karihojo1
        '
        Me.karihojo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo1.Canma = False
        Me.karihojo1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo1.hyozero = False
        Me.karihojo1.Location = New System.Drawing.Point(107, 55)
        Me.karihojo1.MaxLength = 2
        Me.karihojo1.Name = "karihojo1"
        Me.karihojo1.shoketa = 0
        Me.karihojo1.Shosu = False
        Me.karihojo1.Size = New System.Drawing.Size(29, 18)
        Me.karihojo1.TabEnter = False
        Me.karihojo1.TabIndex = 7
        Me.karihojo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo1.Value = "0"
        Me.karihojo1.zeroketa = 4
        '
        'karishou1
        '
        Me.karishou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou1.Canma = False
        Me.karishou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou1.hyozero = False
        Me.karishou1.Location = New System.Drawing.Point(107, 37)
        Me.karishou1.MaxLength = 2
        Me.karishou1.Name = "karishou1"
        Me.karishou1.shoketa = 0
        Me.karishou1.Shosu = False
        Me.karishou1.Size = New System.Drawing.Size(29, 18)
        Me.karishou1.TabEnter = False
        Me.karishou1.TabIndex = 6
        Me.karishou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou1.Value = "0"
        Me.karishou1.zeroketa = 4
        '
        'karikamoku6
        '
        Me.karikamoku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku6.Canma = False
        Me.karikamoku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku6.hyozero = False
        Me.karikamoku6.Location = New System.Drawing.Point(67, 229)
        Me.karikamoku6.MaxLength = 3
        Me.karikamoku6.Name = "karikamoku6"
        Me.karikamoku6.shoketa = 0
        Me.karikamoku6.Shosu = False
        Me.karikamoku6.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku6.TabEnter = False
        Me.karikamoku6.TabIndex = 55
        Me.karikamoku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku6.Value = "0"
        Me.karikamoku6.zeroketa = 4
        '
        'karikamoku5
        '
        Me.karikamoku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku5.Canma = False
        Me.karikamoku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku5.hyozero = False
        Me.karikamoku5.Location = New System.Drawing.Point(67, 193)
        Me.karikamoku5.MaxLength = 3
        Me.karikamoku5.Name = "karikamoku5"
        Me.karikamoku5.shoketa = 0
        Me.karikamoku5.Shosu = False
        Me.karikamoku5.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku5.TabEnter = False
        Me.karikamoku5.TabIndex = 45
        Me.karikamoku5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku5.Value = "0"
        Me.karikamoku5.zeroketa = 4
        '
        'karikamoku4
        '
        Me.karikamoku4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku4.Canma = False
        Me.karikamoku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku4.hyozero = False
        Me.karikamoku4.Location = New System.Drawing.Point(67, 157)
        Me.karikamoku4.MaxLength = 3
        Me.karikamoku4.Name = "karikamoku4"
        Me.karikamoku4.shoketa = 0
        Me.karikamoku4.Shosu = False
        Me.karikamoku4.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku4.TabEnter = False
        Me.karikamoku4.TabIndex = 35
        Me.karikamoku4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku4.Value = "0"
        Me.karikamoku4.zeroketa = 4
        '
        'karikamoku3
        '
        Me.karikamoku3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku3.Canma = False
        Me.karikamoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku3.hyozero = False
        Me.karikamoku3.Location = New System.Drawing.Point(67, 121)
        Me.karikamoku3.MaxLength = 3
        Me.karikamoku3.Name = "karikamoku3"
        Me.karikamoku3.shoketa = 0
        Me.karikamoku3.Shosu = False
        Me.karikamoku3.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku3.TabEnter = False
        Me.karikamoku3.TabIndex = 25
        Me.karikamoku3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku3.Value = "0"
        Me.karikamoku3.zeroketa = 4
        '
        'karikamoku2
        '
        Me.karikamoku2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku2.Canma = False
        Me.karikamoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku2.hyozero = False
        Me.karikamoku2.Location = New System.Drawing.Point(67, 85)
        Me.karikamoku2.MaxLength = 3
        Me.karikamoku2.Name = "karikamoku2"
        Me.karikamoku2.shoketa = 0
        Me.karikamoku2.Shosu = False
        Me.karikamoku2.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku2.TabEnter = False
        Me.karikamoku2.TabIndex = 15
        Me.karikamoku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku2.Value = "0"
        Me.karikamoku2.zeroketa = 4
        '
        'karikamoku1
        '
        Me.karikamoku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku1.Canma = False
        Me.karikamoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku1.hyozero = False
        Me.karikamoku1.Location = New System.Drawing.Point(67, 49)
        Me.karikamoku1.MaxLength = 3
        Me.karikamoku1.Name = "karikamoku1"
        Me.karikamoku1.shoketa = 0
        Me.karikamoku1.Shosu = False
        Me.karikamoku1.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku1.TabEnter = False
        Me.karikamoku1.TabIndex = 5
        Me.karikamoku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku1.Value = "0"
        Me.karikamoku1.zeroketa = 4
        '
        'hinyu6
        '
        Me.hinyu6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu6.Canma = False
        Me.hinyu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu6.hyozero = False
        Me.hinyu6.Location = New System.Drawing.Point(12, 229)
        Me.hinyu6.MaxLength = 2
        Me.hinyu6.Name = "hinyu6"
        Me.hinyu6.shoketa = 0
        Me.hinyu6.Shosu = False
        Me.hinyu6.Size = New System.Drawing.Size(35, 15)
        Me.hinyu6.TabEnter = False
        Me.hinyu6.TabIndex = 54
        Me.hinyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu6.Value = "0"
        Me.hinyu6.zeroketa = 4
        '
        'hinyu5
        '
        Me.hinyu5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu5.Canma = False
        Me.hinyu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu5.hyozero = False
        Me.hinyu5.Location = New System.Drawing.Point(12, 193)
        Me.hinyu5.MaxLength = 2
        Me.hinyu5.Name = "hinyu5"
        Me.hinyu5.shoketa = 0
        Me.hinyu5.Shosu = False
        Me.hinyu5.Size = New System.Drawing.Size(35, 20)
        Me.hinyu5.TabEnter = False
        Me.hinyu5.TabIndex = 44
        Me.hinyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu5.Value = "0"
        Me.hinyu5.zeroketa = 4
        '
        'hinyu4
        '
        Me.hinyu4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu4.Canma = False
        Me.hinyu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu4.hyozero = False
        Me.hinyu4.Location = New System.Drawing.Point(12, 157)
        Me.hinyu4.MaxLength = 2
        Me.hinyu4.Name = "hinyu4"
        Me.hinyu4.shoketa = 0
        Me.hinyu4.Shosu = False
        Me.hinyu4.Size = New System.Drawing.Size(35, 15)
        Me.hinyu4.TabEnter = False
        Me.hinyu4.TabIndex = 34
        Me.hinyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu4.Value = "0"
        Me.hinyu4.zeroketa = 4
        '
        'hinyu3
        '
        Me.hinyu3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu3.Canma = False
        Me.hinyu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu3.hyozero = False
        Me.hinyu3.Location = New System.Drawing.Point(12, 121)
        Me.hinyu3.MaxLength = 2
        Me.hinyu3.Name = "hinyu3"
        Me.hinyu3.shoketa = 0
        Me.hinyu3.Shosu = False
        Me.hinyu3.Size = New System.Drawing.Size(35, 15)
        Me.hinyu3.TabEnter = False
        Me.hinyu3.TabIndex = 24
        Me.hinyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu3.Value = "0"
        Me.hinyu3.zeroketa = 4
        '
        'hinyu2
        '
        Me.hinyu2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu2.Canma = False
        Me.hinyu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu2.hyozero = False
        Me.hinyu2.Location = New System.Drawing.Point(12, 85)
        Me.hinyu2.MaxLength = 2
        Me.hinyu2.Name = "hinyu2"
        Me.hinyu2.shoketa = 0
        Me.hinyu2.Shosu = False
        Me.hinyu2.Size = New System.Drawing.Size(35, 15)
        Me.hinyu2.TabEnter = False
        Me.hinyu2.TabIndex = 14
        Me.hinyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu2.Value = "0"
        Me.hinyu2.zeroketa = 4
        '
        'hinyu1
        '
        Me.hinyu1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu1.Canma = False
        Me.hinyu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu1.hyozero = False
        Me.hinyu1.Location = New System.Drawing.Point(12, 49)
        Me.hinyu1.MaxLength = 2
        Me.hinyu1.Name = "hinyu1"
        Me.hinyu1.shoketa = 0
        Me.hinyu1.Shosu = False
        Me.hinyu1.Size = New System.Drawing.Size(35, 15)
        Me.hinyu1.TabEnter = False
        Me.hinyu1.TabIndex = 4
        Me.hinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu1.Value = "0"
        Me.hinyu1.zeroketa = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(729, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 36)
        Me.Label3.TabIndex = 262
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(729, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 36)
        Me.Label2.TabIndex = 261
        Me.Label2.Text = "残高"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy2
        '
        Me.lablsuihy2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lablsuihy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy2.Location = New System.Drawing.Point(53, 1)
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
        Me.lablsuihy1.Location = New System.Drawing.Point(7, 1)
        Me.lablsuihy1.Name = "lablsuihy1"
        Me.lablsuihy1.Size = New System.Drawing.Size(46, 36)
        Me.lablsuihy1.TabIndex = 255
        Me.lablsuihy1.Text = "日"
        Me.lablsuihy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy3
        '
        Me.lablsuihy3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lablsuihy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy3.Location = New System.Drawing.Point(243, 1)
        Me.lablsuihy3.Name = "lablsuihy3"
        Me.lablsuihy3.Size = New System.Drawing.Size(216, 18)
        Me.lablsuihy3.TabIndex = 256
        Me.lablsuihy3.Text = "支払先又は入金先"
        Me.lablsuihy3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblsuihy6
        '
        Me.lblsuihy6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblsuihy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsuihy6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsuihy6.Location = New System.Drawing.Point(594, 1)
        Me.lblsuihy6.Name = "lblsuihy6"
        Me.lblsuihy6.Size = New System.Drawing.Size(135, 36)
        Me.lblsuihy6.TabIndex = 257
        Me.lblsuihy6.Text = "貸方金額"
        Me.lblsuihy6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblsuihy5
        '
        Me.lblsuihy5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblsuihy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsuihy5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsuihy5.Location = New System.Drawing.Point(459, 1)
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
        Me.lablsuihy4.Location = New System.Drawing.Point(243, 19)
        Me.lablsuihy4.Name = "lablsuihy4"
        Me.lablsuihy4.Size = New System.Drawing.Size(216, 18)
        Me.lablsuihy4.TabIndex = 260
        Me.lablsuihy4.Text = "摘要"
        Me.lablsuihy4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei4
        '
        Me.karishoumei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei4.Location = New System.Drawing.Point(136, 163)
        Me.karishoumei4.Name = "karishoumei4"
        Me.karishoumei4.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei4.TabIndex = 246
        Me.karishoumei4.Text = "消費区"
        Me.karishoumei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Window
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(459, 145)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(135, 36)
        Me.Label51.TabIndex = 242
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Window
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(7, 145)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 36)
        Me.Label52.TabIndex = 241
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karikamomei4
        '
        Me.karikamomei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karikamomei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karikamomei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamomei4.Location = New System.Drawing.Point(136, 145)
        Me.karikamomei4.Name = "karikamomei4"
        Me.karikamomei4.Size = New System.Drawing.Size(107, 18)
        Me.karikamomei4.TabIndex = 239
        Me.karikamomei4.Text = "科目名"
        Me.karikamomei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karihojomei4
        '
        Me.karihojomei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karihojomei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojomei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojomei4.Location = New System.Drawing.Point(187, 163)
        Me.karihojomei4.Name = "karihojomei4"
        Me.karihojomei4.Size = New System.Drawing.Size(56, 18)
        Me.karihojomei4.TabIndex = 240
        Me.karihojomei4.Text = "補助名"
        Me.karihojomei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Window
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(594, 145)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(135, 36)
        Me.Label55.TabIndex = 243
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Window
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(53, 145)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 36)
        Me.Label56.TabIndex = 244
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei5
        '
        Me.karishoumei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei5.Location = New System.Drawing.Point(136, 199)
        Me.karishoumei5.Name = "karishoumei5"
        Me.karishoumei5.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei5.TabIndex = 221
        Me.karishoumei5.Text = "消費区"
        Me.karishoumei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Window
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(459, 181)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(135, 36)
        Me.Label40.TabIndex = 217
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Window
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(7, 181)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 36)
        Me.Label41.TabIndex = 216
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karikamomei5
        '
        Me.karikamomei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karikamomei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karikamomei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamomei5.Location = New System.Drawing.Point(136, 181)
        Me.karikamomei5.Name = "karikamomei5"
        Me.karikamomei5.Size = New System.Drawing.Size(107, 18)
        Me.karikamomei5.TabIndex = 214
        Me.karikamomei5.Text = "科目名"
        Me.karikamomei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karihojomei5
        '
        Me.karihojomei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karihojomei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojomei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojomei5.Location = New System.Drawing.Point(187, 199)
        Me.karihojomei5.Name = "karihojomei5"
        Me.karihojomei5.Size = New System.Drawing.Size(56, 18)
        Me.karihojomei5.TabIndex = 215
        Me.karihojomei5.Text = "補助名"
        Me.karihojomei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Window
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(594, 181)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(135, 36)
        Me.Label44.TabIndex = 218
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Window
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(53, 181)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 36)
        Me.Label45.TabIndex = 219
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei6
        '
        Me.karishoumei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei6.Location = New System.Drawing.Point(136, 235)
        Me.karishoumei6.Name = "karishoumei6"
        Me.karishoumei6.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei6.TabIndex = 196
        Me.karishoumei6.Text = "消費区"
        Me.karishoumei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Window
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(7, 217)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 36)
        Me.Label30.TabIndex = 191
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karikamomei6
        '
        Me.karikamomei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karikamomei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karikamomei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamomei6.Location = New System.Drawing.Point(136, 217)
        Me.karikamomei6.Name = "karikamomei6"
        Me.karikamomei6.Size = New System.Drawing.Size(107, 18)
        Me.karikamomei6.TabIndex = 189
        Me.karikamomei6.Text = "科目名"
        Me.karikamomei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karihojomei6
        '
        Me.karihojomei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karihojomei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojomei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojomei6.Location = New System.Drawing.Point(187, 235)
        Me.karihojomei6.Name = "karihojomei6"
        Me.karihojomei6.Size = New System.Drawing.Size(56, 18)
        Me.karihojomei6.TabIndex = 190
        Me.karihojomei6.Text = "補助名"
        Me.karihojomei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Window
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(594, 217)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 36)
        Me.Label33.TabIndex = 193
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Window
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(53, 217)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 36)
        Me.Label34.TabIndex = 194
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei3
        '
        Me.karishoumei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei3.Location = New System.Drawing.Point(136, 127)
        Me.karishoumei3.Name = "karishoumei3"
        Me.karishoumei3.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei3.TabIndex = 171
        Me.karishoumei3.Text = "消費区"
        Me.karishoumei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Window
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(459, 109)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 36)
        Me.Label18.TabIndex = 167
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Window
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 109)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 36)
        Me.Label19.TabIndex = 166
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karikamomei3
        '
        Me.karikamomei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karikamomei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karikamomei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamomei3.Location = New System.Drawing.Point(136, 109)
        Me.karikamomei3.Name = "karikamomei3"
        Me.karikamomei3.Size = New System.Drawing.Size(107, 18)
        Me.karikamomei3.TabIndex = 164
        Me.karikamomei3.Text = "科目名"
        Me.karikamomei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karihojomei3
        '
        Me.karihojomei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karihojomei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojomei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojomei3.Location = New System.Drawing.Point(187, 127)
        Me.karihojomei3.Name = "karihojomei3"
        Me.karihojomei3.Size = New System.Drawing.Size(56, 18)
        Me.karihojomei3.TabIndex = 165
        Me.karihojomei3.Text = "補助名"
        Me.karihojomei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Window
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(594, 109)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(135, 36)
        Me.Label22.TabIndex = 168
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Window
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(53, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 36)
        Me.Label23.TabIndex = 169
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei2
        '
        Me.karishoumei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei2.Location = New System.Drawing.Point(136, 91)
        Me.karishoumei2.Name = "karishoumei2"
        Me.karishoumei2.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei2.TabIndex = 146
        Me.karishoumei2.Text = "消費区"
        Me.karishoumei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(459, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 36)
        Me.Label7.TabIndex = 142
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 36)
        Me.Label8.TabIndex = 141
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karikamomei2
        '
        Me.karikamomei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karikamomei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karikamomei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamomei2.Location = New System.Drawing.Point(136, 73)
        Me.karikamomei2.Name = "karikamomei2"
        Me.karikamomei2.Size = New System.Drawing.Size(107, 18)
        Me.karikamomei2.TabIndex = 139
        Me.karikamomei2.Text = "科目名"
        Me.karikamomei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karihojomei2
        '
        Me.karihojomei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karihojomei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojomei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojomei2.Location = New System.Drawing.Point(187, 91)
        Me.karihojomei2.Name = "karihojomei2"
        Me.karihojomei2.Size = New System.Drawing.Size(56, 18)
        Me.karihojomei2.TabIndex = 140
        Me.karihojomei2.Text = "補助名"
        Me.karihojomei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Window
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(594, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 36)
        Me.Label11.TabIndex = 143
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Window
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(53, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 36)
        Me.Label12.TabIndex = 144
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei1
        '
        Me.karishoumei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei1.Location = New System.Drawing.Point(136, 55)
        Me.karishoumei1.Name = "karishoumei1"
        Me.karishoumei1.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei1.TabIndex = 121
        Me.karishoumei1.Text = "消費区"
        Me.karishoumei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lablsuihy15
        '
        Me.lablsuihy15.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy15.Location = New System.Drawing.Point(459, 37)
        Me.lablsuihy15.Name = "lablsuihy15"
        Me.lablsuihy15.Size = New System.Drawing.Size(135, 36)
        Me.lablsuihy15.TabIndex = 117
        Me.lablsuihy15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lablsuihy8
        '
        Me.lablsuihy8.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy8.Location = New System.Drawing.Point(7, 37)
        Me.lablsuihy8.Name = "lablsuihy8"
        Me.lablsuihy8.Size = New System.Drawing.Size(46, 36)
        Me.lablsuihy8.TabIndex = 116
        Me.lablsuihy8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karikamomei1
        '
        Me.karikamomei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karikamomei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karikamomei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamomei1.Location = New System.Drawing.Point(136, 37)
        Me.karikamomei1.Name = "karikamomei1"
        Me.karikamomei1.Size = New System.Drawing.Size(107, 18)
        Me.karikamomei1.TabIndex = 114
        Me.karikamomei1.Text = "科目名"
        Me.karikamomei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'karihojomei1
        '
        Me.karihojomei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karihojomei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojomei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojomei1.Location = New System.Drawing.Point(187, 55)
        Me.karihojomei1.Name = "karihojomei1"
        Me.karihojomei1.Size = New System.Drawing.Size(56, 18)
        Me.karihojomei1.TabIndex = 115
        Me.karihojomei1.Text = "補助名"
        Me.karihojomei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lablsuihy16
        '
        Me.lablsuihy16.BackColor = System.Drawing.SystemColors.Window
        Me.lablsuihy16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lablsuihy16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lablsuihy16.Location = New System.Drawing.Point(594, 37)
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
        Me.lablsuihy9.Location = New System.Drawing.Point(53, 37)
        Me.lablsuihy9.Name = "lablsuihy9"
        Me.lablsuihy9.Size = New System.Drawing.Size(54, 36)
        Me.lablsuihy9.TabIndex = 119
        Me.lablsuihy9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(22, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 22)
        Me.Label16.TabIndex = 162
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'frmsuitou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 524)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.kamokuhelp)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmsuitou"
        Me.Text = "出納帳形式入力"
        Me.Panel2.ResumeLayout(False)
        Me.kamokuhyou.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.kamokuhelp.ResumeLayout(False)
        Me.koutouroku.ResumeLayout(False)
        Me.koutouroku.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
