Partial Class frmnensiwa
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tukinyu6 = New CsmCtl.textex()
        Me.koutouroku = New System.Windows.Forms.GroupBox()
        Me.aitesakikananyu = New CsmCtl.textmoji()
        Me.aitesakimeinyu = New CsmCtl.textmoji()
        Me.aitesakinonyu = New CsmCtl.textex()
        Me.aitesakicmd1 = New System.Windows.Forms.Button()
        Me.aitesakicmd2 = New System.Windows.Forms.Button()
        Me.lblhyou0 = New System.Windows.Forms.Label()
        Me.aitesakicmd0 = New System.Windows.Forms.Button()
        Me.lblhyou3 = New System.Windows.Forms.Label()
        Me.lblhyou2 = New System.Windows.Forms.Label()
        Me.aitesakicmd3 = New System.Windows.Forms.Button()
        Me.lblhyou1 = New System.Windows.Forms.Label()
        Me.tukinyu5 = New CsmCtl.textex()
        Me.tukinyu4 = New CsmCtl.textex()
        Me.tukinyu3 = New CsmCtl.textex()
        Me.tukinyu2 = New CsmCtl.textex()
        Me.hinyu6 = New CsmCtl.textex()
        Me.hinyu5 = New CsmCtl.textex()
        Me.hinyu4 = New CsmCtl.textex()
        Me.hinyu3 = New CsmCtl.textex()
        Me.hinyu2 = New CsmCtl.textex()
        Me.karikamoku6 = New CsmCtl.textex()
        Me.karikamoku5 = New CsmCtl.textex()
        Me.karikamoku4 = New CsmCtl.textex()
        Me.karikamoku3 = New CsmCtl.textex()
        Me.karikamoku2 = New CsmCtl.textex()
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
        Me.kasikamoku6 = New CsmCtl.textex()
        Me.kasikamoku5 = New CsmCtl.textex()
        Me.kasikamoku4 = New CsmCtl.textex()
        Me.kasikamoku3 = New CsmCtl.textex()
        Me.kasikamoku2 = New CsmCtl.textex()
        Me.kasihojo6 = New CsmCtl.textex()
        Me.kasishou6 = New CsmCtl.textex()
        Me.kasihojo5 = New CsmCtl.textex()
        Me.kasishou5 = New CsmCtl.textex()
        Me.kasihojo4 = New CsmCtl.textex()
        Me.kasishou4 = New CsmCtl.textex()
        Me.kasihojo3 = New CsmCtl.textex()
        Me.kasishou3 = New CsmCtl.textex()
        Me.kasihojo2 = New CsmCtl.textex()
        Me.kasishou2 = New CsmCtl.textex()
        Me.karikingaku6 = New CsmCtl.textex()
        Me.karikingaku5 = New CsmCtl.textex()
        Me.karikingaku4 = New CsmCtl.textex()
        Me.karikingaku3 = New CsmCtl.textex()
        Me.karikingaku2 = New CsmCtl.textex()
        Me.kasikingaku6 = New CsmCtl.textex()
        Me.kasikingaku5 = New CsmCtl.textex()
        Me.kasikingaku4 = New CsmCtl.textex()
        Me.kasikingaku3 = New CsmCtl.textex()
        Me.kasikingaku2 = New CsmCtl.textex()
        Me.tekiyoumei6 = New CsmCtl.textmoji()
        Me.aitesakimei6 = New CsmCtl.textmoji()
        Me.tekiyoumei5 = New CsmCtl.textmoji()
        Me.aitesakimei5 = New CsmCtl.textmoji()
        Me.tekiyoumei4 = New CsmCtl.textmoji()
        Me.aitesakimei4 = New CsmCtl.textmoji()
        Me.tekiyoumei3 = New CsmCtl.textmoji()
        Me.aitesakimei3 = New CsmCtl.textmoji()
        Me.tekiyoumei2 = New CsmCtl.textmoji()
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
        Me.tekiyoumei1 = New CsmCtl.textmoji()
        Me.aitesakimei1 = New CsmCtl.textmoji()
        Me.tekiyouban1 = New CsmCtl.textex()
        Me.aitesakiban1 = New CsmCtl.textex()
        Me.kasikingaku1 = New CsmCtl.textex()
        Me.karikingaku1 = New CsmCtl.textex()
        Me.kasihojo1 = New CsmCtl.textex()
        Me.kasishou1 = New CsmCtl.textex()
        Me.kasikamoku1 = New CsmCtl.textex()
        Me.karihojo1 = New CsmCtl.textex()
        Me.karishou1 = New CsmCtl.textex()
        Me.karikamoku1 = New CsmCtl.textex()
        Me.hinyu1 = New CsmCtl.textex()
        Me.tukinyu1 = New CsmCtl.textex()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lablsuihy2 = New System.Windows.Forms.Label()
        Me.lablsuihy1 = New System.Windows.Forms.Label()
        Me.lablsuihy3 = New System.Windows.Forms.Label()
        Me.lblsuihy6 = New System.Windows.Forms.Label()
        Me.lblsuihy5 = New System.Windows.Forms.Label()
        Me.lablsuihy4 = New System.Windows.Forms.Label()
        Me.kasihojomei4 = New System.Windows.Forms.Label()
        Me.kasishoumei4 = New System.Windows.Forms.Label()
        Me.kasikamomei4 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.karishoumei4 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.karikamomei4 = New System.Windows.Forms.Label()
        Me.karihojomei4 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.kasihojomei5 = New System.Windows.Forms.Label()
        Me.kasishoumei5 = New System.Windows.Forms.Label()
        Me.kasikamomei5 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.karishoumei5 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.karikamomei5 = New System.Windows.Forms.Label()
        Me.karihojomei5 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.kasihojomei6 = New System.Windows.Forms.Label()
        Me.kasishoumei6 = New System.Windows.Forms.Label()
        Me.kasikamomei6 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.karishoumei6 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.karikamomei6 = New System.Windows.Forms.Label()
        Me.karihojomei6 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.kasihojomei3 = New System.Windows.Forms.Label()
        Me.kasishoumei3 = New System.Windows.Forms.Label()
        Me.kasikamomei3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.karishoumei3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.karikamomei3 = New System.Windows.Forms.Label()
        Me.karihojomei3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.kasihojomei2 = New System.Windows.Forms.Label()
        Me.kasishoumei2 = New System.Windows.Forms.Label()
        Me.kasikamomei2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.karishoumei2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.karikamomei2 = New System.Windows.Forms.Label()
        Me.karihojomei2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.kasihojomei1 = New System.Windows.Forms.Label()
        Me.kasishoumei1 = New System.Windows.Forms.Label()
        Me.kasikamomei1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.karishoumei1 = New System.Windows.Forms.Label()
        Me.lablsuihy15 = New System.Windows.Forms.Label()
        Me.lablsuihy8 = New System.Windows.Forms.Label()
        Me.karikamomei1 = New System.Windows.Forms.Label()
        Me.karihojomei1 = New System.Windows.Forms.Label()
        Me.lablsuihy16 = New System.Windows.Forms.Label()
        Me.lablsuihy9 = New System.Windows.Forms.Label()
        Me.lblkamoku5 = New System.Windows.Forms.Label()
        Me.lblkamoku4 = New System.Windows.Forms.Label()
        Me.lblkamoku6 = New System.Windows.Forms.Label()
        Me.lblkamoku3 = New System.Windows.Forms.Label()
        Me.lblkamoku2 = New System.Windows.Forms.Label()
        Me.lblkamoku7 = New System.Windows.Forms.Label()
        Me.lblkamoku8 = New System.Windows.Forms.Label()
        Me.lblkamoku1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblkamoku9 = New System.Windows.Forms.Label()
        Me.lblkamoku10 = New System.Windows.Forms.Label()
        Me.lblkamoku11 = New System.Windows.Forms.Label()
        Me.lblkamoku12 = New System.Windows.Forms.Label()
        Me.lblkamoku13 = New System.Windows.Forms.Label()
        Me.lblkamoku14 = New System.Windows.Forms.Label()
        Me.lblkamoku15 = New System.Windows.Forms.Label()
        Me.lblupdn = New System.Windows.Forms.Label()
        Me.kamokuhyou = New System.Windows.Forms.Panel()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.lblkamo = New System.Windows.Forms.Label()
        Me.lblhyoudai = New System.Windows.Forms.Label()
        Me.sousa3 = New System.Windows.Forms.Label()
        Me.sousa2 = New System.Windows.Forms.Label()
        Me.sousa1 = New System.Windows.Forms.Label()
        Me.kamokuhelp = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.hihyouji = New System.Windows.Forms.Button()
        Me.CsmDocument1 = New CsmCtl.CsmDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Textex1 = New CsmCtl.textex()
        Me.Textex2 = New CsmCtl.textex()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.koutouroku.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.kamokuhyou.SuspendLayout()
        Me.kamokuhelp.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.tukinyu6)
        Me.Panel1.Controls.Add(Me.koutouroku)
        Me.Panel1.Controls.Add(Me.tukinyu5)
        Me.Panel1.Controls.Add(Me.tukinyu4)
        Me.Panel1.Controls.Add(Me.tukinyu3)
        Me.Panel1.Controls.Add(Me.tukinyu2)
        Me.Panel1.Controls.Add(Me.hinyu6)
        Me.Panel1.Controls.Add(Me.hinyu5)
        Me.Panel1.Controls.Add(Me.hinyu4)
        Me.Panel1.Controls.Add(Me.hinyu3)
        Me.Panel1.Controls.Add(Me.hinyu2)
        Me.Panel1.Controls.Add(Me.karikamoku6)
        Me.Panel1.Controls.Add(Me.karikamoku5)
        Me.Panel1.Controls.Add(Me.karikamoku4)
        Me.Panel1.Controls.Add(Me.karikamoku3)
        Me.Panel1.Controls.Add(Me.karikamoku2)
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
        Me.Panel1.Controls.Add(Me.kasikamoku6)
        Me.Panel1.Controls.Add(Me.kasikamoku5)
        Me.Panel1.Controls.Add(Me.kasikamoku4)
        Me.Panel1.Controls.Add(Me.kasikamoku3)
        Me.Panel1.Controls.Add(Me.kasikamoku2)
        Me.Panel1.Controls.Add(Me.kasihojo6)
        Me.Panel1.Controls.Add(Me.kasishou6)
        Me.Panel1.Controls.Add(Me.kasihojo5)
        Me.Panel1.Controls.Add(Me.kasishou5)
        Me.Panel1.Controls.Add(Me.kasihojo4)
        Me.Panel1.Controls.Add(Me.kasishou4)
        Me.Panel1.Controls.Add(Me.kasihojo3)
        Me.Panel1.Controls.Add(Me.kasishou3)
        Me.Panel1.Controls.Add(Me.kasihojo2)
        Me.Panel1.Controls.Add(Me.kasishou2)
        Me.Panel1.Controls.Add(Me.karikingaku6)
        Me.Panel1.Controls.Add(Me.karikingaku5)
        Me.Panel1.Controls.Add(Me.karikingaku4)
        Me.Panel1.Controls.Add(Me.karikingaku3)
        Me.Panel1.Controls.Add(Me.karikingaku2)
        Me.Panel1.Controls.Add(Me.kasikingaku6)
        Me.Panel1.Controls.Add(Me.kasikingaku5)
        Me.Panel1.Controls.Add(Me.kasikingaku4)
        Me.Panel1.Controls.Add(Me.kasikingaku3)
        Me.Panel1.Controls.Add(Me.kasikingaku2)
        Me.Panel1.Controls.Add(Me.tekiyoumei6)
        Me.Panel1.Controls.Add(Me.aitesakimei6)
        Me.Panel1.Controls.Add(Me.tekiyoumei5)
        Me.Panel1.Controls.Add(Me.aitesakimei5)
        Me.Panel1.Controls.Add(Me.tekiyoumei4)
        Me.Panel1.Controls.Add(Me.aitesakimei4)
        Me.Panel1.Controls.Add(Me.tekiyoumei3)
        Me.Panel1.Controls.Add(Me.aitesakimei3)
        Me.Panel1.Controls.Add(Me.tekiyoumei2)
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
        Me.Panel1.Controls.Add(Me.tekiyoumei1)
        Me.Panel1.Controls.Add(Me.aitesakimei1)
        Me.Panel1.Controls.Add(Me.tekiyouban1)
        Me.Panel1.Controls.Add(Me.aitesakiban1)
        Me.Panel1.Controls.Add(Me.kasikingaku1)
        Me.Panel1.Controls.Add(Me.karikingaku1)
        Me.Panel1.Controls.Add(Me.kasihojo1)
        Me.Panel1.Controls.Add(Me.kasishou1)
        Me.Panel1.Controls.Add(Me.kasikamoku1)
        Me.Panel1.Controls.Add(Me.karihojo1)
        Me.Panel1.Controls.Add(Me.karishou1)
        Me.Panel1.Controls.Add(Me.karikamoku1)
        Me.Panel1.Controls.Add(Me.hinyu1)
        Me.Panel1.Controls.Add(Me.tukinyu1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lablsuihy2)
        Me.Panel1.Controls.Add(Me.lablsuihy1)
        Me.Panel1.Controls.Add(Me.lablsuihy3)
        Me.Panel1.Controls.Add(Me.lblsuihy6)
        Me.Panel1.Controls.Add(Me.lblsuihy5)
        Me.Panel1.Controls.Add(Me.lablsuihy4)
        Me.Panel1.Controls.Add(Me.kasihojomei4)
        Me.Panel1.Controls.Add(Me.kasishoumei4)
        Me.Panel1.Controls.Add(Me.kasikamomei4)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.karishoumei4)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.karikamomei4)
        Me.Panel1.Controls.Add(Me.karihojomei4)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.kasihojomei5)
        Me.Panel1.Controls.Add(Me.kasishoumei5)
        Me.Panel1.Controls.Add(Me.kasikamomei5)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.karishoumei5)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.karikamomei5)
        Me.Panel1.Controls.Add(Me.karihojomei5)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.kasihojomei6)
        Me.Panel1.Controls.Add(Me.kasishoumei6)
        Me.Panel1.Controls.Add(Me.kasikamomei6)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.karishoumei6)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.karikamomei6)
        Me.Panel1.Controls.Add(Me.karihojomei6)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.kasihojomei3)
        Me.Panel1.Controls.Add(Me.kasishoumei3)
        Me.Panel1.Controls.Add(Me.kasikamomei3)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.karishoumei3)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.karikamomei3)
        Me.Panel1.Controls.Add(Me.karihojomei3)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.kasihojomei2)
        Me.Panel1.Controls.Add(Me.kasishoumei2)
        Me.Panel1.Controls.Add(Me.kasikamomei2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.karishoumei2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.karikamomei2)
        Me.Panel1.Controls.Add(Me.karihojomei2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.kasihojomei1)
        Me.Panel1.Controls.Add(Me.kasishoumei1)
        Me.Panel1.Controls.Add(Me.kasikamomei1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.karishoumei1)
        Me.Panel1.Controls.Add(Me.lablsuihy15)
        Me.Panel1.Controls.Add(Me.lablsuihy8)
        Me.Panel1.Controls.Add(Me.karikamomei1)
        Me.Panel1.Controls.Add(Me.karihojomei1)
        Me.Panel1.Controls.Add(Me.lablsuihy16)
        Me.Panel1.Controls.Add(Me.lablsuihy9)
        Me.Panel1.Location = New System.Drawing.Point(20, 214)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(981, 264)
        Me.Panel1.TabIndex = 272
        '
        'tukinyu6
        '
        Me.tukinyu6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu6.Canma = True
        Me.tukinyu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu6.hyozero = False
        Me.tukinyu6.Location = New System.Drawing.Point(14, 228)
        Me.tukinyu6.MaxLength = 2
        Me.tukinyu6.Name = "tukinyu6"
        Me.tukinyu6.shoketa = 0
        Me.tukinyu6.Shosu = False
        Me.tukinyu6.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu6.TabEnter = False
        Me.tukinyu6.TabIndex = 352
        Me.tukinyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu6.Value = "0"
        Me.tukinyu6.zeroketa = 4
        '
        'koutouroku
        '
        Me.koutouroku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.koutouroku.Controls.Add(Me.aitesakikananyu)
        Me.koutouroku.Controls.Add(Me.aitesakimeinyu)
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
        Me.koutouroku.Location = New System.Drawing.Point(204, 9)
        Me.koutouroku.Name = "koutouroku"
        Me.koutouroku.Size = New System.Drawing.Size(378, 243)
        Me.koutouroku.TabIndex = 149
        Me.koutouroku.TabStop = False
        Me.koutouroku.Visible = False
        '
        'aitesakikananyu
        '
        Me.aitesakikananyu.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.aitesakikananyu.Location = New System.Drawing.Point(111, 106)
        Me.aitesakikananyu.Name = "aitesakikananyu"
        Me.aitesakikananyu.Size = New System.Drawing.Size(40, 22)
        Me.aitesakikananyu.TabEnter = True
        Me.aitesakikananyu.TabIndex = 100
        '
        'aitesakimeinyu
        '
        Me.aitesakimeinyu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimeinyu.Location = New System.Drawing.Point(113, 84)
        Me.aitesakimeinyu.Name = "aitesakimeinyu"
        Me.aitesakimeinyu.Size = New System.Drawing.Size(218, 22)
        Me.aitesakimeinyu.TabEnter = True
        Me.aitesakimeinyu.TabIndex = 99
        '
        'aitesakinonyu
        '
        Me.aitesakinonyu.Canma = True
        Me.aitesakinonyu.hyozero = False
        Me.aitesakinonyu.Location = New System.Drawing.Point(113, 62)
        Me.aitesakinonyu.Name = "aitesakinonyu"
        Me.aitesakinonyu.shoketa = 0
        Me.aitesakinonyu.Shosu = False
        Me.aitesakinonyu.Size = New System.Drawing.Size(64, 22)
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
        Me.aitesakicmd1.Location = New System.Drawing.Point(59, 168)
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
        Me.aitesakicmd2.Location = New System.Drawing.Point(59, 201)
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
        Me.aitesakicmd0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aitesakicmd0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.aitesakicmd0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.aitesakicmd0.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakicmd0.ForeColor = System.Drawing.Color.Black
        Me.aitesakicmd0.Location = New System.Drawing.Point(59, 137)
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
        Me.lblhyou3.Location = New System.Drawing.Point(35, 109)
        Me.lblhyou3.Name = "lblhyou3"
        Me.lblhyou3.Size = New System.Drawing.Size(70, 13)
        Me.lblhyou3.TabIndex = 80
        Me.lblhyou3.Text = "相手先カナ"
        '
        'lblhyou2
        '
        Me.lblhyou2.AutoSize = True
        Me.lblhyou2.Location = New System.Drawing.Point(32, 86)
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
        Me.aitesakicmd3.TabIndex = 1
        Me.aitesakicmd3.Text = "削除"
        Me.aitesakicmd3.UseVisualStyleBackColor = True
        '
        'lblhyou1
        '
        Me.lblhyou1.AutoSize = True
        Me.lblhyou1.Location = New System.Drawing.Point(32, 66)
        Me.lblhyou1.Name = "lblhyou1"
        Me.lblhyou1.Size = New System.Drawing.Size(68, 13)
        Me.lblhyou1.TabIndex = 0
        Me.lblhyou1.Text = "相手先NO"
        '
        'tukinyu5
        '
        Me.tukinyu5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu5.Canma = True
        Me.tukinyu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu5.hyozero = False
        Me.tukinyu5.Location = New System.Drawing.Point(14, 192)
        Me.tukinyu5.MaxLength = 2
        Me.tukinyu5.Name = "tukinyu5"
        Me.tukinyu5.shoketa = 0
        Me.tukinyu5.Shosu = False
        Me.tukinyu5.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu5.TabEnter = False
        Me.tukinyu5.TabIndex = 351
        Me.tukinyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu5.Value = "0"
        Me.tukinyu5.zeroketa = 4
        '
        'tukinyu4
        '
        Me.tukinyu4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu4.Canma = True
        Me.tukinyu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu4.hyozero = False
        Me.tukinyu4.Location = New System.Drawing.Point(14, 156)
        Me.tukinyu4.MaxLength = 2
        Me.tukinyu4.Name = "tukinyu4"
        Me.tukinyu4.shoketa = 0
        Me.tukinyu4.Shosu = False
        Me.tukinyu4.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu4.TabEnter = False
        Me.tukinyu4.TabIndex = 350
        Me.tukinyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu4.Value = "0"
        Me.tukinyu4.zeroketa = 4
        '
        'tukinyu3
        '
        Me.tukinyu3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu3.Canma = True
        Me.tukinyu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu3.hyozero = False
        Me.tukinyu3.Location = New System.Drawing.Point(14, 120)
        Me.tukinyu3.MaxLength = 2
        Me.tukinyu3.Name = "tukinyu3"
        Me.tukinyu3.shoketa = 0
        Me.tukinyu3.Shosu = False
        Me.tukinyu3.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu3.TabEnter = False
        Me.tukinyu3.TabIndex = 349
        Me.tukinyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu3.Value = "0"
        Me.tukinyu3.zeroketa = 4
        '
        'tukinyu2
        '
        Me.tukinyu2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu2.Canma = True
        Me.tukinyu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu2.hyozero = False
        Me.tukinyu2.Location = New System.Drawing.Point(14, 84)
        Me.tukinyu2.MaxLength = 2
        Me.tukinyu2.Name = "tukinyu2"
        Me.tukinyu2.shoketa = 0
        Me.tukinyu2.Shosu = False
        Me.tukinyu2.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu2.TabEnter = False
        Me.tukinyu2.TabIndex = 283
        Me.tukinyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu2.Value = "0"
        Me.tukinyu2.zeroketa = 4
        '
        'hinyu6
        '
        Me.hinyu6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu6.Canma = True
        Me.hinyu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu6.hyozero = False
        Me.hinyu6.Location = New System.Drawing.Point(60, 228)
        Me.hinyu6.MaxLength = 2
        Me.hinyu6.Name = "hinyu6"
        Me.hinyu6.shoketa = 0
        Me.hinyu6.Shosu = False
        Me.hinyu6.Size = New System.Drawing.Size(35, 15)
        Me.hinyu6.TabEnter = False
        Me.hinyu6.TabIndex = 347
        Me.hinyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu6.Value = "0"
        Me.hinyu6.zeroketa = 4
        '
        'hinyu5
        '
        Me.hinyu5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu5.Canma = True
        Me.hinyu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu5.hyozero = False
        Me.hinyu5.Location = New System.Drawing.Point(60, 192)
        Me.hinyu5.MaxLength = 2
        Me.hinyu5.Name = "hinyu5"
        Me.hinyu5.shoketa = 0
        Me.hinyu5.Shosu = False
        Me.hinyu5.Size = New System.Drawing.Size(35, 15)
        Me.hinyu5.TabEnter = False
        Me.hinyu5.TabIndex = 346
        Me.hinyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu5.Value = "0"
        Me.hinyu5.zeroketa = 4
        '
        'hinyu4
        '
        Me.hinyu4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu4.Canma = True
        Me.hinyu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu4.hyozero = False
        Me.hinyu4.Location = New System.Drawing.Point(60, 156)
        Me.hinyu4.MaxLength = 2
        Me.hinyu4.Name = "hinyu4"
        Me.hinyu4.shoketa = 0
        Me.hinyu4.Shosu = False
        Me.hinyu4.Size = New System.Drawing.Size(35, 15)
        Me.hinyu4.TabEnter = False
        Me.hinyu4.TabIndex = 345
        Me.hinyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu4.Value = "0"
        Me.hinyu4.zeroketa = 4
        '
        'hinyu3
        '
        Me.hinyu3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu3.Canma = True
        Me.hinyu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu3.hyozero = False
        Me.hinyu3.Location = New System.Drawing.Point(60, 120)
        Me.hinyu3.MaxLength = 2
        Me.hinyu3.Name = "hinyu3"
        Me.hinyu3.shoketa = 0
        Me.hinyu3.Shosu = False
        Me.hinyu3.Size = New System.Drawing.Size(35, 15)
        Me.hinyu3.TabEnter = False
        Me.hinyu3.TabIndex = 344
        Me.hinyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu3.Value = "0"
        Me.hinyu3.zeroketa = 4
        '
        'hinyu2
        '
        Me.hinyu2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu2.Canma = True
        Me.hinyu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu2.hyozero = False
        Me.hinyu2.Location = New System.Drawing.Point(60, 84)
        Me.hinyu2.MaxLength = 2
        Me.hinyu2.Name = "hinyu2"
        Me.hinyu2.shoketa = 0
        Me.hinyu2.Shosu = False
        Me.hinyu2.Size = New System.Drawing.Size(35, 15)
        Me.hinyu2.TabEnter = False
        Me.hinyu2.TabIndex = 343
        Me.hinyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu2.Value = "0"
        Me.hinyu2.zeroketa = 4
        '
        'karikamoku6
        '
        Me.karikamoku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku6.Canma = True
        Me.karikamoku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku6.hyozero = False
        Me.karikamoku6.Location = New System.Drawing.Point(113, 228)
        Me.karikamoku6.Name = "karikamoku6"
        Me.karikamoku6.shoketa = 0
        Me.karikamoku6.Shosu = False
        Me.karikamoku6.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku6.TabEnter = False
        Me.karikamoku6.TabIndex = 342
        Me.karikamoku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku6.Value = "0"
        Me.karikamoku6.zeroketa = 4
        '
        'karikamoku5
        '
        Me.karikamoku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku5.Canma = True
        Me.karikamoku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku5.hyozero = False
        Me.karikamoku5.Location = New System.Drawing.Point(113, 192)
        Me.karikamoku5.Name = "karikamoku5"
        Me.karikamoku5.shoketa = 0
        Me.karikamoku5.Shosu = False
        Me.karikamoku5.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku5.TabEnter = False
        Me.karikamoku5.TabIndex = 341
        Me.karikamoku5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku5.Value = "0"
        Me.karikamoku5.zeroketa = 4
        '
        'karikamoku4
        '
        Me.karikamoku4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku4.Canma = True
        Me.karikamoku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku4.hyozero = False
        Me.karikamoku4.Location = New System.Drawing.Point(113, 156)
        Me.karikamoku4.Name = "karikamoku4"
        Me.karikamoku4.shoketa = 0
        Me.karikamoku4.Shosu = False
        Me.karikamoku4.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku4.TabEnter = False
        Me.karikamoku4.TabIndex = 340
        Me.karikamoku4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku4.Value = "0"
        Me.karikamoku4.zeroketa = 4
        '
        'karikamoku3
        '
        Me.karikamoku3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku3.Canma = True
        Me.karikamoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku3.hyozero = False
        Me.karikamoku3.Location = New System.Drawing.Point(113, 120)
        Me.karikamoku3.Name = "karikamoku3"
        Me.karikamoku3.shoketa = 0
        Me.karikamoku3.Shosu = False
        Me.karikamoku3.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku3.TabEnter = False
        Me.karikamoku3.TabIndex = 339
        Me.karikamoku3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku3.Value = "0"
        Me.karikamoku3.zeroketa = 4
        '
        'karikamoku2
        '
        Me.karikamoku2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku2.Canma = True
        Me.karikamoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku2.hyozero = False
        Me.karikamoku2.Location = New System.Drawing.Point(113, 84)
        Me.karikamoku2.Name = "karikamoku2"
        Me.karikamoku2.shoketa = 0
        Me.karikamoku2.Shosu = False
        Me.karikamoku2.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku2.TabEnter = False
        Me.karikamoku2.TabIndex = 338
        Me.karikamoku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku2.Value = "0"
        Me.karikamoku2.zeroketa = 4
        '
        'karihojo6
        '
        Me.karihojo6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo6.Canma = True
        Me.karihojo6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo6.hyozero = False
        Me.karihojo6.Location = New System.Drawing.Point(154, 234)
        Me.karihojo6.Name = "karihojo6"
        Me.karihojo6.shoketa = 0
        Me.karihojo6.Shosu = False
        Me.karihojo6.Size = New System.Drawing.Size(29, 18)
        Me.karihojo6.TabEnter = False
        Me.karihojo6.TabIndex = 337
        Me.karihojo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo6.Value = "0"
        Me.karihojo6.zeroketa = 4
        '
        'karishou6
        '
        Me.karishou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou6.Canma = True
        Me.karishou6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou6.hyozero = False
        Me.karishou6.Location = New System.Drawing.Point(154, 216)
        Me.karishou6.Name = "karishou6"
        Me.karishou6.shoketa = 0
        Me.karishou6.Shosu = False
        Me.karishou6.Size = New System.Drawing.Size(29, 18)
        Me.karishou6.TabEnter = False
        Me.karishou6.TabIndex = 336
        Me.karishou6.TabStop = False
        Me.karishou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou6.Value = "0"
        Me.karishou6.zeroketa = 4
        '
        'karihojo5
        '
        Me.karihojo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo5.Canma = True
        Me.karihojo5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo5.hyozero = False
        Me.karihojo5.Location = New System.Drawing.Point(154, 198)
        Me.karihojo5.Name = "karihojo5"
        Me.karihojo5.shoketa = 0
        Me.karihojo5.Shosu = False
        Me.karihojo5.Size = New System.Drawing.Size(29, 18)
        Me.karihojo5.TabEnter = False
        Me.karihojo5.TabIndex = 335
        Me.karihojo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo5.Value = "0"
        Me.karihojo5.zeroketa = 4
        '
        'karishou5
        '
        Me.karishou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou5.Canma = True
        Me.karishou5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou5.hyozero = False
        Me.karishou5.Location = New System.Drawing.Point(154, 180)
        Me.karishou5.Name = "karishou5"
        Me.karishou5.shoketa = 0
        Me.karishou5.Shosu = False
        Me.karishou5.Size = New System.Drawing.Size(29, 18)
        Me.karishou5.TabEnter = False
        Me.karishou5.TabIndex = 334
        Me.karishou5.TabStop = False
        Me.karishou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou5.Value = "0"
        Me.karishou5.zeroketa = 4
        '
        'karihojo4
        '
        Me.karihojo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo4.Canma = True
        Me.karihojo4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo4.hyozero = False
        Me.karihojo4.Location = New System.Drawing.Point(154, 162)
        Me.karihojo4.Name = "karihojo4"
        Me.karihojo4.shoketa = 0
        Me.karihojo4.Shosu = False
        Me.karihojo4.Size = New System.Drawing.Size(29, 18)
        Me.karihojo4.TabEnter = False
        Me.karihojo4.TabIndex = 333
        Me.karihojo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo4.Value = "0"
        Me.karihojo4.zeroketa = 4
        '
        'karishou4
        '
        Me.karishou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou4.Canma = True
        Me.karishou4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou4.hyozero = False
        Me.karishou4.Location = New System.Drawing.Point(154, 144)
        Me.karishou4.Name = "karishou4"
        Me.karishou4.shoketa = 0
        Me.karishou4.Shosu = False
        Me.karishou4.Size = New System.Drawing.Size(29, 18)
        Me.karishou4.TabEnter = False
        Me.karishou4.TabIndex = 332
        Me.karishou4.TabStop = False
        Me.karishou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou4.Value = "0"
        Me.karishou4.zeroketa = 4
        '
        'karihojo3
        '
        Me.karihojo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo3.Canma = True
        Me.karihojo3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo3.hyozero = False
        Me.karihojo3.Location = New System.Drawing.Point(154, 126)
        Me.karihojo3.Name = "karihojo3"
        Me.karihojo3.shoketa = 0
        Me.karihojo3.Shosu = False
        Me.karihojo3.Size = New System.Drawing.Size(29, 18)
        Me.karihojo3.TabEnter = False
        Me.karihojo3.TabIndex = 331
        Me.karihojo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo3.Value = "0"
        Me.karihojo3.zeroketa = 4
        '
        'karishou3
        '
        Me.karishou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou3.Canma = True
        Me.karishou3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou3.hyozero = False
        Me.karishou3.Location = New System.Drawing.Point(154, 108)
        Me.karishou3.Name = "karishou3"
        Me.karishou3.shoketa = 0
        Me.karishou3.Shosu = False
        Me.karishou3.Size = New System.Drawing.Size(29, 18)
        Me.karishou3.TabEnter = False
        Me.karishou3.TabIndex = 330
        Me.karishou3.TabStop = False
        Me.karishou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou3.Value = "0"
        Me.karishou3.zeroketa = 4
        '
        'karihojo2
        '
        Me.karihojo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo2.Canma = True
        Me.karihojo2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo2.hyozero = False
        Me.karihojo2.Location = New System.Drawing.Point(154, 90)
        Me.karihojo2.Name = "karihojo2"
        Me.karihojo2.shoketa = 0
        Me.karihojo2.Shosu = False
        Me.karihojo2.Size = New System.Drawing.Size(29, 18)
        Me.karihojo2.TabEnter = False
        Me.karihojo2.TabIndex = 329
        Me.karihojo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo2.Value = "0"
        Me.karihojo2.zeroketa = 4
        '
        'karishou2
        '
        Me.karishou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou2.Canma = True
        Me.karishou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou2.hyozero = False
        Me.karishou2.Location = New System.Drawing.Point(154, 72)
        Me.karishou2.Name = "karishou2"
        Me.karishou2.shoketa = 0
        Me.karishou2.Shosu = False
        Me.karishou2.Size = New System.Drawing.Size(29, 18)
        Me.karishou2.TabEnter = False
        Me.karishou2.TabIndex = 328
        Me.karishou2.TabStop = False
        Me.karishou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou2.Value = "0"
        Me.karishou2.zeroketa = 4
        '
        'kasikamoku6
        '
        Me.kasikamoku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikamoku6.Canma = True
        Me.kasikamoku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamoku6.hyozero = False
        Me.kasikamoku6.Location = New System.Drawing.Point(302, 228)
        Me.kasikamoku6.Name = "kasikamoku6"
        Me.kasikamoku6.shoketa = 0
        Me.kasikamoku6.Shosu = False
        Me.kasikamoku6.Size = New System.Drawing.Size(35, 15)
        Me.kasikamoku6.TabEnter = False
        Me.kasikamoku6.TabIndex = 327
        Me.kasikamoku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikamoku6.Value = "0"
        Me.kasikamoku6.zeroketa = 4
        '
        'kasikamoku5
        '
        Me.kasikamoku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikamoku5.Canma = True
        Me.kasikamoku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamoku5.hyozero = False
        Me.kasikamoku5.Location = New System.Drawing.Point(302, 192)
        Me.kasikamoku5.Name = "kasikamoku5"
        Me.kasikamoku5.shoketa = 0
        Me.kasikamoku5.Shosu = False
        Me.kasikamoku5.Size = New System.Drawing.Size(35, 15)
        Me.kasikamoku5.TabEnter = False
        Me.kasikamoku5.TabIndex = 326
        Me.kasikamoku5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikamoku5.Value = "0"
        Me.kasikamoku5.zeroketa = 4
        '
        'kasikamoku4
        '
        Me.kasikamoku4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikamoku4.Canma = True
        Me.kasikamoku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamoku4.hyozero = False
        Me.kasikamoku4.Location = New System.Drawing.Point(302, 156)
        Me.kasikamoku4.Name = "kasikamoku4"
        Me.kasikamoku4.shoketa = 0
        Me.kasikamoku4.Shosu = False
        Me.kasikamoku4.Size = New System.Drawing.Size(35, 15)
        Me.kasikamoku4.TabEnter = False
        Me.kasikamoku4.TabIndex = 325
        Me.kasikamoku4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikamoku4.Value = "0"
        Me.kasikamoku4.zeroketa = 4
        '
        'kasikamoku3
        '
        Me.kasikamoku3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikamoku3.Canma = True
        Me.kasikamoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamoku3.hyozero = False
        Me.kasikamoku3.Location = New System.Drawing.Point(302, 120)
        Me.kasikamoku3.Name = "kasikamoku3"
        Me.kasikamoku3.shoketa = 0
        Me.kasikamoku3.Shosu = False
        Me.kasikamoku3.Size = New System.Drawing.Size(35, 15)
        Me.kasikamoku3.TabEnter = False
        Me.kasikamoku3.TabIndex = 324
        Me.kasikamoku3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikamoku3.Value = "0"
        Me.kasikamoku3.zeroketa = 4
        '
        'kasikamoku2
        '
        Me.kasikamoku2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikamoku2.Canma = True
        Me.kasikamoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamoku2.hyozero = False
        Me.kasikamoku2.Location = New System.Drawing.Point(302, 84)
        Me.kasikamoku2.Name = "kasikamoku2"
        Me.kasikamoku2.shoketa = 0
        Me.kasikamoku2.Shosu = False
        Me.kasikamoku2.Size = New System.Drawing.Size(35, 15)
        Me.kasikamoku2.TabEnter = False
        Me.kasikamoku2.TabIndex = 323
        Me.kasikamoku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikamoku2.Value = "0"
        Me.kasikamoku2.zeroketa = 4
        '
        'kasihojo6
        '
        Me.kasihojo6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojo6.Canma = True
        Me.kasihojo6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojo6.hyozero = False
        Me.kasihojo6.Location = New System.Drawing.Point(344, 234)
        Me.kasihojo6.Name = "kasihojo6"
        Me.kasihojo6.shoketa = 0
        Me.kasihojo6.Shosu = False
        Me.kasihojo6.Size = New System.Drawing.Size(29, 18)
        Me.kasihojo6.TabEnter = False
        Me.kasihojo6.TabIndex = 322
        Me.kasihojo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasihojo6.Value = "0"
        Me.kasihojo6.zeroketa = 4
        '
        'kasishou6
        '
        Me.kasishou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishou6.Canma = True
        Me.kasishou6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishou6.hyozero = False
        Me.kasishou6.Location = New System.Drawing.Point(344, 216)
        Me.kasishou6.Name = "kasishou6"
        Me.kasishou6.shoketa = 0
        Me.kasishou6.Shosu = False
        Me.kasishou6.Size = New System.Drawing.Size(29, 18)
        Me.kasishou6.TabEnter = False
        Me.kasishou6.TabIndex = 321
        Me.kasishou6.TabStop = False
        Me.kasishou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasishou6.Value = "0"
        Me.kasishou6.zeroketa = 4
        '
        'kasihojo5
        '
        Me.kasihojo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojo5.Canma = True
        Me.kasihojo5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojo5.hyozero = False
        Me.kasihojo5.Location = New System.Drawing.Point(344, 198)
        Me.kasihojo5.Name = "kasihojo5"
        Me.kasihojo5.shoketa = 0
        Me.kasihojo5.Shosu = False
        Me.kasihojo5.Size = New System.Drawing.Size(29, 18)
        Me.kasihojo5.TabEnter = False
        Me.kasihojo5.TabIndex = 320
        Me.kasihojo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasihojo5.Value = "0"
        Me.kasihojo5.zeroketa = 4
        '
        'kasishou5
        '
        Me.kasishou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishou5.Canma = True
        Me.kasishou5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishou5.hyozero = False
        Me.kasishou5.Location = New System.Drawing.Point(344, 180)
        Me.kasishou5.Name = "kasishou5"
        Me.kasishou5.shoketa = 0
        Me.kasishou5.Shosu = False
        Me.kasishou5.Size = New System.Drawing.Size(29, 18)
        Me.kasishou5.TabEnter = False
        Me.kasishou5.TabIndex = 319
        Me.kasishou5.TabStop = False
        Me.kasishou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasishou5.Value = "0"
        Me.kasishou5.zeroketa = 4
        '
        'kasihojo4
        '
        Me.kasihojo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojo4.Canma = True
        Me.kasihojo4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojo4.hyozero = False
        Me.kasihojo4.Location = New System.Drawing.Point(344, 162)
        Me.kasihojo4.Name = "kasihojo4"
        Me.kasihojo4.shoketa = 0
        Me.kasihojo4.Shosu = False
        Me.kasihojo4.Size = New System.Drawing.Size(29, 18)
        Me.kasihojo4.TabEnter = False
        Me.kasihojo4.TabIndex = 318
        Me.kasihojo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasihojo4.Value = "0"
        Me.kasihojo4.zeroketa = 4
        '
        'kasishou4
        '
        Me.kasishou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishou4.Canma = True
        Me.kasishou4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishou4.hyozero = False
        Me.kasishou4.Location = New System.Drawing.Point(344, 144)
        Me.kasishou4.Name = "kasishou4"
        Me.kasishou4.shoketa = 0
        Me.kasishou4.Shosu = False
        Me.kasishou4.Size = New System.Drawing.Size(29, 18)
        Me.kasishou4.TabEnter = False
        Me.kasishou4.TabIndex = 317
        Me.kasishou4.TabStop = False
        Me.kasishou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasishou4.Value = "0"
        Me.kasishou4.zeroketa = 4
        '
        'kasihojo3
        '
        Me.kasihojo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojo3.Canma = True
        Me.kasihojo3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojo3.hyozero = False
        Me.kasihojo3.Location = New System.Drawing.Point(344, 126)
        Me.kasihojo3.Name = "kasihojo3"
        Me.kasihojo3.shoketa = 0
        Me.kasihojo3.Shosu = False
        Me.kasihojo3.Size = New System.Drawing.Size(29, 18)
        Me.kasihojo3.TabEnter = False
        Me.kasihojo3.TabIndex = 316
        Me.kasihojo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasihojo3.Value = "0"
        Me.kasihojo3.zeroketa = 4
        '
        'kasishou3
        '
        Me.kasishou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishou3.Canma = True
        Me.kasishou3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishou3.hyozero = False
        Me.kasishou3.Location = New System.Drawing.Point(344, 108)
        Me.kasishou3.Name = "kasishou3"
        Me.kasishou3.shoketa = 0
        Me.kasishou3.Shosu = False
        Me.kasishou3.Size = New System.Drawing.Size(29, 18)
        Me.kasishou3.TabEnter = False
        Me.kasishou3.TabIndex = 315
        Me.kasishou3.TabStop = False
        Me.kasishou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasishou3.Value = "0"
        Me.kasishou3.zeroketa = 4
        '
        'kasihojo2
        '
        Me.kasihojo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojo2.Canma = True
        Me.kasihojo2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojo2.hyozero = False
        Me.kasihojo2.Location = New System.Drawing.Point(344, 90)
        Me.kasihojo2.Name = "kasihojo2"
        Me.kasihojo2.shoketa = 0
        Me.kasihojo2.Shosu = False
        Me.kasihojo2.Size = New System.Drawing.Size(29, 18)
        Me.kasihojo2.TabEnter = False
        Me.kasihojo2.TabIndex = 314
        Me.kasihojo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasihojo2.Value = "0"
        Me.kasihojo2.zeroketa = 4
        '
        'kasishou2
        '
        Me.kasishou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishou2.Canma = True
        Me.kasishou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishou2.hyozero = False
        Me.kasishou2.Location = New System.Drawing.Point(344, 72)
        Me.kasishou2.Name = "kasishou2"
        Me.kasishou2.shoketa = 0
        Me.kasishou2.Shosu = False
        Me.kasishou2.Size = New System.Drawing.Size(29, 18)
        Me.kasishou2.TabEnter = False
        Me.kasishou2.TabIndex = 313
        Me.kasishou2.TabStop = False
        Me.kasishou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasishou2.Value = "0"
        Me.kasishou2.zeroketa = 4
        '
        'karikingaku6
        '
        Me.karikingaku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku6.Canma = True
        Me.karikingaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku6.hyozero = False
        Me.karikingaku6.Location = New System.Drawing.Point(495, 228)
        Me.karikingaku6.Name = "karikingaku6"
        Me.karikingaku6.shoketa = 0
        Me.karikingaku6.Shosu = False
        Me.karikingaku6.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku6.TabEnter = False
        Me.karikingaku6.TabIndex = 312
        Me.karikingaku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku6.Value = "0"
        Me.karikingaku6.zeroketa = 4
        '
        'karikingaku5
        '
        Me.karikingaku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku5.Canma = True
        Me.karikingaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku5.hyozero = False
        Me.karikingaku5.Location = New System.Drawing.Point(495, 192)
        Me.karikingaku5.Name = "karikingaku5"
        Me.karikingaku5.shoketa = 0
        Me.karikingaku5.Shosu = False
        Me.karikingaku5.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku5.TabEnter = False
        Me.karikingaku5.TabIndex = 311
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
        Me.karikingaku4.Location = New System.Drawing.Point(495, 156)
        Me.karikingaku4.Name = "karikingaku4"
        Me.karikingaku4.shoketa = 0
        Me.karikingaku4.Shosu = False
        Me.karikingaku4.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku4.TabEnter = False
        Me.karikingaku4.TabIndex = 310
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
        Me.karikingaku3.Location = New System.Drawing.Point(495, 120)
        Me.karikingaku3.Name = "karikingaku3"
        Me.karikingaku3.shoketa = 0
        Me.karikingaku3.Shosu = False
        Me.karikingaku3.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku3.TabEnter = False
        Me.karikingaku3.TabIndex = 309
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
        Me.karikingaku2.Location = New System.Drawing.Point(495, 84)
        Me.karikingaku2.Name = "karikingaku2"
        Me.karikingaku2.shoketa = 0
        Me.karikingaku2.Shosu = False
        Me.karikingaku2.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku2.TabEnter = False
        Me.karikingaku2.TabIndex = 308
        Me.karikingaku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku2.Value = "0"
        Me.karikingaku2.zeroketa = 4
        '
        'kasikingaku6
        '
        Me.kasikingaku6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku6.Canma = True
        Me.kasikingaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku6.hyozero = False
        Me.kasikingaku6.Location = New System.Drawing.Point(628, 228)
        Me.kasikingaku6.Name = "kasikingaku6"
        Me.kasikingaku6.shoketa = 0
        Me.kasikingaku6.Shosu = False
        Me.kasikingaku6.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku6.TabEnter = False
        Me.kasikingaku6.TabIndex = 307
        Me.kasikingaku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku6.Value = "0"
        Me.kasikingaku6.zeroketa = 0
        '
        'kasikingaku5
        '
        Me.kasikingaku5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku5.Canma = True
        Me.kasikingaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku5.hyozero = False
        Me.kasikingaku5.Location = New System.Drawing.Point(628, 192)
        Me.kasikingaku5.Name = "kasikingaku5"
        Me.kasikingaku5.shoketa = 0
        Me.kasikingaku5.Shosu = False
        Me.kasikingaku5.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku5.TabEnter = False
        Me.kasikingaku5.TabIndex = 306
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
        Me.kasikingaku4.Location = New System.Drawing.Point(628, 156)
        Me.kasikingaku4.Name = "kasikingaku4"
        Me.kasikingaku4.shoketa = 0
        Me.kasikingaku4.Shosu = False
        Me.kasikingaku4.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku4.TabEnter = False
        Me.kasikingaku4.TabIndex = 305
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
        Me.kasikingaku3.Location = New System.Drawing.Point(628, 120)
        Me.kasikingaku3.Name = "kasikingaku3"
        Me.kasikingaku3.shoketa = 0
        Me.kasikingaku3.Shosu = False
        Me.kasikingaku3.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku3.TabEnter = False
        Me.kasikingaku3.TabIndex = 304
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
        Me.kasikingaku2.Location = New System.Drawing.Point(628, 84)
        Me.kasikingaku2.Name = "kasikingaku2"
        Me.kasikingaku2.shoketa = 0
        Me.kasikingaku2.Shosu = False
        Me.kasikingaku2.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku2.TabEnter = False
        Me.kasikingaku2.TabIndex = 303
        Me.kasikingaku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku2.Value = "0"
        Me.kasikingaku2.zeroketa = 4
        '
        'tekiyoumei6
        '
        Me.tekiyoumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei6.Location = New System.Drawing.Point(785, 234)
        Me.tekiyoumei6.Name = "tekiyoumei6"
        Me.tekiyoumei6.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei6.TabEnter = False
        Me.tekiyoumei6.TabIndex = 302
        '
        'aitesakimei6
        '
        Me.aitesakimei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei6.Location = New System.Drawing.Point(785, 216)
        Me.aitesakimei6.Name = "aitesakimei6"
        Me.aitesakimei6.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei6.TabEnter = False
        Me.aitesakimei6.TabIndex = 301
        '
        'tekiyoumei5
        '
        Me.tekiyoumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei5.Location = New System.Drawing.Point(785, 198)
        Me.tekiyoumei5.Name = "tekiyoumei5"
        Me.tekiyoumei5.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei5.TabEnter = False
        Me.tekiyoumei5.TabIndex = 300
        '
        'aitesakimei5
        '
        Me.aitesakimei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei5.Location = New System.Drawing.Point(785, 180)
        Me.aitesakimei5.Name = "aitesakimei5"
        Me.aitesakimei5.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei5.TabEnter = False
        Me.aitesakimei5.TabIndex = 299
        '
        'tekiyoumei4
        '
        Me.tekiyoumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei4.Location = New System.Drawing.Point(785, 162)
        Me.tekiyoumei4.Name = "tekiyoumei4"
        Me.tekiyoumei4.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei4.TabEnter = False
        Me.tekiyoumei4.TabIndex = 298
        '
        'aitesakimei4
        '
        Me.aitesakimei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei4.Location = New System.Drawing.Point(785, 144)
        Me.aitesakimei4.Name = "aitesakimei4"
        Me.aitesakimei4.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei4.TabEnter = False
        Me.aitesakimei4.TabIndex = 297
        '
        'tekiyoumei3
        '
        Me.tekiyoumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei3.Location = New System.Drawing.Point(785, 126)
        Me.tekiyoumei3.Name = "tekiyoumei3"
        Me.tekiyoumei3.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei3.TabEnter = False
        Me.tekiyoumei3.TabIndex = 296
        '
        'aitesakimei3
        '
        Me.aitesakimei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei3.Location = New System.Drawing.Point(785, 108)
        Me.aitesakimei3.Name = "aitesakimei3"
        Me.aitesakimei3.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei3.TabEnter = False
        Me.aitesakimei3.TabIndex = 295
        '
        'tekiyoumei2
        '
        Me.tekiyoumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei2.Location = New System.Drawing.Point(785, 90)
        Me.tekiyoumei2.Name = "tekiyoumei2"
        Me.tekiyoumei2.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei2.TabEnter = False
        Me.tekiyoumei2.TabIndex = 294
        '
        'aitesakimei2
        '
        Me.aitesakimei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei2.Location = New System.Drawing.Point(785, 72)
        Me.aitesakimei2.Name = "aitesakimei2"
        Me.aitesakimei2.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei2.TabEnter = False
        Me.aitesakimei2.TabIndex = 293
        '
        'tekiyouban6
        '
        Me.tekiyouban6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban6.Canma = True
        Me.tekiyouban6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban6.hyozero = False
        Me.tekiyouban6.Location = New System.Drawing.Point(750, 234)
        Me.tekiyouban6.Name = "tekiyouban6"
        Me.tekiyouban6.shoketa = 0
        Me.tekiyouban6.Shosu = False
        Me.tekiyouban6.Size = New System.Drawing.Size(35, 18)
        Me.tekiyouban6.TabEnter = False
        Me.tekiyouban6.TabIndex = 292
        Me.tekiyouban6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban6.Value = "0"
        Me.tekiyouban6.zeroketa = 4
        '
        'aitesakiban6
        '
        Me.aitesakiban6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban6.Canma = True
        Me.aitesakiban6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban6.hyozero = False
        Me.aitesakiban6.Location = New System.Drawing.Point(750, 216)
        Me.aitesakiban6.Name = "aitesakiban6"
        Me.aitesakiban6.shoketa = 0
        Me.aitesakiban6.Shosu = False
        Me.aitesakiban6.Size = New System.Drawing.Size(35, 18)
        Me.aitesakiban6.TabEnter = False
        Me.aitesakiban6.TabIndex = 291
        Me.aitesakiban6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban6.Value = "0"
        Me.aitesakiban6.zeroketa = 4
        '
        'tekiyouban5
        '
        Me.tekiyouban5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban5.Canma = True
        Me.tekiyouban5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban5.hyozero = False
        Me.tekiyouban5.Location = New System.Drawing.Point(750, 198)
        Me.tekiyouban5.Name = "tekiyouban5"
        Me.tekiyouban5.shoketa = 0
        Me.tekiyouban5.Shosu = False
        Me.tekiyouban5.Size = New System.Drawing.Size(35, 18)
        Me.tekiyouban5.TabEnter = False
        Me.tekiyouban5.TabIndex = 290
        Me.tekiyouban5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban5.Value = "0"
        Me.tekiyouban5.zeroketa = 4
        '
        'aitesakiban5
        '
        Me.aitesakiban5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban5.Canma = True
        Me.aitesakiban5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban5.hyozero = False
        Me.aitesakiban5.Location = New System.Drawing.Point(750, 180)
        Me.aitesakiban5.Name = "aitesakiban5"
        Me.aitesakiban5.shoketa = 0
        Me.aitesakiban5.Shosu = False
        Me.aitesakiban5.Size = New System.Drawing.Size(35, 18)
        Me.aitesakiban5.TabEnter = False
        Me.aitesakiban5.TabIndex = 289
        Me.aitesakiban5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban5.Value = "0"
        Me.aitesakiban5.zeroketa = 4
        '
        'tekiyouban4
        '
        Me.tekiyouban4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban4.Canma = True
        Me.tekiyouban4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban4.hyozero = False
        Me.tekiyouban4.Location = New System.Drawing.Point(750, 162)
        Me.tekiyouban4.Name = "tekiyouban4"
        Me.tekiyouban4.shoketa = 0
        Me.tekiyouban4.Shosu = False
        Me.tekiyouban4.Size = New System.Drawing.Size(35, 18)
        Me.tekiyouban4.TabEnter = False
        Me.tekiyouban4.TabIndex = 288
        Me.tekiyouban4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban4.Value = "0"
        Me.tekiyouban4.zeroketa = 4
        '
        'aitesakiban4
        '
        Me.aitesakiban4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban4.Canma = True
        Me.aitesakiban4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban4.hyozero = False
        Me.aitesakiban4.Location = New System.Drawing.Point(750, 144)
        Me.aitesakiban4.Name = "aitesakiban4"
        Me.aitesakiban4.shoketa = 0
        Me.aitesakiban4.Shosu = False
        Me.aitesakiban4.Size = New System.Drawing.Size(35, 18)
        Me.aitesakiban4.TabEnter = False
        Me.aitesakiban4.TabIndex = 287
        Me.aitesakiban4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban4.Value = "0"
        Me.aitesakiban4.zeroketa = 4
        '
        'tekiyouban3
        '
        Me.tekiyouban3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban3.Canma = True
        Me.tekiyouban3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban3.hyozero = False
        Me.tekiyouban3.Location = New System.Drawing.Point(750, 126)
        Me.tekiyouban3.Name = "tekiyouban3"
        Me.tekiyouban3.shoketa = 0
        Me.tekiyouban3.Shosu = False
        Me.tekiyouban3.Size = New System.Drawing.Size(35, 18)
        Me.tekiyouban3.TabEnter = False
        Me.tekiyouban3.TabIndex = 286
        Me.tekiyouban3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban3.Value = "0"
        Me.tekiyouban3.zeroketa = 4
        '
        'aitesakiban3
        '
        Me.aitesakiban3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban3.Canma = True
        Me.aitesakiban3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban3.hyozero = False
        Me.aitesakiban3.Location = New System.Drawing.Point(750, 108)
        Me.aitesakiban3.Name = "aitesakiban3"
        Me.aitesakiban3.shoketa = 0
        Me.aitesakiban3.Shosu = False
        Me.aitesakiban3.Size = New System.Drawing.Size(35, 18)
        Me.aitesakiban3.TabEnter = False
        Me.aitesakiban3.TabIndex = 285
        Me.aitesakiban3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban3.Value = "0"
        Me.aitesakiban3.zeroketa = 4
        '
        'tekiyouban2
        '
        Me.tekiyouban2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban2.Canma = True
        Me.tekiyouban2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban2.hyozero = False
        Me.tekiyouban2.Location = New System.Drawing.Point(750, 90)
        Me.tekiyouban2.Name = "tekiyouban2"
        Me.tekiyouban2.shoketa = 0
        Me.tekiyouban2.Shosu = False
        Me.tekiyouban2.Size = New System.Drawing.Size(35, 18)
        Me.tekiyouban2.TabEnter = False
        Me.tekiyouban2.TabIndex = 284
        Me.tekiyouban2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban2.Value = "0"
        Me.tekiyouban2.zeroketa = 4
        '
        'aitesakiban2
        '
        Me.aitesakiban2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban2.Canma = True
        Me.aitesakiban2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban2.hyozero = False
        Me.aitesakiban2.Location = New System.Drawing.Point(750, 72)
        Me.aitesakiban2.Name = "aitesakiban2"
        Me.aitesakiban2.shoketa = 0
        Me.aitesakiban2.Shosu = False
        Me.aitesakiban2.Size = New System.Drawing.Size(35, 18)
        Me.aitesakiban2.TabEnter = False
        Me.aitesakiban2.TabIndex = 283
        Me.aitesakiban2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban2.Value = "0"
        Me.aitesakiban2.zeroketa = 4
        '
        'tekiyoumei1
        '
        Me.tekiyoumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyoumei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyoumei1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tekiyoumei1.Location = New System.Drawing.Point(785, 54)
        Me.tekiyoumei1.Name = "tekiyoumei1"
        Me.tekiyoumei1.Size = New System.Drawing.Size(187, 18)
        Me.tekiyoumei1.TabEnter = False
        Me.tekiyoumei1.TabIndex = 282
        '
        'aitesakimei1
        '
        Me.aitesakimei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakimei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakimei1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.aitesakimei1.Location = New System.Drawing.Point(785, 36)
        Me.aitesakimei1.Name = "aitesakimei1"
        Me.aitesakimei1.Size = New System.Drawing.Size(187, 18)
        Me.aitesakimei1.TabEnter = False
        Me.aitesakimei1.TabIndex = 280
        '
        'tekiyouban1
        '
        Me.tekiyouban1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tekiyouban1.Canma = True
        Me.tekiyouban1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tekiyouban1.hyozero = False
        Me.tekiyouban1.Location = New System.Drawing.Point(750, 54)
        Me.tekiyouban1.Name = "tekiyouban1"
        Me.tekiyouban1.shoketa = 0
        Me.tekiyouban1.Shosu = False
        Me.tekiyouban1.Size = New System.Drawing.Size(35, 18)
        Me.tekiyouban1.TabEnter = False
        Me.tekiyouban1.TabIndex = 281
        Me.tekiyouban1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tekiyouban1.Value = "0"
        Me.tekiyouban1.zeroketa = 4
        '
        'aitesakiban1
        '
        Me.aitesakiban1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aitesakiban1.Canma = True
        Me.aitesakiban1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aitesakiban1.hyozero = False
        Me.aitesakiban1.Location = New System.Drawing.Point(750, 36)
        Me.aitesakiban1.Name = "aitesakiban1"
        Me.aitesakiban1.shoketa = 0
        Me.aitesakiban1.Shosu = False
        Me.aitesakiban1.Size = New System.Drawing.Size(35, 18)
        Me.aitesakiban1.TabEnter = False
        Me.aitesakiban1.TabIndex = 279
        Me.aitesakiban1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aitesakiban1.Value = "0"
        Me.aitesakiban1.zeroketa = 4
        '
        'kasikingaku1
        '
        Me.kasikingaku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikingaku1.Canma = True
        Me.kasikingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikingaku1.hyozero = False
        Me.kasikingaku1.Location = New System.Drawing.Point(628, 48)
        Me.kasikingaku1.Name = "kasikingaku1"
        Me.kasikingaku1.shoketa = 0
        Me.kasikingaku1.Shosu = False
        Me.kasikingaku1.Size = New System.Drawing.Size(114, 15)
        Me.kasikingaku1.TabEnter = False
        Me.kasikingaku1.TabIndex = 278
        Me.kasikingaku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikingaku1.Value = "0"
        Me.kasikingaku1.zeroketa = 0
        '
        'karikingaku1
        '
        Me.karikingaku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikingaku1.Canma = True
        Me.karikingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikingaku1.hyozero = False
        Me.karikingaku1.Location = New System.Drawing.Point(495, 48)
        Me.karikingaku1.Name = "karikingaku1"
        Me.karikingaku1.shoketa = 0
        Me.karikingaku1.Shosu = False
        Me.karikingaku1.Size = New System.Drawing.Size(114, 15)
        Me.karikingaku1.TabEnter = False
        Me.karikingaku1.TabIndex = 277
        Me.karikingaku1.TabStop = False
        Me.karikingaku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikingaku1.Value = "0"
        Me.karikingaku1.zeroketa = 0
        '
        'kasihojo1
        '
        Me.kasihojo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojo1.Canma = True
        Me.kasihojo1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojo1.hyozero = False
        Me.kasihojo1.Location = New System.Drawing.Point(344, 54)
        Me.kasihojo1.Name = "kasihojo1"
        Me.kasihojo1.shoketa = 0
        Me.kasihojo1.Shosu = False
        Me.kasihojo1.Size = New System.Drawing.Size(29, 18)
        Me.kasihojo1.TabEnter = False
        Me.kasihojo1.TabIndex = 276
        Me.kasihojo1.TabStop = False
        Me.kasihojo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasihojo1.Value = "0"
        Me.kasihojo1.zeroketa = 4
        '
        'kasishou1
        '
        Me.kasishou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishou1.Canma = True
        Me.kasishou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishou1.hyozero = False
        Me.kasishou1.Location = New System.Drawing.Point(344, 36)
        Me.kasishou1.Name = "kasishou1"
        Me.kasishou1.shoketa = 0
        Me.kasishou1.Shosu = False
        Me.kasishou1.Size = New System.Drawing.Size(29, 18)
        Me.kasishou1.TabEnter = False
        Me.kasishou1.TabIndex = 275
        Me.kasishou1.TabStop = False
        Me.kasishou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasishou1.Value = "0"
        Me.kasishou1.zeroketa = 4
        '
        'kasikamoku1
        '
        Me.kasikamoku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasikamoku1.Canma = True
        Me.kasikamoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamoku1.hyozero = False
        Me.kasikamoku1.Location = New System.Drawing.Point(302, 48)
        Me.kasikamoku1.Name = "kasikamoku1"
        Me.kasikamoku1.shoketa = 0
        Me.kasikamoku1.Shosu = False
        Me.kasikamoku1.Size = New System.Drawing.Size(35, 15)
        Me.kasikamoku1.TabEnter = False
        Me.kasikamoku1.TabIndex = 274
        Me.kasikamoku1.TabStop = False
        Me.kasikamoku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasikamoku1.Value = "0"
        Me.kasikamoku1.zeroketa = 4
        '
        'karihojo1
        '
        Me.karihojo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karihojo1.Canma = True
        Me.karihojo1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karihojo1.hyozero = False
        Me.karihojo1.Location = New System.Drawing.Point(154, 54)
        Me.karihojo1.Name = "karihojo1"
        Me.karihojo1.shoketa = 0
        Me.karihojo1.Shosu = False
        Me.karihojo1.Size = New System.Drawing.Size(29, 18)
        Me.karihojo1.TabEnter = False
        Me.karihojo1.TabIndex = 273
        Me.karihojo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karihojo1.Value = "0"
        Me.karihojo1.zeroketa = 4
        '
        'karishou1
        '
        Me.karishou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishou1.Canma = True
        Me.karishou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishou1.hyozero = False
        Me.karishou1.Location = New System.Drawing.Point(154, 36)
        Me.karishou1.Name = "karishou1"
        Me.karishou1.shoketa = 0
        Me.karishou1.Shosu = False
        Me.karishou1.Size = New System.Drawing.Size(29, 18)
        Me.karishou1.TabEnter = False
        Me.karishou1.TabIndex = 272
        Me.karishou1.TabStop = False
        Me.karishou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karishou1.Value = "0"
        Me.karishou1.zeroketa = 4
        '
        'karikamoku1
        '
        Me.karikamoku1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karikamoku1.Canma = True
        Me.karikamoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karikamoku1.hyozero = False
        Me.karikamoku1.Location = New System.Drawing.Point(113, 48)
        Me.karikamoku1.Name = "karikamoku1"
        Me.karikamoku1.shoketa = 0
        Me.karikamoku1.Shosu = False
        Me.karikamoku1.Size = New System.Drawing.Size(35, 15)
        Me.karikamoku1.TabEnter = False
        Me.karikamoku1.TabIndex = 271
        Me.karikamoku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karikamoku1.Value = "0"
        Me.karikamoku1.zeroketa = 4
        '
        'hinyu1
        '
        Me.hinyu1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hinyu1.Canma = True
        Me.hinyu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hinyu1.hyozero = False
        Me.hinyu1.Location = New System.Drawing.Point(60, 48)
        Me.hinyu1.MaxLength = 2
        Me.hinyu1.Name = "hinyu1"
        Me.hinyu1.shoketa = 0
        Me.hinyu1.Shosu = False
        Me.hinyu1.Size = New System.Drawing.Size(35, 15)
        Me.hinyu1.TabEnter = False
        Me.hinyu1.TabIndex = 270
        Me.hinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hinyu1.Value = "0"
        Me.hinyu1.zeroketa = 4
        '
        'tukinyu1
        '
        Me.tukinyu1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tukinyu1.Canma = True
        Me.tukinyu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukinyu1.hyozero = False
        Me.tukinyu1.Location = New System.Drawing.Point(14, 48)
        Me.tukinyu1.MaxLength = 2
        Me.tukinyu1.Name = "tukinyu1"
        Me.tukinyu1.shoketa = 0
        Me.tukinyu1.Shosu = False
        Me.tukinyu1.Size = New System.Drawing.Size(35, 15)
        Me.tukinyu1.TabEnter = False
        Me.tukinyu1.TabIndex = 269
        Me.tukinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tukinyu1.Value = "0"
        Me.tukinyu1.zeroketa = 4
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 36)
        Me.Label14.TabIndex = 268
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 180)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 36)
        Me.Label13.TabIndex = 267
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 36)
        Me.Label10.TabIndex = 266
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Window
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 36)
        Me.Label9.TabIndex = 265
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 36)
        Me.Label6.TabIndex = 264
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'kasihojomei4
        '
        Me.kasihojomei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasihojomei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojomei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojomei4.Location = New System.Drawing.Point(424, 162)
        Me.kasihojomei4.Name = "kasihojomei4"
        Me.kasihojomei4.Size = New System.Drawing.Size(56, 18)
        Me.kasihojomei4.TabIndex = 250
        Me.kasihojomei4.Text = "補助名"
        Me.kasihojomei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasishoumei4
        '
        Me.kasishoumei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasishoumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishoumei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishoumei4.Location = New System.Drawing.Point(373, 162)
        Me.kasishoumei4.Name = "kasishoumei4"
        Me.kasishoumei4.Size = New System.Drawing.Size(51, 18)
        Me.kasishoumei4.TabIndex = 249
        Me.kasishoumei4.Text = "消費区"
        Me.kasishoumei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasikamomei4
        '
        Me.kasikamomei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasikamomei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasikamomei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamomei4.Location = New System.Drawing.Point(373, 144)
        Me.kasikamomei4.Name = "kasikamomei4"
        Me.kasikamomei4.Size = New System.Drawing.Size(107, 18)
        Me.kasikamomei4.TabIndex = 248
        Me.kasikamomei4.Text = "科目名"
        Me.kasikamomei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Window
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(290, 144)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(54, 36)
        Me.Label49.TabIndex = 247
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei4
        '
        Me.karishoumei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei4.Location = New System.Drawing.Point(183, 162)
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
        Me.Label51.Location = New System.Drawing.Point(480, 144)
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
        Me.Label52.Location = New System.Drawing.Point(54, 144)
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
        Me.karikamomei4.Location = New System.Drawing.Point(183, 144)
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
        Me.karihojomei4.Location = New System.Drawing.Point(234, 162)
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
        Me.Label55.Location = New System.Drawing.Point(615, 144)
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
        Me.Label56.Location = New System.Drawing.Point(100, 144)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 36)
        Me.Label56.TabIndex = 244
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasihojomei5
        '
        Me.kasihojomei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasihojomei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojomei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojomei5.Location = New System.Drawing.Point(424, 198)
        Me.kasihojomei5.Name = "kasihojomei5"
        Me.kasihojomei5.Size = New System.Drawing.Size(56, 18)
        Me.kasihojomei5.TabIndex = 225
        Me.kasihojomei5.Text = "補助名"
        Me.kasihojomei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasishoumei5
        '
        Me.kasishoumei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasishoumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishoumei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishoumei5.Location = New System.Drawing.Point(373, 198)
        Me.kasishoumei5.Name = "kasishoumei5"
        Me.kasishoumei5.Size = New System.Drawing.Size(51, 18)
        Me.kasishoumei5.TabIndex = 224
        Me.kasishoumei5.Text = "消費区"
        Me.kasishoumei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasikamomei5
        '
        Me.kasikamomei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasikamomei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasikamomei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamomei5.Location = New System.Drawing.Point(373, 180)
        Me.kasikamomei5.Name = "kasikamomei5"
        Me.kasikamomei5.Size = New System.Drawing.Size(107, 18)
        Me.kasikamomei5.TabIndex = 223
        Me.kasikamomei5.Text = "科目名"
        Me.kasikamomei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Window
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(290, 180)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 36)
        Me.Label38.TabIndex = 222
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei5
        '
        Me.karishoumei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei5.Location = New System.Drawing.Point(183, 198)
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
        Me.Label40.Location = New System.Drawing.Point(480, 180)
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
        Me.Label41.Location = New System.Drawing.Point(54, 180)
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
        Me.karikamomei5.Location = New System.Drawing.Point(183, 180)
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
        Me.karihojomei5.Location = New System.Drawing.Point(234, 198)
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
        Me.Label44.Location = New System.Drawing.Point(615, 180)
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
        Me.Label45.Location = New System.Drawing.Point(100, 180)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 36)
        Me.Label45.TabIndex = 219
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasihojomei6
        '
        Me.kasihojomei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasihojomei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojomei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojomei6.Location = New System.Drawing.Point(424, 234)
        Me.kasihojomei6.Name = "kasihojomei6"
        Me.kasihojomei6.Size = New System.Drawing.Size(56, 18)
        Me.kasihojomei6.TabIndex = 200
        Me.kasihojomei6.Text = "補助名"
        Me.kasihojomei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasishoumei6
        '
        Me.kasishoumei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasishoumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishoumei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishoumei6.Location = New System.Drawing.Point(373, 234)
        Me.kasishoumei6.Name = "kasishoumei6"
        Me.kasishoumei6.Size = New System.Drawing.Size(51, 18)
        Me.kasishoumei6.TabIndex = 199
        Me.kasishoumei6.Text = "消費区"
        Me.kasishoumei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasikamomei6
        '
        Me.kasikamomei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasikamomei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasikamomei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamomei6.Location = New System.Drawing.Point(373, 216)
        Me.kasikamomei6.Name = "kasikamomei6"
        Me.kasikamomei6.Size = New System.Drawing.Size(107, 18)
        Me.kasikamomei6.TabIndex = 198
        Me.kasikamomei6.Text = "科目名"
        Me.kasikamomei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Window
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(290, 216)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 36)
        Me.Label27.TabIndex = 197
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei6
        '
        Me.karishoumei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei6.Location = New System.Drawing.Point(183, 234)
        Me.karishoumei6.Name = "karishoumei6"
        Me.karishoumei6.Size = New System.Drawing.Size(51, 18)
        Me.karishoumei6.TabIndex = 196
        Me.karishoumei6.Text = "消費区"
        Me.karishoumei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Window
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(480, 216)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(135, 36)
        Me.Label29.TabIndex = 192
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Window
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(54, 216)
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
        Me.karikamomei6.Location = New System.Drawing.Point(183, 216)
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
        Me.karihojomei6.Location = New System.Drawing.Point(234, 234)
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
        Me.Label33.Location = New System.Drawing.Point(615, 216)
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
        Me.Label34.Location = New System.Drawing.Point(100, 216)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 36)
        Me.Label34.TabIndex = 194
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasihojomei3
        '
        Me.kasihojomei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasihojomei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojomei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojomei3.Location = New System.Drawing.Point(424, 126)
        Me.kasihojomei3.Name = "kasihojomei3"
        Me.kasihojomei3.Size = New System.Drawing.Size(56, 18)
        Me.kasihojomei3.TabIndex = 175
        Me.kasihojomei3.Text = "補助名"
        Me.kasihojomei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasishoumei3
        '
        Me.kasishoumei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasishoumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishoumei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishoumei3.Location = New System.Drawing.Point(373, 126)
        Me.kasishoumei3.Name = "kasishoumei3"
        Me.kasishoumei3.Size = New System.Drawing.Size(51, 18)
        Me.kasishoumei3.TabIndex = 174
        Me.kasishoumei3.Text = "消費区"
        Me.kasishoumei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasikamomei3
        '
        Me.kasikamomei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasikamomei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasikamomei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamomei3.Location = New System.Drawing.Point(373, 108)
        Me.kasikamomei3.Name = "kasikamomei3"
        Me.kasikamomei3.Size = New System.Drawing.Size(107, 18)
        Me.kasikamomei3.TabIndex = 173
        Me.kasikamomei3.Text = "科目名"
        Me.kasikamomei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Window
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(290, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 36)
        Me.Label16.TabIndex = 172
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei3
        '
        Me.karishoumei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei3.Location = New System.Drawing.Point(183, 126)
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
        Me.Label18.Location = New System.Drawing.Point(480, 108)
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
        Me.Label19.Location = New System.Drawing.Point(54, 108)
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
        Me.karikamomei3.Location = New System.Drawing.Point(183, 108)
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
        Me.karihojomei3.Location = New System.Drawing.Point(234, 126)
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
        Me.Label22.Location = New System.Drawing.Point(615, 108)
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
        Me.Label23.Location = New System.Drawing.Point(100, 108)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 36)
        Me.Label23.TabIndex = 169
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasihojomei2
        '
        Me.kasihojomei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasihojomei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojomei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojomei2.Location = New System.Drawing.Point(424, 90)
        Me.kasihojomei2.Name = "kasihojomei2"
        Me.kasihojomei2.Size = New System.Drawing.Size(56, 18)
        Me.kasihojomei2.TabIndex = 150
        Me.kasihojomei2.Text = "補助名"
        Me.kasihojomei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasishoumei2
        '
        Me.kasishoumei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasishoumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishoumei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishoumei2.Location = New System.Drawing.Point(373, 90)
        Me.kasishoumei2.Name = "kasishoumei2"
        Me.kasishoumei2.Size = New System.Drawing.Size(51, 18)
        Me.kasishoumei2.TabIndex = 149
        Me.kasishoumei2.Text = "消費区"
        Me.kasishoumei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasikamomei2
        '
        Me.kasikamomei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasikamomei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasikamomei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamomei2.Location = New System.Drawing.Point(373, 72)
        Me.kasikamomei2.Name = "kasikamomei2"
        Me.kasikamomei2.Size = New System.Drawing.Size(107, 18)
        Me.kasikamomei2.TabIndex = 148
        Me.kasikamomei2.Text = "科目名"
        Me.kasikamomei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(290, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 36)
        Me.Label5.TabIndex = 147
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karishoumei2
        '
        Me.karishoumei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei2.Location = New System.Drawing.Point(183, 90)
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
        Me.Label7.Location = New System.Drawing.Point(480, 72)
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
        Me.Label8.Location = New System.Drawing.Point(54, 72)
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
        Me.karikamomei2.Location = New System.Drawing.Point(183, 72)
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
        Me.karihojomei2.Location = New System.Drawing.Point(234, 90)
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
        Me.Label11.Location = New System.Drawing.Point(615, 72)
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
        Me.Label12.Location = New System.Drawing.Point(100, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 36)
        Me.Label12.TabIndex = 144
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasihojomei1
        '
        Me.kasihojomei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasihojomei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasihojomei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasihojomei1.Location = New System.Drawing.Point(424, 54)
        Me.kasihojomei1.Name = "kasihojomei1"
        Me.kasihojomei1.Size = New System.Drawing.Size(56, 18)
        Me.kasihojomei1.TabIndex = 125
        Me.kasihojomei1.Text = "補助名"
        Me.kasihojomei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasishoumei1
        '
        Me.kasishoumei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasishoumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasishoumei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasishoumei1.Location = New System.Drawing.Point(373, 54)
        Me.kasishoumei1.Name = "kasishoumei1"
        Me.kasishoumei1.Size = New System.Drawing.Size(51, 18)
        Me.kasishoumei1.TabIndex = 124
        Me.kasishoumei1.Text = "消費区"
        Me.kasishoumei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kasikamomei1
        '
        Me.kasikamomei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kasikamomei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasikamomei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasikamomei1.Location = New System.Drawing.Point(373, 36)
        Me.kasikamomei1.Name = "kasikamomei1"
        Me.kasikamomei1.Size = New System.Drawing.Size(107, 18)
        Me.kasikamomei1.TabIndex = 123
        Me.kasikamomei1.Text = "科目名"
        Me.kasikamomei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        'karishoumei1
        '
        Me.karishoumei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karishoumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karishoumei1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karishoumei1.Location = New System.Drawing.Point(183, 54)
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
        Me.lablsuihy15.Location = New System.Drawing.Point(480, 36)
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
        Me.lablsuihy8.Location = New System.Drawing.Point(54, 36)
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
        Me.karikamomei1.Location = New System.Drawing.Point(183, 36)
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
        Me.karihojomei1.Location = New System.Drawing.Point(234, 54)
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
        'lblupdn
        '
        Me.lblupdn.BackColor = System.Drawing.Color.White
        Me.lblupdn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblupdn.CausesValidation = False
        Me.lblupdn.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblupdn.Location = New System.Drawing.Point(444, 14)
        Me.lblupdn.Name = "lblupdn"
        Me.lblupdn.Size = New System.Drawing.Size(222, 18)
        Me.lblupdn.TabIndex = 38
        Me.lblupdn.Text = "前項目=PgUp" & Global.Microsoft.VisualBasic.ChrW(12288) & "次項目=PgDn"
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
        Me.kamokuhyou.Location = New System.Drawing.Point(83, 3)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 276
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
        'kamokuhelp
        '
        Me.kamokuhelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kamokuhelp.Controls.Add(Me.sousa3)
        Me.kamokuhelp.Controls.Add(Me.sousa2)
        Me.kamokuhelp.Controls.Add(Me.sousa1)
        Me.kamokuhelp.Location = New System.Drawing.Point(34, 484)
        Me.kamokuhelp.Name = "kamokuhelp"
        Me.kamokuhelp.Size = New System.Drawing.Size(285, 33)
        Me.kamokuhelp.TabIndex = 275
        Me.kamokuhelp.TabStop = False
        Me.kamokuhelp.Text = "キー操作"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Location = New System.Drawing.Point(581, 488)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(340, 29)
        Me.Panel3.TabIndex = 274
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(34, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 22)
        Me.Button4.TabIndex = 78
        Me.Button4.Text = "戻る"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(237, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 23)
        Me.Button3.TabIndex = 80
        Me.Button3.Text = "入力終了"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(143, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 22)
        Me.Button2.TabIndex = 79
        Me.Button2.Text = "検索"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'hihyouji
        '
        Me.hihyouji.Location = New System.Drawing.Point(113, 7)
        Me.hihyouji.Name = "hihyouji"
        Me.hihyouji.Size = New System.Drawing.Size(153, 29)
        Me.hihyouji.TabIndex = 3
        Me.hihyouji.Text = "入力順の表示に変更"
        Me.hihyouji.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(851, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 41)
        Me.Button1.TabIndex = 277
        Me.Button1.Text = "表示仕訳の印刷"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.hihyouji)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Location = New System.Drawing.Point(21, 171)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 42)
        Me.Panel2.TabIndex = 273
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
        Me.Label58.Text = "年仕訳形式入力"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(12, 125)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.Label15.TabIndex = 278
        Me.Label15.Text = "Label15"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(4, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(79, 41)
        Me.Button5.TabIndex = 279
        Me.Button5.Text = "消費税17と7の印刷"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Textex1
        '
        Me.Textex1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textex1.Canma = True
        Me.Textex1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Textex1.hyozero = False
        Me.Textex1.Location = New System.Drawing.Point(779, 137)
        Me.Textex1.Name = "Textex1"
        Me.Textex1.shoketa = 0
        Me.Textex1.Shosu = False
        Me.Textex1.Size = New System.Drawing.Size(114, 15)
        Me.Textex1.TabEnter = False
        Me.Textex1.TabIndex = 280
        Me.Textex1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex1.Value = "0"
        Me.Textex1.zeroketa = 0
        '
        'Textex2
        '
        Me.Textex2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textex2.Canma = True
        Me.Textex2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Textex2.hyozero = False
        Me.Textex2.Location = New System.Drawing.Point(899, 137)
        Me.Textex2.Name = "Textex2"
        Me.Textex2.shoketa = 0
        Me.Textex2.Shosu = False
        Me.Textex2.Size = New System.Drawing.Size(114, 15)
        Me.Textex2.TabEnter = False
        Me.Textex2.TabIndex = 281
        Me.Textex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex2.Value = "0"
        Me.Textex2.zeroketa = 0
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(779, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 18)
        Me.Label17.TabIndex = 282
        Me.Label17.Text = "検索の借方合計"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(899, 105)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 18)
        Me.Label20.TabIndex = 283
        Me.Label20.Text = "検索の貸方合計"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmnensiwa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 520)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Textex2)
        Me.Controls.Add(Me.Textex1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.kamokuhelp)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "frmnensiwa"
        Me.Text = "年仕訳入力"
        Me.Panel1.ResumeLayout(False)
        Me.koutouroku.ResumeLayout(False)
        Me.koutouroku.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.kamokuhyou.ResumeLayout(False)
        Me.kamokuhelp.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
