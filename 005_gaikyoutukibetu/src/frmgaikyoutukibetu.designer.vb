Partial Public Class frmgaikyoutukibetu
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.karakamokunyu1 = New CsmCtl.textex()
        Me.karasekamokumei1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.karakamokunyu2 = New CsmCtl.textex()
        Me.karasekamokumei2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.karakamokunyu3 = New CsmCtl.textex()
        Me.karasekamokumei3 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.madekamokunyu1 = New CsmCtl.textex()
        Me.madesekamokumei1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.madekamokunyu2 = New CsmCtl.textex()
        Me.madesekamokumei2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.madekamokunyu3 = New CsmCtl.textex()
        Me.madesekamokumei3 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.karakamokunyu4 = New CsmCtl.textex()
        Me.karasekamokumei4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.karakamokunyu5 = New CsmCtl.textex()
        Me.karasekamokumei5 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.karakamokunyu6 = New CsmCtl.textex()
        Me.karasekamokumei6 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.madekamokunyu4 = New CsmCtl.textex()
        Me.madesekamokumei4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.madekamokunyu5 = New CsmCtl.textex()
        Me.madesekamokumei5 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.madekamokunyu6 = New CsmCtl.textex()
        Me.madesekamokumei6 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.karakamokunyu7 = New CsmCtl.textex()
        Me.karasekamokumei7 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.karakamokunyu8 = New CsmCtl.textex()
        Me.karasekamokumei8 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.karakamokunyu9 = New CsmCtl.textex()
        Me.karasekamokumei9 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.madekamokunyu7 = New CsmCtl.textex()
        Me.madesekamokumei7 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.madekamokunyu8 = New CsmCtl.textex()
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
        Me.madesekamokumei8 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.madekamokunyu9 = New CsmCtl.textex()
        Me.madesekamokumei9 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.karakamokunyu10 = New CsmCtl.textex()
        Me.karasekamokumei10 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.gaimienyu1 = New CsmCtl.textmoji()
        Me.gaimienyu2 = New CsmCtl.textmoji()
        Me.gaimienyu3 = New CsmCtl.textmoji()
        Me.gaimienyu4 = New CsmCtl.textmoji()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gaimienyu5 = New CsmCtl.textmoji()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.madekamokunyu11 = New CsmCtl.textex()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.karakamokunyu11 = New CsmCtl.textex()
        Me.karasekamokumei11 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.karakamokunyu12 = New CsmCtl.textex()
        Me.karasekamokumei12 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.madekamokunyu10 = New CsmCtl.textex()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.madesekamokumei10 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.madesekamokumei11 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.madekamokunyu12 = New CsmCtl.textex()
        Me.madesekamokumei12 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.karakamokunyu13 = New CsmCtl.textex()
        Me.karasekamokumei13 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.karakamokunyu14 = New CsmCtl.textex()
        Me.karasekamokumei14 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.karakamokunyu15 = New CsmCtl.textex()
        Me.karasekamokumei15 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.madekamokunyu13 = New CsmCtl.textex()
        Me.madesekamokumei13 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.madekamokunyu14 = New CsmCtl.textex()
        Me.madesekamokumei14 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.madekamokunyu15 = New CsmCtl.textex()
        Me.madesekamokumei15 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.karakamokunyu16 = New CsmCtl.textex()
        Me.karasekamokumei16 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.karakamokunyu17 = New CsmCtl.textex()
        Me.karasekamokumei17 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.karakamokunyu18 = New CsmCtl.textex()
        Me.karasekamokumei18 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.madekamokunyu16 = New CsmCtl.textex()
        Me.madesekamokumei16 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.madekamokunyu17 = New CsmCtl.textex()
        Me.madesekamokumei17 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.madekamokunyu18 = New CsmCtl.textex()
        Me.madesekamokumei18 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.karakamokunyu19 = New CsmCtl.textex()
        Me.karasekamokumei19 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.karakamokunyu20 = New CsmCtl.textex()
        Me.karasekamokumei20 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.karakamokunyu21 = New CsmCtl.textex()
        Me.karasekamokumei21 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.madekamokunyu19 = New CsmCtl.textex()
        Me.madesekamokumei19 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.madekamokunyu20 = New CsmCtl.textex()
        Me.madesekamokumei20 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.madekamokunyu21 = New CsmCtl.textex()
        Me.madesekamokumei21 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.karakamokunyu22 = New CsmCtl.textex()
        Me.karasekamokumei22 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.karakamokunyu23 = New CsmCtl.textex()
        Me.karasekamokumei23 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.karakamokunyu24 = New CsmCtl.textex()
        Me.karasekamokumei24 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.madekamokunyu22 = New CsmCtl.textex()
        Me.madesekamokumei22 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.madekamokunyu23 = New CsmCtl.textex()
        Me.madesekamokumei23 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.madekamokunyu24 = New CsmCtl.textex()
        Me.madesekamokumei24 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.kamokuhyou.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'karakamokunyu1
        '
        Me.karakamokunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu1.Canma = False
        Me.karakamokunyu1.hyozero = False
        Me.karakamokunyu1.Location = New System.Drawing.Point(0, 0)
        Me.karakamokunyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu1.Name = "karakamokunyu1"
        Me.karakamokunyu1.shoketa = 0
        Me.karakamokunyu1.Shosu = False
        Me.karakamokunyu1.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu1.TabEnter = True
        Me.karakamokunyu1.TabIndex = 0
        Me.karakamokunyu1.Tag = "1"
        Me.karakamokunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu1.Value = "0"
        Me.karakamokunyu1.zeroketa = 4
        '
        'karasekamokumei1
        '
        Me.karasekamokumei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei1.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei1.Location = New System.Drawing.Point(44, 0)
        Me.karasekamokumei1.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei1.Name = "karasekamokumei1"
        Me.karasekamokumei1.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei1.TabIndex = 19
        Me.karasekamokumei1.Tag = "1"
        Me.karasekamokumei1.Text = "売上（収入）高"
        Me.karasekamokumei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(141, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 12)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "から"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu2
        '
        Me.karakamokunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu2.Canma = False
        Me.karakamokunyu2.hyozero = False
        Me.karakamokunyu2.Location = New System.Drawing.Point(179, 0)
        Me.karakamokunyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu2.Name = "karakamokunyu2"
        Me.karakamokunyu2.shoketa = 0
        Me.karakamokunyu2.Shosu = False
        Me.karakamokunyu2.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu2.TabEnter = True
        Me.karakamokunyu2.TabIndex = 2
        Me.karakamokunyu2.Tag = "1"
        Me.karakamokunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu2.Value = "0"
        Me.karakamokunyu2.zeroketa = 4
        '
        'karasekamokumei2
        '
        Me.karasekamokumei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei2.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei2.Location = New System.Drawing.Point(223, 0)
        Me.karasekamokumei2.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei2.Name = "karasekamokumei2"
        Me.karasekamokumei2.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei2.TabIndex = 39
        Me.karasekamokumei2.Tag = "1"
        Me.karasekamokumei2.Text = "売上（収入）高"
        Me.karasekamokumei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(320, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 12)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "から"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu3
        '
        Me.karakamokunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu3.Canma = False
        Me.karakamokunyu3.hyozero = False
        Me.karakamokunyu3.Location = New System.Drawing.Point(358, 0)
        Me.karakamokunyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu3.Name = "karakamokunyu3"
        Me.karakamokunyu3.shoketa = 0
        Me.karakamokunyu3.Shosu = False
        Me.karakamokunyu3.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu3.TabEnter = True
        Me.karakamokunyu3.TabIndex = 4
        Me.karakamokunyu3.Tag = "1"
        Me.karakamokunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu3.Value = "0"
        Me.karakamokunyu3.zeroketa = 4
        '
        'karasekamokumei3
        '
        Me.karasekamokumei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei3.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei3.Location = New System.Drawing.Point(402, 0)
        Me.karasekamokumei3.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei3.Name = "karasekamokumei3"
        Me.karasekamokumei3.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei3.TabIndex = 18
        Me.karasekamokumei3.Tag = "1"
        Me.karasekamokumei3.Text = "売上（収入）高"
        Me.karasekamokumei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(499, 0)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 12)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "から"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu1
        '
        Me.madekamokunyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu1.Canma = False
        Me.madekamokunyu1.hyozero = False
        Me.madekamokunyu1.Location = New System.Drawing.Point(0, 12)
        Me.madekamokunyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu1.Name = "madekamokunyu1"
        Me.madekamokunyu1.shoketa = 0
        Me.madekamokunyu1.Shosu = False
        Me.madekamokunyu1.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu1.TabEnter = True
        Me.madekamokunyu1.TabIndex = 1
        Me.madekamokunyu1.Tag = "2"
        Me.madekamokunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu1.Value = "0"
        Me.madekamokunyu1.zeroketa = 4
        '
        'madesekamokumei1
        '
        Me.madesekamokumei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei1.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei1.Location = New System.Drawing.Point(44, 12)
        Me.madesekamokumei1.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei1.Name = "madesekamokumei1"
        Me.madesekamokumei1.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei1.TabIndex = 133
        Me.madesekamokumei1.Tag = "2"
        Me.madesekamokumei1.Text = "売上（収入）高"
        Me.madesekamokumei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(141, 12)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 12)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "まで"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu2
        '
        Me.madekamokunyu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu2.Canma = False
        Me.madekamokunyu2.hyozero = False
        Me.madekamokunyu2.Location = New System.Drawing.Point(179, 12)
        Me.madekamokunyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu2.Name = "madekamokunyu2"
        Me.madekamokunyu2.shoketa = 0
        Me.madekamokunyu2.Shosu = False
        Me.madekamokunyu2.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu2.TabEnter = True
        Me.madekamokunyu2.TabIndex = 3
        Me.madekamokunyu2.Tag = "2"
        Me.madekamokunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu2.Value = "0"
        Me.madekamokunyu2.zeroketa = 4
        '
        'madesekamokumei2
        '
        Me.madesekamokumei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei2.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei2.Location = New System.Drawing.Point(223, 12)
        Me.madesekamokumei2.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei2.Name = "madesekamokumei2"
        Me.madesekamokumei2.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei2.TabIndex = 134
        Me.madesekamokumei2.Tag = "2"
        Me.madesekamokumei2.Text = "売上（収入）高"
        Me.madesekamokumei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(320, 12)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 12)
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "まで"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu3
        '
        Me.madekamokunyu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu3.Canma = False
        Me.madekamokunyu3.hyozero = False
        Me.madekamokunyu3.Location = New System.Drawing.Point(358, 12)
        Me.madekamokunyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu3.Name = "madekamokunyu3"
        Me.madekamokunyu3.shoketa = 0
        Me.madekamokunyu3.Shosu = False
        Me.madekamokunyu3.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu3.TabEnter = True
        Me.madekamokunyu3.TabIndex = 5
        Me.madekamokunyu3.Tag = "2"
        Me.madekamokunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu3.Value = "0"
        Me.madekamokunyu3.zeroketa = 4
        '
        'madesekamokumei3
        '
        Me.madesekamokumei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei3.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei3.Location = New System.Drawing.Point(402, 12)
        Me.madesekamokumei3.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei3.Name = "madesekamokumei3"
        Me.madesekamokumei3.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei3.TabIndex = 135
        Me.madesekamokumei3.Tag = "2"
        Me.madesekamokumei3.Text = "売上（収入）高"
        Me.madesekamokumei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(499, 12)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 12)
        Me.Label21.TabIndex = 140
        Me.Label21.Text = "まで"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu4
        '
        Me.karakamokunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu4.Canma = False
        Me.karakamokunyu4.hyozero = False
        Me.karakamokunyu4.Location = New System.Drawing.Point(0, 24)
        Me.karakamokunyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu4.Name = "karakamokunyu4"
        Me.karakamokunyu4.shoketa = 0
        Me.karakamokunyu4.Shosu = False
        Me.karakamokunyu4.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu4.TabEnter = True
        Me.karakamokunyu4.TabIndex = 6
        Me.karakamokunyu4.Tag = "1"
        Me.karakamokunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu4.Value = "0"
        Me.karakamokunyu4.zeroketa = 4
        '
        'karasekamokumei4
        '
        Me.karasekamokumei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei4.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei4.Location = New System.Drawing.Point(44, 24)
        Me.karasekamokumei4.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei4.Name = "karasekamokumei4"
        Me.karasekamokumei4.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei4.TabIndex = 136
        Me.karasekamokumei4.Tag = "1"
        Me.karasekamokumei4.Text = "売上（収入）高"
        Me.karasekamokumei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(141, 24)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 12)
        Me.Label22.TabIndex = 141
        Me.Label22.Text = "から"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu5
        '
        Me.karakamokunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu5.Canma = False
        Me.karakamokunyu5.hyozero = False
        Me.karakamokunyu5.Location = New System.Drawing.Point(179, 24)
        Me.karakamokunyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu5.Name = "karakamokunyu5"
        Me.karakamokunyu5.shoketa = 0
        Me.karakamokunyu5.Shosu = False
        Me.karakamokunyu5.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu5.TabEnter = True
        Me.karakamokunyu5.TabIndex = 8
        Me.karakamokunyu5.Tag = "1"
        Me.karakamokunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu5.Value = "0"
        Me.karakamokunyu5.zeroketa = 4
        '
        'karasekamokumei5
        '
        Me.karasekamokumei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei5.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei5.Location = New System.Drawing.Point(223, 24)
        Me.karasekamokumei5.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei5.Name = "karasekamokumei5"
        Me.karasekamokumei5.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei5.TabIndex = 137
        Me.karasekamokumei5.Tag = "1"
        Me.karasekamokumei5.Text = "売上（収入）高"
        Me.karasekamokumei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(320, 24)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 12)
        Me.Label23.TabIndex = 142
        Me.Label23.Text = "から"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu6
        '
        Me.karakamokunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu6.Canma = False
        Me.karakamokunyu6.hyozero = False
        Me.karakamokunyu6.Location = New System.Drawing.Point(358, 24)
        Me.karakamokunyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu6.Name = "karakamokunyu6"
        Me.karakamokunyu6.shoketa = 0
        Me.karakamokunyu6.Shosu = False
        Me.karakamokunyu6.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu6.TabEnter = True
        Me.karakamokunyu6.TabIndex = 10
        Me.karakamokunyu6.Tag = "1"
        Me.karakamokunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu6.Value = "0"
        Me.karakamokunyu6.zeroketa = 4
        '
        'karasekamokumei6
        '
        Me.karasekamokumei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei6.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei6.Location = New System.Drawing.Point(402, 24)
        Me.karasekamokumei6.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei6.Name = "karasekamokumei6"
        Me.karasekamokumei6.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei6.TabIndex = 138
        Me.karasekamokumei6.Tag = "1"
        Me.karasekamokumei6.Text = "売上（収入）高"
        Me.karasekamokumei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(499, 24)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 12)
        Me.Label25.TabIndex = 144
        Me.Label25.Text = "から"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu4
        '
        Me.madekamokunyu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu4.Canma = False
        Me.madekamokunyu4.hyozero = False
        Me.madekamokunyu4.Location = New System.Drawing.Point(0, 36)
        Me.madekamokunyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu4.Name = "madekamokunyu4"
        Me.madekamokunyu4.shoketa = 0
        Me.madekamokunyu4.Shosu = False
        Me.madekamokunyu4.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu4.TabEnter = True
        Me.madekamokunyu4.TabIndex = 7
        Me.madekamokunyu4.Tag = "2"
        Me.madekamokunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu4.Value = "0"
        Me.madekamokunyu4.zeroketa = 4
        '
        'madesekamokumei4
        '
        Me.madesekamokumei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei4.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei4.Location = New System.Drawing.Point(44, 36)
        Me.madesekamokumei4.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei4.Name = "madesekamokumei4"
        Me.madesekamokumei4.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei4.TabIndex = 140
        Me.madesekamokumei4.Tag = "2"
        Me.madesekamokumei4.Text = "売上（収入）高"
        Me.madesekamokumei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(141, 36)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 12)
        Me.Label36.TabIndex = 149
        Me.Label36.Text = "まで"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu5
        '
        Me.madekamokunyu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu5.Canma = False
        Me.madekamokunyu5.hyozero = False
        Me.madekamokunyu5.Location = New System.Drawing.Point(179, 36)
        Me.madekamokunyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu5.Name = "madekamokunyu5"
        Me.madekamokunyu5.shoketa = 0
        Me.madekamokunyu5.Shosu = False
        Me.madekamokunyu5.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu5.TabEnter = True
        Me.madekamokunyu5.TabIndex = 9
        Me.madekamokunyu5.Tag = "2"
        Me.madekamokunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu5.Value = "0"
        Me.madekamokunyu5.zeroketa = 4
        '
        'madesekamokumei5
        '
        Me.madesekamokumei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei5.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei5.Location = New System.Drawing.Point(223, 36)
        Me.madesekamokumei5.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei5.Name = "madesekamokumei5"
        Me.madesekamokumei5.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei5.TabIndex = 141
        Me.madesekamokumei5.Tag = "2"
        Me.madesekamokumei5.Text = "売上（収入）高"
        Me.madesekamokumei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(320, 36)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 12)
        Me.Label37.TabIndex = 150
        Me.Label37.Text = "まで"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu6
        '
        Me.madekamokunyu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu6.Canma = False
        Me.madekamokunyu6.hyozero = False
        Me.madekamokunyu6.Location = New System.Drawing.Point(358, 36)
        Me.madekamokunyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu6.Name = "madekamokunyu6"
        Me.madekamokunyu6.shoketa = 0
        Me.madekamokunyu6.Shosu = False
        Me.madekamokunyu6.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu6.TabEnter = True
        Me.madekamokunyu6.TabIndex = 11
        Me.madekamokunyu6.Tag = "2"
        Me.madekamokunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu6.Value = "0"
        Me.madekamokunyu6.zeroketa = 4
        '
        'madesekamokumei6
        '
        Me.madesekamokumei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei6.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei6.Location = New System.Drawing.Point(402, 36)
        Me.madesekamokumei6.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei6.Name = "madesekamokumei6"
        Me.madesekamokumei6.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei6.TabIndex = 142
        Me.madesekamokumei6.Tag = "2"
        Me.madesekamokumei6.Text = "売上（収入）高"
        Me.madesekamokumei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(499, 36)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 12)
        Me.Label38.TabIndex = 151
        Me.Label38.Text = "まで"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu7
        '
        Me.karakamokunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu7.Canma = False
        Me.karakamokunyu7.hyozero = False
        Me.karakamokunyu7.Location = New System.Drawing.Point(0, 48)
        Me.karakamokunyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu7.Name = "karakamokunyu7"
        Me.karakamokunyu7.shoketa = 0
        Me.karakamokunyu7.Shosu = False
        Me.karakamokunyu7.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu7.TabEnter = True
        Me.karakamokunyu7.TabIndex = 12
        Me.karakamokunyu7.Tag = "1"
        Me.karakamokunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu7.Value = "0"
        Me.karakamokunyu7.zeroketa = 4
        '
        'karasekamokumei7
        '
        Me.karasekamokumei7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei7.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei7.Location = New System.Drawing.Point(44, 48)
        Me.karasekamokumei7.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei7.Name = "karasekamokumei7"
        Me.karasekamokumei7.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei7.TabIndex = 143
        Me.karasekamokumei7.Tag = "1"
        Me.karasekamokumei7.Text = "売上（収入）高"
        Me.karasekamokumei7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(141, 48)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 12)
        Me.Label39.TabIndex = 152
        Me.Label39.Text = "から"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu8
        '
        Me.karakamokunyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu8.Canma = False
        Me.karakamokunyu8.hyozero = False
        Me.karakamokunyu8.Location = New System.Drawing.Point(179, 48)
        Me.karakamokunyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu8.Name = "karakamokunyu8"
        Me.karakamokunyu8.shoketa = 0
        Me.karakamokunyu8.Shosu = False
        Me.karakamokunyu8.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu8.TabEnter = True
        Me.karakamokunyu8.TabIndex = 14
        Me.karakamokunyu8.Tag = "1"
        Me.karakamokunyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu8.Value = "0"
        Me.karakamokunyu8.zeroketa = 4
        '
        'karasekamokumei8
        '
        Me.karasekamokumei8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei8.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei8.Location = New System.Drawing.Point(223, 48)
        Me.karasekamokumei8.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei8.Name = "karasekamokumei8"
        Me.karasekamokumei8.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei8.TabIndex = 144
        Me.karasekamokumei8.Tag = "1"
        Me.karasekamokumei8.Text = "売上（収入）高"
        Me.karasekamokumei8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(320, 48)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 12)
        Me.Label40.TabIndex = 153
        Me.Label40.Text = "から"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu9
        '
        Me.karakamokunyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu9.Canma = False
        Me.karakamokunyu9.hyozero = False
        Me.karakamokunyu9.Location = New System.Drawing.Point(358, 48)
        Me.karakamokunyu9.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu9.Name = "karakamokunyu9"
        Me.karakamokunyu9.shoketa = 0
        Me.karakamokunyu9.Shosu = False
        Me.karakamokunyu9.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu9.TabEnter = True
        Me.karakamokunyu9.TabIndex = 16
        Me.karakamokunyu9.Tag = "1"
        Me.karakamokunyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu9.Value = "0"
        Me.karakamokunyu9.zeroketa = 4
        '
        'karasekamokumei9
        '
        Me.karasekamokumei9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei9.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei9.Location = New System.Drawing.Point(402, 48)
        Me.karasekamokumei9.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei9.Name = "karasekamokumei9"
        Me.karasekamokumei9.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei9.TabIndex = 145
        Me.karasekamokumei9.Tag = "1"
        Me.karasekamokumei9.Text = "売上（収入）高"
        Me.karasekamokumei9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(499, 48)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 12)
        Me.Label41.TabIndex = 154
        Me.Label41.Text = "から"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu7
        '
        Me.madekamokunyu7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu7.Canma = False
        Me.madekamokunyu7.hyozero = False
        Me.madekamokunyu7.Location = New System.Drawing.Point(0, 60)
        Me.madekamokunyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu7.Name = "madekamokunyu7"
        Me.madekamokunyu7.shoketa = 0
        Me.madekamokunyu7.Shosu = False
        Me.madekamokunyu7.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu7.TabEnter = True
        Me.madekamokunyu7.TabIndex = 13
        Me.madekamokunyu7.Tag = "2"
        Me.madekamokunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu7.Value = "0"
        Me.madekamokunyu7.zeroketa = 4
        '
        'madesekamokumei7
        '
        Me.madesekamokumei7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei7.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei7.Location = New System.Drawing.Point(44, 60)
        Me.madesekamokumei7.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei7.Name = "madesekamokumei7"
        Me.madesekamokumei7.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei7.TabIndex = 146
        Me.madesekamokumei7.Tag = "2"
        Me.madesekamokumei7.Text = "売上（収入）高"
        Me.madesekamokumei7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(141, 60)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 12)
        Me.Label42.TabIndex = 155
        Me.Label42.Text = "まで"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu8
        '
        Me.madekamokunyu8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu8.Canma = False
        Me.madekamokunyu8.hyozero = False
        Me.madekamokunyu8.Location = New System.Drawing.Point(179, 60)
        Me.madekamokunyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu8.Name = "madekamokunyu8"
        Me.madekamokunyu8.shoketa = 0
        Me.madekamokunyu8.Shosu = False
        Me.madekamokunyu8.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu8.TabEnter = True
        Me.madekamokunyu8.TabIndex = 15
        Me.madekamokunyu8.Tag = "2"
        Me.madekamokunyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu8.Value = "0"
        Me.madekamokunyu8.zeroketa = 4
        '
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(130, 7)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 126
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
        Me.lblupdn.Text = "前項目=←　次項目=→"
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
        'madesekamokumei8
        '
        Me.madesekamokumei8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei8.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei8.Location = New System.Drawing.Point(223, 60)
        Me.madesekamokumei8.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei8.Name = "madesekamokumei8"
        Me.madesekamokumei8.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei8.TabIndex = 147
        Me.madesekamokumei8.Tag = "2"
        Me.madesekamokumei8.Text = "売上（収入）高"
        Me.madesekamokumei8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(320, 60)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 12)
        Me.Label43.TabIndex = 156
        Me.Label43.Text = "まで"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu9
        '
        Me.madekamokunyu9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu9.Canma = False
        Me.madekamokunyu9.hyozero = False
        Me.madekamokunyu9.Location = New System.Drawing.Point(358, 60)
        Me.madekamokunyu9.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu9.Name = "madekamokunyu9"
        Me.madekamokunyu9.shoketa = 0
        Me.madekamokunyu9.Shosu = False
        Me.madekamokunyu9.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu9.TabEnter = True
        Me.madekamokunyu9.TabIndex = 17
        Me.madekamokunyu9.Tag = "2"
        Me.madekamokunyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu9.Value = "0"
        Me.madekamokunyu9.zeroketa = 4
        '
        'madesekamokumei9
        '
        Me.madesekamokumei9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei9.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei9.Location = New System.Drawing.Point(402, 60)
        Me.madesekamokumei9.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei9.Name = "madesekamokumei9"
        Me.madesekamokumei9.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei9.TabIndex = 148
        Me.madesekamokumei9.Tag = "2"
        Me.madesekamokumei9.Text = "売上（収入）高"
        Me.madesekamokumei9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(499, 60)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 12)
        Me.Label44.TabIndex = 157
        Me.Label44.Text = "まで"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu10
        '
        Me.karakamokunyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu10.Canma = False
        Me.karakamokunyu10.hyozero = False
        Me.karakamokunyu10.Location = New System.Drawing.Point(0, 72)
        Me.karakamokunyu10.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu10.Name = "karakamokunyu10"
        Me.karakamokunyu10.shoketa = 0
        Me.karakamokunyu10.Shosu = False
        Me.karakamokunyu10.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu10.TabEnter = True
        Me.karakamokunyu10.TabIndex = 18
        Me.karakamokunyu10.Tag = "1"
        Me.karakamokunyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu10.Value = "0"
        Me.karakamokunyu10.zeroketa = 4
        '
        'karasekamokumei10
        '
        Me.karasekamokumei10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei10.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei10.Location = New System.Drawing.Point(44, 72)
        Me.karasekamokumei10.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei10.Name = "karasekamokumei10"
        Me.karasekamokumei10.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei10.TabIndex = 212
        Me.karasekamokumei10.Tag = "1"
        Me.karasekamokumei10.Text = "売上（収入）高"
        Me.karasekamokumei10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(141, 72)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 12)
        Me.Label99.TabIndex = 248
        Me.Label99.Text = "から"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gaimienyu1
        '
        Me.gaimienyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gaimienyu1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.gaimienyu1.Location = New System.Drawing.Point(0, 0)
        Me.gaimienyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.gaimienyu1.Name = "gaimienyu1"
        Me.gaimienyu1.Size = New System.Drawing.Size(133, 24)
        Me.gaimienyu1.TabEnter = True
        Me.gaimienyu1.TabIndex = 0
        '
        'gaimienyu2
        '
        Me.gaimienyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gaimienyu2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.gaimienyu2.Location = New System.Drawing.Point(0, 24)
        Me.gaimienyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.gaimienyu2.Name = "gaimienyu2"
        Me.gaimienyu2.Size = New System.Drawing.Size(133, 24)
        Me.gaimienyu2.TabEnter = True
        Me.gaimienyu2.TabIndex = 1
        '
        'gaimienyu3
        '
        Me.gaimienyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gaimienyu3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.gaimienyu3.Location = New System.Drawing.Point(0, 48)
        Me.gaimienyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.gaimienyu3.Name = "gaimienyu3"
        Me.gaimienyu3.Size = New System.Drawing.Size(133, 24)
        Me.gaimienyu3.TabEnter = True
        Me.gaimienyu3.TabIndex = 2
        '
        'gaimienyu4
        '
        Me.gaimienyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gaimienyu4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.gaimienyu4.Location = New System.Drawing.Point(0, 72)
        Me.gaimienyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.gaimienyu4.Name = "gaimienyu4"
        Me.gaimienyu4.Size = New System.Drawing.Size(133, 24)
        Me.gaimienyu4.TabEnter = True
        Me.gaimienyu4.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 96)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "外注費"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 120)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "人件費"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gaimienyu5
        '
        Me.gaimienyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gaimienyu5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.gaimienyu5.Location = New System.Drawing.Point(0, 168)
        Me.gaimienyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.gaimienyu5.Name = "gaimienyu5"
        Me.gaimienyu5.Size = New System.Drawing.Size(133, 24)
        Me.gaimienyu5.TabEnter = True
        Me.gaimienyu5.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 144)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "源泉税額"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(9, 49)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 50)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "仕入"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu11
        '
        Me.madekamokunyu11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu11.Canma = False
        Me.madekamokunyu11.hyozero = False
        Me.madekamokunyu11.Location = New System.Drawing.Point(179, 84)
        Me.madekamokunyu11.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu11.Name = "madekamokunyu11"
        Me.madekamokunyu11.shoketa = 0
        Me.madekamokunyu11.Shosu = False
        Me.madekamokunyu11.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu11.TabEnter = True
        Me.madekamokunyu11.TabIndex = 21
        Me.madekamokunyu11.Tag = "2"
        Me.madekamokunyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu11.Value = "0"
        Me.madekamokunyu11.zeroketa = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "売上"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu11
        '
        Me.karakamokunyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu11.Canma = False
        Me.karakamokunyu11.hyozero = False
        Me.karakamokunyu11.Location = New System.Drawing.Point(179, 72)
        Me.karakamokunyu11.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu11.Name = "karakamokunyu11"
        Me.karakamokunyu11.shoketa = 0
        Me.karakamokunyu11.Shosu = False
        Me.karakamokunyu11.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu11.TabEnter = True
        Me.karakamokunyu11.TabIndex = 20
        Me.karakamokunyu11.Tag = "1"
        Me.karakamokunyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu11.Value = "0"
        Me.karakamokunyu11.zeroketa = 4
        '
        'karasekamokumei11
        '
        Me.karasekamokumei11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei11.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei11.Location = New System.Drawing.Point(223, 72)
        Me.karasekamokumei11.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei11.Name = "karasekamokumei11"
        Me.karasekamokumei11.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei11.TabIndex = 213
        Me.karasekamokumei11.Tag = "1"
        Me.karasekamokumei11.Text = "売上（収入）高"
        Me.karasekamokumei11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(320, 72)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(38, 12)
        Me.Label101.TabIndex = 250
        Me.Label101.Text = "から"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu12
        '
        Me.karakamokunyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu12.Canma = False
        Me.karakamokunyu12.hyozero = False
        Me.karakamokunyu12.Location = New System.Drawing.Point(358, 72)
        Me.karakamokunyu12.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu12.Name = "karakamokunyu12"
        Me.karakamokunyu12.shoketa = 0
        Me.karakamokunyu12.Shosu = False
        Me.karakamokunyu12.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu12.TabEnter = True
        Me.karakamokunyu12.TabIndex = 22
        Me.karakamokunyu12.Tag = "1"
        Me.karakamokunyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu12.Value = "0"
        Me.karakamokunyu12.zeroketa = 4
        '
        'karasekamokumei12
        '
        Me.karasekamokumei12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei12.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei12.Location = New System.Drawing.Point(402, 72)
        Me.karasekamokumei12.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei12.Name = "karasekamokumei12"
        Me.karasekamokumei12.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei12.TabIndex = 214
        Me.karasekamokumei12.Tag = "1"
        Me.karasekamokumei12.Text = "売上（収入）高"
        Me.karasekamokumei12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(499, 72)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(38, 12)
        Me.Label100.TabIndex = 249
        Me.Label100.Text = "から"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu10
        '
        Me.madekamokunyu10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu10.Canma = False
        Me.madekamokunyu10.hyozero = False
        Me.madekamokunyu10.Location = New System.Drawing.Point(0, 84)
        Me.madekamokunyu10.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu10.Name = "madekamokunyu10"
        Me.madekamokunyu10.shoketa = 0
        Me.madekamokunyu10.Shosu = False
        Me.madekamokunyu10.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu10.TabEnter = True
        Me.madekamokunyu10.TabIndex = 19
        Me.madekamokunyu10.Tag = "2"
        Me.madekamokunyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu10.Value = "0"
        Me.madekamokunyu10.zeroketa = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(359, 408)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 27)
        Me.Button1.TabIndex = 128
        Me.Button1.Text = "登録・終了"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel2.Controls.Add(Me.gaimienyu1)
        Me.FlowLayoutPanel2.Controls.Add(Me.gaimienyu2)
        Me.FlowLayoutPanel2.Controls.Add(Me.gaimienyu3)
        Me.FlowLayoutPanel2.Controls.Add(Me.gaimienyu4)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel2.Controls.Add(Me.gaimienyu5)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(34, 2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(147, 206)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'madesekamokumei10
        '
        Me.madesekamokumei10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei10.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei10.Location = New System.Drawing.Point(44, 84)
        Me.madesekamokumei10.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei10.Name = "madesekamokumei10"
        Me.madesekamokumei10.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei10.TabIndex = 215
        Me.madesekamokumei10.Tag = "2"
        Me.madesekamokumei10.Text = "売上（収入）高"
        Me.madesekamokumei10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(141, 84)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 12)
        Me.Label102.TabIndex = 251
        Me.Label102.Text = "まで"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madesekamokumei11
        '
        Me.madesekamokumei11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei11.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei11.Location = New System.Drawing.Point(223, 84)
        Me.madesekamokumei11.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei11.Name = "madesekamokumei11"
        Me.madesekamokumei11.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei11.TabIndex = 216
        Me.madesekamokumei11.Tag = "2"
        Me.madesekamokumei11.Text = "売上（収入）高"
        Me.madesekamokumei11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(320, 84)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(38, 12)
        Me.Label103.TabIndex = 252
        Me.Label103.Text = "まで"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu12
        '
        Me.madekamokunyu12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu12.Canma = False
        Me.madekamokunyu12.hyozero = False
        Me.madekamokunyu12.Location = New System.Drawing.Point(358, 84)
        Me.madekamokunyu12.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu12.Name = "madekamokunyu12"
        Me.madekamokunyu12.shoketa = 0
        Me.madekamokunyu12.Shosu = False
        Me.madekamokunyu12.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu12.TabEnter = True
        Me.madekamokunyu12.TabIndex = 23
        Me.madekamokunyu12.Tag = "2"
        Me.madekamokunyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu12.Value = "0"
        Me.madekamokunyu12.zeroketa = 4
        '
        'madesekamokumei12
        '
        Me.madesekamokumei12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei12.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei12.Location = New System.Drawing.Point(402, 84)
        Me.madesekamokumei12.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei12.Name = "madesekamokumei12"
        Me.madesekamokumei12.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei12.TabIndex = 217
        Me.madesekamokumei12.Tag = "2"
        Me.madesekamokumei12.Text = "売上（収入）高"
        Me.madesekamokumei12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(499, 84)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(38, 12)
        Me.Label104.TabIndex = 253
        Me.Label104.Text = "まで"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu13
        '
        Me.karakamokunyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu13.Canma = False
        Me.karakamokunyu13.hyozero = False
        Me.karakamokunyu13.Location = New System.Drawing.Point(0, 96)
        Me.karakamokunyu13.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu13.Name = "karakamokunyu13"
        Me.karakamokunyu13.shoketa = 0
        Me.karakamokunyu13.Shosu = False
        Me.karakamokunyu13.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu13.TabEnter = True
        Me.karakamokunyu13.TabIndex = 24
        Me.karakamokunyu13.Tag = "1"
        Me.karakamokunyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu13.Value = "0"
        Me.karakamokunyu13.zeroketa = 4
        '
        'karasekamokumei13
        '
        Me.karasekamokumei13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei13.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei13.Location = New System.Drawing.Point(44, 96)
        Me.karasekamokumei13.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei13.Name = "karasekamokumei13"
        Me.karasekamokumei13.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei13.TabIndex = 218
        Me.karasekamokumei13.Tag = "1"
        Me.karasekamokumei13.Text = "売上（収入）高"
        Me.karasekamokumei13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu1)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei1)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu2)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei2)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu3)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei3)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label28)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu1)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei1)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu2)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei2)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu3)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei3)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu4)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei4)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label22)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu5)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei5)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu6)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei6)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu4)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei4)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label36)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu5)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei5)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label37)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu6)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei6)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label38)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu7)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei7)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label39)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu8)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei8)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label40)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu9)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei9)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label41)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu7)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei7)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label42)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu8)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei8)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label43)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu9)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei9)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label44)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu10)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei10)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label99)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu11)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei11)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label101)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu12)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei12)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label100)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu10)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei10)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label102)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu11)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei11)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label103)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu12)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei12)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label104)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu13)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei13)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label105)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu14)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei14)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label106)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu15)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei15)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label107)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu13)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei13)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label81)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu14)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei14)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label82)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu15)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei15)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label83)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu16)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei16)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label84)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu17)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei17)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label85)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu18)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei18)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label86)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu16)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei16)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label87)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu17)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei17)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label88)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu18)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei18)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label89)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu19)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei19)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label90)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu20)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei20)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label91)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu21)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei21)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label92)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu19)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei19)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label93)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu20)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei20)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label94)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu21)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei21)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label95)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu22)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei22)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label96)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu23)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei23)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label97)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu24)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei24)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label98)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu22)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei22)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label108)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu23)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei23)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label109)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu24)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei24)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label110)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(183, 2)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(555, 206)
        Me.FlowLayoutPanel3.TabIndex = 1
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(141, 96)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(38, 12)
        Me.Label105.TabIndex = 254
        Me.Label105.Text = "から"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu14
        '
        Me.karakamokunyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu14.Canma = False
        Me.karakamokunyu14.hyozero = False
        Me.karakamokunyu14.Location = New System.Drawing.Point(179, 96)
        Me.karakamokunyu14.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu14.Name = "karakamokunyu14"
        Me.karakamokunyu14.shoketa = 0
        Me.karakamokunyu14.Shosu = False
        Me.karakamokunyu14.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu14.TabEnter = True
        Me.karakamokunyu14.TabIndex = 26
        Me.karakamokunyu14.Tag = "1"
        Me.karakamokunyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu14.Value = "0"
        Me.karakamokunyu14.zeroketa = 4
        '
        'karasekamokumei14
        '
        Me.karasekamokumei14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei14.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei14.Location = New System.Drawing.Point(223, 96)
        Me.karasekamokumei14.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei14.Name = "karasekamokumei14"
        Me.karasekamokumei14.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei14.TabIndex = 219
        Me.karasekamokumei14.Tag = "1"
        Me.karasekamokumei14.Text = "売上（収入）高"
        Me.karasekamokumei14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(320, 96)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(38, 12)
        Me.Label106.TabIndex = 255
        Me.Label106.Text = "から"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu15
        '
        Me.karakamokunyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu15.Canma = False
        Me.karakamokunyu15.hyozero = False
        Me.karakamokunyu15.Location = New System.Drawing.Point(358, 96)
        Me.karakamokunyu15.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu15.Name = "karakamokunyu15"
        Me.karakamokunyu15.shoketa = 0
        Me.karakamokunyu15.Shosu = False
        Me.karakamokunyu15.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu15.TabEnter = True
        Me.karakamokunyu15.TabIndex = 28
        Me.karakamokunyu15.Tag = "1"
        Me.karakamokunyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu15.Value = "0"
        Me.karakamokunyu15.zeroketa = 4
        '
        'karasekamokumei15
        '
        Me.karasekamokumei15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei15.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei15.Location = New System.Drawing.Point(402, 96)
        Me.karasekamokumei15.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei15.Name = "karasekamokumei15"
        Me.karasekamokumei15.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei15.TabIndex = 220
        Me.karasekamokumei15.Tag = "1"
        Me.karasekamokumei15.Text = "売上（収入）高"
        Me.karasekamokumei15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(499, 96)
        Me.Label107.Margin = New System.Windows.Forms.Padding(0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(38, 12)
        Me.Label107.TabIndex = 256
        Me.Label107.Text = "から"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu13
        '
        Me.madekamokunyu13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu13.Canma = False
        Me.madekamokunyu13.hyozero = False
        Me.madekamokunyu13.Location = New System.Drawing.Point(0, 108)
        Me.madekamokunyu13.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu13.Name = "madekamokunyu13"
        Me.madekamokunyu13.shoketa = 0
        Me.madekamokunyu13.Shosu = False
        Me.madekamokunyu13.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu13.TabEnter = True
        Me.madekamokunyu13.TabIndex = 25
        Me.madekamokunyu13.Tag = "2"
        Me.madekamokunyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu13.Value = "0"
        Me.madekamokunyu13.zeroketa = 4
        '
        'madesekamokumei13
        '
        Me.madesekamokumei13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei13.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei13.Location = New System.Drawing.Point(44, 108)
        Me.madesekamokumei13.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei13.Name = "madesekamokumei13"
        Me.madesekamokumei13.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei13.TabIndex = 194
        Me.madesekamokumei13.Tag = "2"
        Me.madesekamokumei13.Text = "売上（収入）高"
        Me.madesekamokumei13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(141, 108)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 12)
        Me.Label81.TabIndex = 230
        Me.Label81.Text = "まで"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu14
        '
        Me.madekamokunyu14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu14.Canma = False
        Me.madekamokunyu14.hyozero = False
        Me.madekamokunyu14.Location = New System.Drawing.Point(179, 108)
        Me.madekamokunyu14.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu14.Name = "madekamokunyu14"
        Me.madekamokunyu14.shoketa = 0
        Me.madekamokunyu14.Shosu = False
        Me.madekamokunyu14.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu14.TabEnter = True
        Me.madekamokunyu14.TabIndex = 27
        Me.madekamokunyu14.Tag = "2"
        Me.madekamokunyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu14.Value = "0"
        Me.madekamokunyu14.zeroketa = 4
        '
        'madesekamokumei14
        '
        Me.madesekamokumei14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei14.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei14.Location = New System.Drawing.Point(223, 108)
        Me.madesekamokumei14.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei14.Name = "madesekamokumei14"
        Me.madesekamokumei14.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei14.TabIndex = 195
        Me.madesekamokumei14.Tag = "2"
        Me.madesekamokumei14.Text = "売上（収入）高"
        Me.madesekamokumei14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(320, 108)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(38, 12)
        Me.Label82.TabIndex = 231
        Me.Label82.Text = "まで"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu15
        '
        Me.madekamokunyu15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu15.Canma = False
        Me.madekamokunyu15.hyozero = False
        Me.madekamokunyu15.Location = New System.Drawing.Point(358, 108)
        Me.madekamokunyu15.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu15.Name = "madekamokunyu15"
        Me.madekamokunyu15.shoketa = 0
        Me.madekamokunyu15.Shosu = False
        Me.madekamokunyu15.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu15.TabEnter = True
        Me.madekamokunyu15.TabIndex = 29
        Me.madekamokunyu15.Tag = "2"
        Me.madekamokunyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu15.Value = "0"
        Me.madekamokunyu15.zeroketa = 4
        '
        'madesekamokumei15
        '
        Me.madesekamokumei15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei15.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei15.Location = New System.Drawing.Point(402, 108)
        Me.madesekamokumei15.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei15.Name = "madesekamokumei15"
        Me.madesekamokumei15.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei15.TabIndex = 196
        Me.madesekamokumei15.Tag = "2"
        Me.madesekamokumei15.Text = "売上（収入）高"
        Me.madesekamokumei15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(499, 108)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(38, 12)
        Me.Label83.TabIndex = 232
        Me.Label83.Text = "まで"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu16
        '
        Me.karakamokunyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu16.Canma = False
        Me.karakamokunyu16.hyozero = False
        Me.karakamokunyu16.Location = New System.Drawing.Point(0, 120)
        Me.karakamokunyu16.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu16.Name = "karakamokunyu16"
        Me.karakamokunyu16.shoketa = 0
        Me.karakamokunyu16.Shosu = False
        Me.karakamokunyu16.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu16.TabEnter = True
        Me.karakamokunyu16.TabIndex = 30
        Me.karakamokunyu16.Tag = "1"
        Me.karakamokunyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu16.Value = "0"
        Me.karakamokunyu16.zeroketa = 4
        '
        'karasekamokumei16
        '
        Me.karasekamokumei16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei16.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei16.Location = New System.Drawing.Point(44, 120)
        Me.karasekamokumei16.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei16.Name = "karasekamokumei16"
        Me.karasekamokumei16.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei16.TabIndex = 197
        Me.karasekamokumei16.Tag = "1"
        Me.karasekamokumei16.Text = "売上（収入）高"
        Me.karasekamokumei16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(141, 120)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 12)
        Me.Label84.TabIndex = 233
        Me.Label84.Text = "から"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu17
        '
        Me.karakamokunyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu17.Canma = False
        Me.karakamokunyu17.hyozero = False
        Me.karakamokunyu17.Location = New System.Drawing.Point(179, 120)
        Me.karakamokunyu17.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu17.Name = "karakamokunyu17"
        Me.karakamokunyu17.shoketa = 0
        Me.karakamokunyu17.Shosu = False
        Me.karakamokunyu17.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu17.TabEnter = True
        Me.karakamokunyu17.TabIndex = 32
        Me.karakamokunyu17.Tag = "1"
        Me.karakamokunyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu17.Value = "0"
        Me.karakamokunyu17.zeroketa = 4
        '
        'karasekamokumei17
        '
        Me.karasekamokumei17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei17.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei17.Location = New System.Drawing.Point(223, 120)
        Me.karasekamokumei17.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei17.Name = "karasekamokumei17"
        Me.karasekamokumei17.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei17.TabIndex = 198
        Me.karasekamokumei17.Tag = "1"
        Me.karasekamokumei17.Text = "売上（収入）高"
        Me.karasekamokumei17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(320, 120)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(38, 12)
        Me.Label85.TabIndex = 234
        Me.Label85.Text = "から"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu18
        '
        Me.karakamokunyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu18.Canma = False
        Me.karakamokunyu18.hyozero = False
        Me.karakamokunyu18.Location = New System.Drawing.Point(358, 120)
        Me.karakamokunyu18.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu18.Name = "karakamokunyu18"
        Me.karakamokunyu18.shoketa = 0
        Me.karakamokunyu18.Shosu = False
        Me.karakamokunyu18.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu18.TabEnter = True
        Me.karakamokunyu18.TabIndex = 34
        Me.karakamokunyu18.Tag = "1"
        Me.karakamokunyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu18.Value = "0"
        Me.karakamokunyu18.zeroketa = 4
        '
        'karasekamokumei18
        '
        Me.karasekamokumei18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei18.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei18.Location = New System.Drawing.Point(402, 120)
        Me.karasekamokumei18.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei18.Name = "karasekamokumei18"
        Me.karasekamokumei18.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei18.TabIndex = 199
        Me.karasekamokumei18.Tag = "1"
        Me.karasekamokumei18.Text = "売上（収入）高"
        Me.karasekamokumei18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(499, 120)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(38, 12)
        Me.Label86.TabIndex = 235
        Me.Label86.Text = "から"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu16
        '
        Me.madekamokunyu16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu16.Canma = False
        Me.madekamokunyu16.hyozero = False
        Me.madekamokunyu16.Location = New System.Drawing.Point(0, 132)
        Me.madekamokunyu16.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu16.Name = "madekamokunyu16"
        Me.madekamokunyu16.shoketa = 0
        Me.madekamokunyu16.Shosu = False
        Me.madekamokunyu16.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu16.TabEnter = True
        Me.madekamokunyu16.TabIndex = 31
        Me.madekamokunyu16.Tag = "2"
        Me.madekamokunyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu16.Value = "0"
        Me.madekamokunyu16.zeroketa = 4
        '
        'madesekamokumei16
        '
        Me.madesekamokumei16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei16.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei16.Location = New System.Drawing.Point(44, 132)
        Me.madesekamokumei16.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei16.Name = "madesekamokumei16"
        Me.madesekamokumei16.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei16.TabIndex = 200
        Me.madesekamokumei16.Tag = "2"
        Me.madesekamokumei16.Text = "売上（収入）高"
        Me.madesekamokumei16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(141, 132)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 12)
        Me.Label87.TabIndex = 236
        Me.Label87.Text = "まで"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu17
        '
        Me.madekamokunyu17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu17.Canma = False
        Me.madekamokunyu17.hyozero = False
        Me.madekamokunyu17.Location = New System.Drawing.Point(179, 132)
        Me.madekamokunyu17.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu17.Name = "madekamokunyu17"
        Me.madekamokunyu17.shoketa = 0
        Me.madekamokunyu17.Shosu = False
        Me.madekamokunyu17.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu17.TabEnter = True
        Me.madekamokunyu17.TabIndex = 33
        Me.madekamokunyu17.Tag = "2"
        Me.madekamokunyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu17.Value = "0"
        Me.madekamokunyu17.zeroketa = 4
        '
        'madesekamokumei17
        '
        Me.madesekamokumei17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei17.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei17.Location = New System.Drawing.Point(223, 132)
        Me.madesekamokumei17.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei17.Name = "madesekamokumei17"
        Me.madesekamokumei17.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei17.TabIndex = 201
        Me.madesekamokumei17.Tag = "2"
        Me.madesekamokumei17.Text = "売上（収入）高"
        Me.madesekamokumei17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(320, 132)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(38, 12)
        Me.Label88.TabIndex = 237
        Me.Label88.Text = "まで"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu18
        '
        Me.madekamokunyu18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu18.Canma = False
        Me.madekamokunyu18.hyozero = False
        Me.madekamokunyu18.Location = New System.Drawing.Point(358, 132)
        Me.madekamokunyu18.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu18.Name = "madekamokunyu18"
        Me.madekamokunyu18.shoketa = 0
        Me.madekamokunyu18.Shosu = False
        Me.madekamokunyu18.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu18.TabEnter = True
        Me.madekamokunyu18.TabIndex = 35
        Me.madekamokunyu18.Tag = "2"
        Me.madekamokunyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu18.Value = "0"
        Me.madekamokunyu18.zeroketa = 4
        '
        'madesekamokumei18
        '
        Me.madesekamokumei18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei18.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei18.Location = New System.Drawing.Point(402, 132)
        Me.madesekamokumei18.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei18.Name = "madesekamokumei18"
        Me.madesekamokumei18.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei18.TabIndex = 202
        Me.madesekamokumei18.Tag = "2"
        Me.madesekamokumei18.Text = "売上（収入）高"
        Me.madesekamokumei18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(499, 132)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(38, 12)
        Me.Label89.TabIndex = 238
        Me.Label89.Text = "まで"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu19
        '
        Me.karakamokunyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu19.Canma = False
        Me.karakamokunyu19.hyozero = False
        Me.karakamokunyu19.Location = New System.Drawing.Point(0, 144)
        Me.karakamokunyu19.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu19.Name = "karakamokunyu19"
        Me.karakamokunyu19.shoketa = 0
        Me.karakamokunyu19.Shosu = False
        Me.karakamokunyu19.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu19.TabEnter = True
        Me.karakamokunyu19.TabIndex = 36
        Me.karakamokunyu19.Tag = "1"
        Me.karakamokunyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu19.Value = "0"
        Me.karakamokunyu19.zeroketa = 4
        '
        'karasekamokumei19
        '
        Me.karasekamokumei19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei19.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei19.Location = New System.Drawing.Point(44, 144)
        Me.karasekamokumei19.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei19.Name = "karasekamokumei19"
        Me.karasekamokumei19.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei19.TabIndex = 203
        Me.karasekamokumei19.Tag = "1"
        Me.karasekamokumei19.Text = "売上（収入）高"
        Me.karasekamokumei19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(141, 144)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(38, 12)
        Me.Label90.TabIndex = 239
        Me.Label90.Text = "から"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu20
        '
        Me.karakamokunyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu20.Canma = False
        Me.karakamokunyu20.hyozero = False
        Me.karakamokunyu20.Location = New System.Drawing.Point(179, 144)
        Me.karakamokunyu20.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu20.Name = "karakamokunyu20"
        Me.karakamokunyu20.shoketa = 0
        Me.karakamokunyu20.Shosu = False
        Me.karakamokunyu20.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu20.TabEnter = True
        Me.karakamokunyu20.TabIndex = 38
        Me.karakamokunyu20.Tag = "1"
        Me.karakamokunyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu20.Value = "0"
        Me.karakamokunyu20.zeroketa = 4
        '
        'karasekamokumei20
        '
        Me.karasekamokumei20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei20.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei20.Location = New System.Drawing.Point(223, 144)
        Me.karasekamokumei20.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei20.Name = "karasekamokumei20"
        Me.karasekamokumei20.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei20.TabIndex = 204
        Me.karasekamokumei20.Tag = "1"
        Me.karasekamokumei20.Text = "売上（収入）高"
        Me.karasekamokumei20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(320, 144)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(38, 12)
        Me.Label91.TabIndex = 240
        Me.Label91.Text = "から"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu21
        '
        Me.karakamokunyu21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu21.Canma = False
        Me.karakamokunyu21.hyozero = False
        Me.karakamokunyu21.Location = New System.Drawing.Point(358, 144)
        Me.karakamokunyu21.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu21.Name = "karakamokunyu21"
        Me.karakamokunyu21.shoketa = 0
        Me.karakamokunyu21.Shosu = False
        Me.karakamokunyu21.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu21.TabEnter = True
        Me.karakamokunyu21.TabIndex = 40
        Me.karakamokunyu21.Tag = "1"
        Me.karakamokunyu21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu21.Value = "0"
        Me.karakamokunyu21.zeroketa = 4
        '
        'karasekamokumei21
        '
        Me.karasekamokumei21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei21.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei21.Location = New System.Drawing.Point(402, 144)
        Me.karasekamokumei21.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei21.Name = "karasekamokumei21"
        Me.karasekamokumei21.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei21.TabIndex = 205
        Me.karasekamokumei21.Tag = "1"
        Me.karasekamokumei21.Text = "売上（収入）高"
        Me.karasekamokumei21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(499, 144)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(38, 12)
        Me.Label92.TabIndex = 241
        Me.Label92.Text = "から"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu19
        '
        Me.madekamokunyu19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu19.Canma = False
        Me.madekamokunyu19.hyozero = False
        Me.madekamokunyu19.Location = New System.Drawing.Point(0, 156)
        Me.madekamokunyu19.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu19.Name = "madekamokunyu19"
        Me.madekamokunyu19.shoketa = 0
        Me.madekamokunyu19.Shosu = False
        Me.madekamokunyu19.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu19.TabEnter = True
        Me.madekamokunyu19.TabIndex = 37
        Me.madekamokunyu19.Tag = "2"
        Me.madekamokunyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu19.Value = "0"
        Me.madekamokunyu19.zeroketa = 4
        '
        'madesekamokumei19
        '
        Me.madesekamokumei19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei19.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei19.Location = New System.Drawing.Point(44, 156)
        Me.madesekamokumei19.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei19.Name = "madesekamokumei19"
        Me.madesekamokumei19.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei19.TabIndex = 206
        Me.madesekamokumei19.Tag = "2"
        Me.madesekamokumei19.Text = "売上（収入）高"
        Me.madesekamokumei19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(141, 156)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(38, 12)
        Me.Label93.TabIndex = 242
        Me.Label93.Text = "まで"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu20
        '
        Me.madekamokunyu20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu20.Canma = False
        Me.madekamokunyu20.hyozero = False
        Me.madekamokunyu20.Location = New System.Drawing.Point(179, 156)
        Me.madekamokunyu20.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu20.Name = "madekamokunyu20"
        Me.madekamokunyu20.shoketa = 0
        Me.madekamokunyu20.Shosu = False
        Me.madekamokunyu20.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu20.TabEnter = True
        Me.madekamokunyu20.TabIndex = 39
        Me.madekamokunyu20.Tag = "2"
        Me.madekamokunyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu20.Value = "0"
        Me.madekamokunyu20.zeroketa = 4
        '
        'madesekamokumei20
        '
        Me.madesekamokumei20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei20.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei20.Location = New System.Drawing.Point(223, 156)
        Me.madesekamokumei20.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei20.Name = "madesekamokumei20"
        Me.madesekamokumei20.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei20.TabIndex = 207
        Me.madesekamokumei20.Tag = "2"
        Me.madesekamokumei20.Text = "売上（収入）高"
        Me.madesekamokumei20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(320, 156)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(38, 12)
        Me.Label94.TabIndex = 243
        Me.Label94.Text = "まで"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu21
        '
        Me.madekamokunyu21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu21.Canma = False
        Me.madekamokunyu21.hyozero = False
        Me.madekamokunyu21.Location = New System.Drawing.Point(358, 156)
        Me.madekamokunyu21.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu21.Name = "madekamokunyu21"
        Me.madekamokunyu21.shoketa = 0
        Me.madekamokunyu21.Shosu = False
        Me.madekamokunyu21.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu21.TabEnter = True
        Me.madekamokunyu21.TabIndex = 41
        Me.madekamokunyu21.Tag = "2"
        Me.madekamokunyu21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu21.Value = "0"
        Me.madekamokunyu21.zeroketa = 4
        '
        'madesekamokumei21
        '
        Me.madesekamokumei21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei21.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei21.Location = New System.Drawing.Point(402, 156)
        Me.madesekamokumei21.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei21.Name = "madesekamokumei21"
        Me.madesekamokumei21.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei21.TabIndex = 208
        Me.madesekamokumei21.Tag = "2"
        Me.madesekamokumei21.Text = "売上（収入）高"
        Me.madesekamokumei21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(499, 156)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(38, 12)
        Me.Label95.TabIndex = 244
        Me.Label95.Text = "まで"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu22
        '
        Me.karakamokunyu22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu22.Canma = False
        Me.karakamokunyu22.hyozero = False
        Me.karakamokunyu22.Location = New System.Drawing.Point(0, 168)
        Me.karakamokunyu22.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu22.Name = "karakamokunyu22"
        Me.karakamokunyu22.shoketa = 0
        Me.karakamokunyu22.Shosu = False
        Me.karakamokunyu22.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu22.TabEnter = True
        Me.karakamokunyu22.TabIndex = 42
        Me.karakamokunyu22.Tag = "1"
        Me.karakamokunyu22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu22.Value = "0"
        Me.karakamokunyu22.zeroketa = 4
        '
        'karasekamokumei22
        '
        Me.karasekamokumei22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei22.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei22.Location = New System.Drawing.Point(44, 168)
        Me.karasekamokumei22.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei22.Name = "karasekamokumei22"
        Me.karasekamokumei22.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei22.TabIndex = 209
        Me.karasekamokumei22.Tag = "1"
        Me.karasekamokumei22.Text = "売上（収入）高"
        Me.karasekamokumei22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(141, 168)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 12)
        Me.Label96.TabIndex = 245
        Me.Label96.Text = "から"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu23
        '
        Me.karakamokunyu23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu23.Canma = False
        Me.karakamokunyu23.hyozero = False
        Me.karakamokunyu23.Location = New System.Drawing.Point(179, 168)
        Me.karakamokunyu23.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu23.Name = "karakamokunyu23"
        Me.karakamokunyu23.shoketa = 0
        Me.karakamokunyu23.Shosu = False
        Me.karakamokunyu23.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu23.TabEnter = True
        Me.karakamokunyu23.TabIndex = 44
        Me.karakamokunyu23.Tag = "1"
        Me.karakamokunyu23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu23.Value = "0"
        Me.karakamokunyu23.zeroketa = 4
        '
        'karasekamokumei23
        '
        Me.karasekamokumei23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei23.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei23.Location = New System.Drawing.Point(223, 168)
        Me.karasekamokumei23.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei23.Name = "karasekamokumei23"
        Me.karasekamokumei23.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei23.TabIndex = 210
        Me.karasekamokumei23.Tag = "1"
        Me.karasekamokumei23.Text = "売上（収入）高"
        Me.karasekamokumei23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(320, 168)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(38, 12)
        Me.Label97.TabIndex = 246
        Me.Label97.Text = "から"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu24
        '
        Me.karakamokunyu24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu24.Canma = False
        Me.karakamokunyu24.hyozero = False
        Me.karakamokunyu24.Location = New System.Drawing.Point(358, 168)
        Me.karakamokunyu24.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu24.Name = "karakamokunyu24"
        Me.karakamokunyu24.shoketa = 0
        Me.karakamokunyu24.Shosu = False
        Me.karakamokunyu24.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu24.TabEnter = True
        Me.karakamokunyu24.TabIndex = 46
        Me.karakamokunyu24.Tag = "1"
        Me.karakamokunyu24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu24.Value = "0"
        Me.karakamokunyu24.zeroketa = 4
        '
        'karasekamokumei24
        '
        Me.karasekamokumei24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei24.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei24.Location = New System.Drawing.Point(402, 168)
        Me.karasekamokumei24.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei24.Name = "karasekamokumei24"
        Me.karasekamokumei24.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei24.TabIndex = 211
        Me.karasekamokumei24.Tag = "1"
        Me.karasekamokumei24.Text = "売上（収入）高"
        Me.karasekamokumei24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(499, 168)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 12)
        Me.Label98.TabIndex = 247
        Me.Label98.Text = "から"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu22
        '
        Me.madekamokunyu22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu22.Canma = False
        Me.madekamokunyu22.hyozero = False
        Me.madekamokunyu22.Location = New System.Drawing.Point(0, 180)
        Me.madekamokunyu22.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu22.Name = "madekamokunyu22"
        Me.madekamokunyu22.shoketa = 0
        Me.madekamokunyu22.Shosu = False
        Me.madekamokunyu22.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu22.TabEnter = True
        Me.madekamokunyu22.TabIndex = 43
        Me.madekamokunyu22.Tag = "2"
        Me.madekamokunyu22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu22.Value = "0"
        Me.madekamokunyu22.zeroketa = 4
        '
        'madesekamokumei22
        '
        Me.madesekamokumei22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei22.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei22.Location = New System.Drawing.Point(44, 180)
        Me.madesekamokumei22.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei22.Name = "madesekamokumei22"
        Me.madesekamokumei22.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei22.TabIndex = 221
        Me.madesekamokumei22.Tag = "2"
        Me.madesekamokumei22.Text = "売上（収入）高"
        Me.madesekamokumei22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(141, 180)
        Me.Label108.Margin = New System.Windows.Forms.Padding(0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(38, 12)
        Me.Label108.TabIndex = 257
        Me.Label108.Text = "まで"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu23
        '
        Me.madekamokunyu23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu23.Canma = False
        Me.madekamokunyu23.hyozero = False
        Me.madekamokunyu23.Location = New System.Drawing.Point(179, 180)
        Me.madekamokunyu23.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu23.Name = "madekamokunyu23"
        Me.madekamokunyu23.shoketa = 0
        Me.madekamokunyu23.Shosu = False
        Me.madekamokunyu23.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu23.TabEnter = True
        Me.madekamokunyu23.TabIndex = 45
        Me.madekamokunyu23.Tag = "2"
        Me.madekamokunyu23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu23.Value = "0"
        Me.madekamokunyu23.zeroketa = 4
        '
        'madesekamokumei23
        '
        Me.madesekamokumei23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei23.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei23.Location = New System.Drawing.Point(223, 180)
        Me.madesekamokumei23.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei23.Name = "madesekamokumei23"
        Me.madesekamokumei23.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei23.TabIndex = 222
        Me.madesekamokumei23.Tag = "2"
        Me.madesekamokumei23.Text = "売上（収入）高"
        Me.madesekamokumei23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(320, 180)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(38, 12)
        Me.Label109.TabIndex = 258
        Me.Label109.Text = "まで"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu24
        '
        Me.madekamokunyu24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu24.Canma = False
        Me.madekamokunyu24.hyozero = False
        Me.madekamokunyu24.Location = New System.Drawing.Point(358, 180)
        Me.madekamokunyu24.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu24.Name = "madekamokunyu24"
        Me.madekamokunyu24.shoketa = 0
        Me.madekamokunyu24.Shosu = False
        Me.madekamokunyu24.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu24.TabEnter = True
        Me.madekamokunyu24.TabIndex = 47
        Me.madekamokunyu24.Tag = "2"
        Me.madekamokunyu24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu24.Value = "0"
        Me.madekamokunyu24.zeroketa = 4
        '
        'madesekamokumei24
        '
        Me.madesekamokumei24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei24.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei24.Location = New System.Drawing.Point(402, 180)
        Me.madesekamokumei24.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei24.Name = "madesekamokumei24"
        Me.madesekamokumei24.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei24.TabIndex = 223
        Me.madesekamokumei24.Tag = "2"
        Me.madesekamokumei24.Text = "売上（収入）高"
        Me.madesekamokumei24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(499, 180)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(38, 12)
        Me.Label110.TabIndex = 259
        Me.Label110.Text = "まで"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel3)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(89, 185)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 217)
        Me.Panel1.TabIndex = 127
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(45, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 15)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "Label6"
        '
        'frmgaikyoutukibetu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 443)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Name = "frmgaikyoutukibetu"
        Me.Text = "月別売上高の科目設定"
        Me.kamokuhyou.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
