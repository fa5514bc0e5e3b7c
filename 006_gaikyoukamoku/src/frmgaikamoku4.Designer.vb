Partial Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.karakamokunyu1 = New CsmCtl.textex()
        Me.lblkamoku1 = New System.Windows.Forms.Label()
        Me.karasekamokumei1 = New System.Windows.Forms.Label()
        Me.lblkamoku2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblkamoku3 = New System.Windows.Forms.Label()
        Me.karasekamokumei2 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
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
        Me.karakamokunyu2 = New CsmCtl.textex()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblupdn = New System.Windows.Forms.Label()
        Me.karakamokunyu3 = New CsmCtl.textex()
        Me.karasekamokumei3 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.madekamokunyu1 = New CsmCtl.textex()
        Me.madesekamokumei1 = New System.Windows.Forms.Label()
        Me.kamokuhyou = New System.Windows.Forms.Panel()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.lblkamo = New System.Windows.Forms.Label()
        Me.lblhyoudai = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.madekamokunyu2 = New CsmCtl.textex()
        Me.madesekamokumei2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.madekamokunyu3 = New CsmCtl.textex()
        Me.madesekamokumei3 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.karakamokunyu4 = New CsmCtl.textex()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.karasekamokumei4 = New System.Windows.Forms.Label()
        Me.karakamokunyu5 = New CsmCtl.textex()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.karasekamokumei5 = New System.Windows.Forms.Label()
        Me.karakamokunyu6 = New CsmCtl.textex()
        Me.karasekamokumei6 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.madekamokunyu4 = New CsmCtl.textex()
        Me.madesekamokumei4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.madekamokunyu5 = New CsmCtl.textex()
        Me.madesekamokumei6 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.karakamokunyu7 = New CsmCtl.textex()
        Me.karasekamokumei7 = New System.Windows.Forms.Label()
        Me.madesekamokumei5 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.madekamokunyu6 = New CsmCtl.textex()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.karakamokunyu8 = New CsmCtl.textex()
        Me.karasekamokumei8 = New System.Windows.Forms.Label()
        Me.karasekamokumei9 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.karakamokunyu9 = New CsmCtl.textex()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.madesekamokumei7 = New System.Windows.Forms.Label()
        Me.madekamokunyu7 = New CsmCtl.textex()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.madekamokunyu8 = New CsmCtl.textex()
        Me.madesekamokumei8 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.madekamokunyu9 = New CsmCtl.textex()
        Me.madesekamokumei9 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.karakamokunyu10 = New CsmCtl.textex()
        Me.karasekamokumei10 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.karakamokunyu11 = New CsmCtl.textex()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.karasekamokumei11 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.karakamokunyu12 = New CsmCtl.textex()
        Me.karasekamokumei12 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.madekamokunyu10 = New CsmCtl.textex()
        Me.madesekamokumei10 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.madekamokunyu11 = New CsmCtl.textex()
        Me.madesekamokumei11 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.madekamokunyu12 = New CsmCtl.textex()
        Me.madesekamokumei12 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.karakamokunyu13 = New CsmCtl.textex()
        Me.karasekamokumei13 = New System.Windows.Forms.Label()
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
        Me.karakamokunyu25 = New CsmCtl.textex()
        Me.karasekamokumei25 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.karakamokunyu26 = New CsmCtl.textex()
        Me.karasekamokumei26 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.karakamokunyu27 = New CsmCtl.textex()
        Me.karasekamokumei27 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.madekamokunyu25 = New CsmCtl.textex()
        Me.madesekamokumei25 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.madekamokunyu26 = New CsmCtl.textex()
        Me.madesekamokumei26 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.madekamokunyu27 = New CsmCtl.textex()
        Me.madesekamokumei27 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.kamokuhyou.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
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
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(320, 0)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 12)
        Me.Label24.TabIndex = 143
        Me.Label24.Text = "から"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(91, 13)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 158)
        Me.kamokuhyou.TabIndex = 140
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
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
