Partial Class frmhendou2
    Inherits System.Windows.Forms.Form


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.hendounyu25 = New CsmCtl.textex()
        Me.hendounyu26 = New CsmCtl.textex()
        Me.hendounyu27 = New CsmCtl.textex()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hendounyu24 = New CsmCtl.textex()
        Me.hendounyu28 = New CsmCtl.textex()
        Me.hendounyu29 = New CsmCtl.textex()
        Me.hendounyu32 = New CsmCtl.textex()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.hendounyu14 = New CsmCtl.textex()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.hendounyu15 = New CsmCtl.textex()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.hendounyu16 = New CsmCtl.textex()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.hendounyu23 = New CsmCtl.textex()
        Me.hendounyu17 = New CsmCtl.textex()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.hendounyu22 = New CsmCtl.textex()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.hendounyu19 = New CsmCtl.textex()
        Me.hendounyu18 = New CsmCtl.textex()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.hendounyu33 = New CsmCtl.textex()
        Me.hendounyu34 = New CsmCtl.textex()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hendounyu13 = New CsmCtl.textex()
        Me.hendounyu35 = New CsmCtl.textex()
        Me.CsmDocument1 = New CsmCtl.CsmDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hendounyu36 = New CsmCtl.textex()
        Me.hendounyu37 = New CsmCtl.textex()
        Me.hendounyu38 = New CsmCtl.textex()
        Me.hendounyu39 = New CsmCtl.textex()
        Me.hendounyu42 = New CsmCtl.textex()
        Me.hendounyu43 = New CsmCtl.textex()
        Me.hendounyu44 = New CsmCtl.textex()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.hendounyu10 = New CsmCtl.textex()
        Me.hendounyu20 = New CsmCtl.textex()
        Me.hendounyu30 = New CsmCtl.textex()
        Me.hendounyu40 = New CsmCtl.textex()
        Me.hendounyu50 = New CsmCtl.textex()
        Me.hendounyu45 = New CsmCtl.textex()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.hendounyu1 = New CsmCtl.textex()
        Me.hendounyu11 = New CsmCtl.textex()
        Me.hendounyu21 = New CsmCtl.textex()
        Me.hendounyu31 = New CsmCtl.textex()
        Me.hendounyu41 = New CsmCtl.textex()
        Me.hendounyu46 = New CsmCtl.textex()
        Me.hendounyu47 = New CsmCtl.textex()
        Me.hendounyu48 = New CsmCtl.textex()
        Me.hendounyu49 = New CsmCtl.textex()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.hendounyu2 = New CsmCtl.textex()
        Me.hendounyu3 = New CsmCtl.textex()
        Me.hendounyu4 = New CsmCtl.textex()
        Me.hendounyu5 = New CsmCtl.textex()
        Me.hendounyu6 = New CsmCtl.textex()
        Me.hendounyu7 = New CsmCtl.textex()
        Me.hendounyu8 = New CsmCtl.textex()
        Me.hendounyu9 = New CsmCtl.textex()
        Me.hendounyu12 = New CsmCtl.textex()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        'Label11
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(146, 23)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "新株の発行"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu25
        Me.hendounyu25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu25.Canma = True
        Me.hendounyu25.hyozero = False
        Me.hendounyu25.Location = New System.Drawing.Point(404, 69)
        Me.hendounyu25.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu25.Name = "hendounyu25"
        Me.hendounyu25.shoketa = 0
        Me.hendounyu25.Shosu = False
        Me.hendounyu25.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu25.TabEnter = True
        Me.hendounyu25.TabIndex = 72
        Me.hendounyu25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu25.Value = "0"
        Me.hendounyu25.zeroketa = 4
        'hendounyu26
        Me.hendounyu26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu26.Canma = True
        Me.hendounyu26.hyozero = False
        Me.hendounyu26.Location = New System.Drawing.Point(404, 92)
        Me.hendounyu26.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu26.Name = "hendounyu26"
        Me.hendounyu26.shoketa = 0
        Me.hendounyu26.Shosu = False
        Me.hendounyu26.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu26.TabEnter = True
        Me.hendounyu26.TabIndex = 73
        Me.hendounyu26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu26.Value = "0"
        Me.hendounyu26.zeroketa = 4
        'hendounyu27
        Me.hendounyu27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu27.Canma = True
        Me.hendounyu27.hyozero = False
        Me.hendounyu27.Location = New System.Drawing.Point(404, 115)
        Me.hendounyu27.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu27.Name = "hendounyu27"
        Me.hendounyu27.shoketa = 0
        Me.hendounyu27.Shosu = False
        Me.hendounyu27.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu27.TabEnter = True
        Me.hendounyu27.TabIndex = 74
        Me.hendounyu27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu27.Value = "0"
        Me.hendounyu27.zeroketa = 4
        'Label5
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(238, 99)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 23)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "繰越利益剰余金"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu24
        Me.hendounyu24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu24.Canma = True
        Me.hendounyu24.hyozero = False
        Me.hendounyu24.Location = New System.Drawing.Point(404, 46)
        Me.hendounyu24.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu24.Name = "hendounyu24"
        Me.hendounyu24.shoketa = 0
        Me.hendounyu24.Shosu = False
        Me.hendounyu24.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu24.TabEnter = True
        Me.hendounyu24.TabIndex = 71
        Me.hendounyu24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu24.Value = "0"
        Me.hendounyu24.zeroketa = 4
        'hendounyu28
        Me.hendounyu28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu28.Canma = True
        Me.hendounyu28.hyozero = False
        Me.hendounyu28.Location = New System.Drawing.Point(404, 138)
        Me.hendounyu28.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu28.Name = "hendounyu28"
        Me.hendounyu28.shoketa = 0
        Me.hendounyu28.Shosu = False
        Me.hendounyu28.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu28.TabEnter = True
        Me.hendounyu28.TabIndex = 75
        Me.hendounyu28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu28.Value = "0"
        Me.hendounyu28.zeroketa = 4
        'hendounyu29
        Me.hendounyu29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu29.Canma = True
        Me.hendounyu29.hyozero = False
        Me.hendounyu29.Location = New System.Drawing.Point(404, 161)
        Me.hendounyu29.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu29.Name = "hendounyu29"
        Me.hendounyu29.shoketa = 0
        Me.hendounyu29.Shosu = False
        Me.hendounyu29.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu29.TabEnter = True
        Me.hendounyu29.TabIndex = 76
        Me.hendounyu29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu29.Value = "0"
        Me.hendounyu29.zeroketa = 4
        'hendounyu32
        Me.hendounyu32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu32.Canma = True
        Me.hendounyu32.hyozero = False
        Me.hendounyu32.Location = New System.Drawing.Point(533, 0)
        Me.hendounyu32.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu32.Name = "hendounyu32"
        Me.hendounyu32.shoketa = 0
        Me.hendounyu32.Shosu = False
        Me.hendounyu32.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu32.TabEnter = True
        Me.hendounyu32.TabIndex = 77
        Me.hendounyu32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu32.Value = "0"
        Me.hendounyu32.zeroketa = 4
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(239, 73)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(257, 23)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "株主資本"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu14
        Me.hendounyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu14.Canma = True
        Me.hendounyu14.hyozero = False
        Me.hendounyu14.Location = New System.Drawing.Point(275, 46)
        Me.hendounyu14.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu14.Name = "hendounyu14"
        Me.hendounyu14.shoketa = 0
        Me.hendounyu14.Shosu = False
        Me.hendounyu14.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu14.TabEnter = True
        Me.hendounyu14.TabIndex = 63
        Me.hendounyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu14.Value = "0"
        Me.hendounyu14.zeroketa = 4
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(498, 73)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(129, 23)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "評価・換算差額等"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu15
        Me.hendounyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu15.Canma = True
        Me.hendounyu15.hyozero = False
        Me.hendounyu15.Location = New System.Drawing.Point(275, 69)
        Me.hendounyu15.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu15.Name = "hendounyu15"
        Me.hendounyu15.shoketa = 0
        Me.hendounyu15.Shosu = False
        Me.hendounyu15.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu15.TabEnter = True
        Me.hendounyu15.TabIndex = 64
        Me.hendounyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu15.Value = "0"
        Me.hendounyu15.zeroketa = 4
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(367, 99)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "自己株式"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu16
        Me.hendounyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu16.Canma = True
        Me.hendounyu16.hyozero = False
        Me.hendounyu16.Location = New System.Drawing.Point(275, 92)
        Me.hendounyu16.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu16.Name = "hendounyu16"
        Me.hendounyu16.shoketa = 0
        Me.hendounyu16.Shosu = False
        Me.hendounyu16.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu16.TabEnter = True
        Me.hendounyu16.TabIndex = 65
        Me.hendounyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu16.Value = "0"
        Me.hendounyu16.zeroketa = 4
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(498, 99)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 23)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "有価証券評価差額"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu23
        Me.hendounyu23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu23.Canma = True
        Me.hendounyu23.hyozero = False
        Me.hendounyu23.Location = New System.Drawing.Point(404, 23)
        Me.hendounyu23.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu23.Name = "hendounyu23"
        Me.hendounyu23.shoketa = 0
        Me.hendounyu23.Shosu = False
        Me.hendounyu23.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu23.TabEnter = True
        Me.hendounyu23.TabIndex = 70
        Me.hendounyu23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu23.Value = "0"
        Me.hendounyu23.zeroketa = 4
        'hendounyu17
        Me.hendounyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu17.Canma = True
        Me.hendounyu17.hyozero = False
        Me.hendounyu17.Location = New System.Drawing.Point(275, 115)
        Me.hendounyu17.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu17.Name = "hendounyu17"
        Me.hendounyu17.shoketa = 0
        Me.hendounyu17.Shosu = False
        Me.hendounyu17.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu17.TabEnter = True
        Me.hendounyu17.TabIndex = 66
        Me.hendounyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu17.Value = "0"
        Me.hendounyu17.zeroketa = 4
        'Check1
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(44, 23)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(48, 16)
        Me.Check1.TabIndex = 55
        Me.Check1.Text = "電子"
        Me.Check1.UseVisualStyleBackColor = True
        'hendounyu22
        Me.hendounyu22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu22.Canma = True
        Me.hendounyu22.hyozero = False
        Me.hendounyu22.Location = New System.Drawing.Point(404, 0)
        Me.hendounyu22.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu22.Name = "hendounyu22"
        Me.hendounyu22.shoketa = 0
        Me.hendounyu22.Shosu = False
        Me.hendounyu22.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu22.TabEnter = True
        Me.hendounyu22.TabIndex = 69
        Me.hendounyu22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu22.Value = "0"
        Me.hendounyu22.zeroketa = 4
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(608, 380)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 32)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "前へ"
        Me.Button3.UseVisualStyleBackColor = False
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(754, 76)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 46)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "純資産合計"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu19
        Me.hendounyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu19.Canma = True
        Me.hendounyu19.hyozero = False
        Me.hendounyu19.Location = New System.Drawing.Point(275, 161)
        Me.hendounyu19.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu19.Name = "hendounyu19"
        Me.hendounyu19.shoketa = 0
        Me.hendounyu19.Shosu = False
        Me.hendounyu19.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu19.TabEnter = True
        Me.hendounyu19.TabIndex = 68
        Me.hendounyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu19.Value = "0"
        Me.hendounyu19.zeroketa = 4
        'hendounyu18
        Me.hendounyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu18.Canma = True
        Me.hendounyu18.hyozero = False
        Me.hendounyu18.Location = New System.Drawing.Point(275, 138)
        Me.hendounyu18.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu18.Name = "hendounyu18"
        Me.hendounyu18.shoketa = 0
        Me.hendounyu18.Shosu = False
        Me.hendounyu18.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu18.TabEnter = True
        Me.hendounyu18.TabIndex = 67
        Me.hendounyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu18.Value = "0"
        Me.hendounyu18.zeroketa = 4
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(627, 76)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 46)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "新株予約権"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(441, 380)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 32)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "終了"
        Me.Button2.UseVisualStyleBackColor = False
        'hendounyu33
        Me.hendounyu33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu33.Canma = True
        Me.hendounyu33.hyozero = False
        Me.hendounyu33.Location = New System.Drawing.Point(533, 23)
        Me.hendounyu33.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu33.Name = "hendounyu33"
        Me.hendounyu33.shoketa = 0
        Me.hendounyu33.Shosu = False
        Me.hendounyu33.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu33.TabEnter = True
        Me.hendounyu33.TabIndex = 78
        Me.hendounyu33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu33.Value = "0"
        Me.hendounyu33.zeroketa = 4
        'hendounyu34
        Me.hendounyu34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu34.Canma = True
        Me.hendounyu34.hyozero = False
        Me.hendounyu34.Location = New System.Drawing.Point(533, 46)
        Me.hendounyu34.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu34.Name = "hendounyu34"
        Me.hendounyu34.shoketa = 0
        Me.hendounyu34.Shosu = False
        Me.hendounyu34.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu34.TabEnter = True
        Me.hendounyu34.TabIndex = 79
        Me.hendounyu34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu34.Value = "0"
        Me.hendounyu34.zeroketa = 4
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(54, 73)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 46)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "項目"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu13
        Me.hendounyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu13.Canma = True
        Me.hendounyu13.hyozero = False
        Me.hendounyu13.Location = New System.Drawing.Point(275, 23)
        Me.hendounyu13.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu13.Name = "hendounyu13"
        Me.hendounyu13.shoketa = 0
        Me.hendounyu13.Shosu = False
        Me.hendounyu13.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu13.TabEnter = True
        Me.hendounyu13.TabIndex = 62
        Me.hendounyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu13.Value = "0"
        Me.hendounyu13.zeroketa = 4
        'hendounyu35
        Me.hendounyu35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu35.Canma = True
        Me.hendounyu35.hyozero = False
        Me.hendounyu35.Location = New System.Drawing.Point(533, 69)
        Me.hendounyu35.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu35.Name = "hendounyu35"
        Me.hendounyu35.shoketa = 0
        Me.hendounyu35.Shosu = False
        Me.hendounyu35.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu35.TabEnter = True
        Me.hendounyu35.TabIndex = 80
        Me.hendounyu35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu35.Value = "0"
        Me.hendounyu35.zeroketa = 4
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(257, 380)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 32)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "印刷"
        Me.Button1.UseVisualStyleBackColor = False
        'hendounyu36
        Me.hendounyu36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu36.Canma = True
        Me.hendounyu36.hyozero = False
        Me.hendounyu36.Location = New System.Drawing.Point(533, 92)
        Me.hendounyu36.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu36.Name = "hendounyu36"
        Me.hendounyu36.shoketa = 0
        Me.hendounyu36.Shosu = False
        Me.hendounyu36.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu36.TabEnter = True
        Me.hendounyu36.TabIndex = 81
        Me.hendounyu36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu36.Value = "0"
        Me.hendounyu36.zeroketa = 4
        'hendounyu37
        Me.hendounyu37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu37.Canma = True
        Me.hendounyu37.hyozero = False
        Me.hendounyu37.Location = New System.Drawing.Point(533, 115)
        Me.hendounyu37.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu37.Name = "hendounyu37"
        Me.hendounyu37.shoketa = 0
        Me.hendounyu37.Shosu = False
        Me.hendounyu37.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu37.TabEnter = True
        Me.hendounyu37.TabIndex = 82
        Me.hendounyu37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu37.Value = "0"
        Me.hendounyu37.zeroketa = 4
        'hendounyu38
        Me.hendounyu38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu38.Canma = True
        Me.hendounyu38.hyozero = False
        Me.hendounyu38.Location = New System.Drawing.Point(533, 138)
        Me.hendounyu38.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu38.Name = "hendounyu38"
        Me.hendounyu38.shoketa = 0
        Me.hendounyu38.Shosu = False
        Me.hendounyu38.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu38.TabEnter = True
        Me.hendounyu38.TabIndex = 83
        Me.hendounyu38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu38.Value = "0"
        Me.hendounyu38.zeroketa = 4
        'hendounyu39
        Me.hendounyu39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu39.Canma = True
        Me.hendounyu39.hyozero = False
        Me.hendounyu39.Location = New System.Drawing.Point(533, 161)
        Me.hendounyu39.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu39.Name = "hendounyu39"
        Me.hendounyu39.shoketa = 0
        Me.hendounyu39.Shosu = False
        Me.hendounyu39.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu39.TabEnter = True
        Me.hendounyu39.TabIndex = 84
        Me.hendounyu39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu39.Value = "0"
        Me.hendounyu39.zeroketa = 4
        'hendounyu42
        Me.hendounyu42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu42.Canma = True
        Me.hendounyu42.hyozero = False
        Me.hendounyu42.Location = New System.Drawing.Point(662, 0)
        Me.hendounyu42.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu42.Name = "hendounyu42"
        Me.hendounyu42.shoketa = 0
        Me.hendounyu42.Shosu = False
        Me.hendounyu42.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu42.TabEnter = True
        Me.hendounyu42.TabIndex = 85
        Me.hendounyu42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu42.Value = "0"
        Me.hendounyu42.zeroketa = 4
        'hendounyu43
        Me.hendounyu43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu43.Canma = True
        Me.hendounyu43.hyozero = False
        Me.hendounyu43.Location = New System.Drawing.Point(662, 23)
        Me.hendounyu43.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu43.Name = "hendounyu43"
        Me.hendounyu43.shoketa = 0
        Me.hendounyu43.Shosu = False
        Me.hendounyu43.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu43.TabEnter = True
        Me.hendounyu43.TabIndex = 86
        Me.hendounyu43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu43.Value = "0"
        Me.hendounyu43.zeroketa = 4
        'hendounyu44
        Me.hendounyu44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu44.Canma = True
        Me.hendounyu44.hyozero = False
        Me.hendounyu44.Location = New System.Drawing.Point(662, 46)
        Me.hendounyu44.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu44.Name = "hendounyu44"
        Me.hendounyu44.shoketa = 0
        Me.hendounyu44.Shosu = False
        Me.hendounyu44.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu44.TabEnter = True
        Me.hendounyu44.TabIndex = 87
        Me.hendounyu44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu44.Value = "0"
        Me.hendounyu44.zeroketa = 4
        'FlowLayoutPanel4
        Me.FlowLayoutPanel4.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel4.Controls.Add(Me.hendounyu10)
        Me.FlowLayoutPanel4.Controls.Add(Me.hendounyu20)
        Me.FlowLayoutPanel4.Controls.Add(Me.hendounyu30)
        Me.FlowLayoutPanel4.Controls.Add(Me.hendounyu40)
        Me.FlowLayoutPanel4.Controls.Add(Me.hendounyu50)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(56, 338)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(840, 25)
        Me.FlowLayoutPanel4.TabIndex = 48
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(182, 23)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "当期末残高"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu10
        Me.hendounyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu10.Canma = True
        Me.hendounyu10.hyozero = False
        Me.hendounyu10.Location = New System.Drawing.Point(182, 0)
        Me.hendounyu10.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu10.Name = "hendounyu10"
        Me.hendounyu10.shoketa = 0
        Me.hendounyu10.Shosu = False
        Me.hendounyu10.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu10.TabEnter = True
        Me.hendounyu10.TabIndex = 47
        Me.hendounyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu10.Value = "0"
        Me.hendounyu10.zeroketa = 4
        'hendounyu20
        Me.hendounyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu20.Canma = True
        Me.hendounyu20.hyozero = False
        Me.hendounyu20.Location = New System.Drawing.Point(311, 0)
        Me.hendounyu20.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu20.Name = "hendounyu20"
        Me.hendounyu20.shoketa = 0
        Me.hendounyu20.Shosu = False
        Me.hendounyu20.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu20.TabEnter = True
        Me.hendounyu20.TabIndex = 48
        Me.hendounyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu20.Value = "0"
        Me.hendounyu20.zeroketa = 4
        'hendounyu30
        Me.hendounyu30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu30.Canma = True
        Me.hendounyu30.hyozero = False
        Me.hendounyu30.Location = New System.Drawing.Point(440, 0)
        Me.hendounyu30.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu30.Name = "hendounyu30"
        Me.hendounyu30.shoketa = 0
        Me.hendounyu30.Shosu = False
        Me.hendounyu30.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu30.TabEnter = True
        Me.hendounyu30.TabIndex = 49
        Me.hendounyu30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu30.Value = "0"
        Me.hendounyu30.zeroketa = 4
        'hendounyu40
        Me.hendounyu40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu40.Canma = True
        Me.hendounyu40.hyozero = False
        Me.hendounyu40.Location = New System.Drawing.Point(569, 0)
        Me.hendounyu40.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu40.Name = "hendounyu40"
        Me.hendounyu40.shoketa = 0
        Me.hendounyu40.Shosu = False
        Me.hendounyu40.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu40.TabEnter = True
        Me.hendounyu40.TabIndex = 50
        Me.hendounyu40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu40.Value = "0"
        Me.hendounyu40.zeroketa = 4
        'hendounyu50
        Me.hendounyu50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu50.Canma = True
        Me.hendounyu50.hyozero = False
        Me.hendounyu50.Location = New System.Drawing.Point(698, 0)
        Me.hendounyu50.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu50.Name = "hendounyu50"
        Me.hendounyu50.shoketa = 0
        Me.hendounyu50.Shosu = False
        Me.hendounyu50.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu50.TabEnter = True
        Me.hendounyu50.TabIndex = 51
        Me.hendounyu50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu50.Value = "0"
        Me.hendounyu50.zeroketa = 4
        'hendounyu45
        Me.hendounyu45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu45.Canma = True
        Me.hendounyu45.hyozero = False
        Me.hendounyu45.Location = New System.Drawing.Point(662, 69)
        Me.hendounyu45.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu45.Name = "hendounyu45"
        Me.hendounyu45.shoketa = 0
        Me.hendounyu45.Shosu = False
        Me.hendounyu45.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu45.TabEnter = True
        Me.hendounyu45.TabIndex = 88
        Me.hendounyu45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu45.Value = "0"
        Me.hendounyu45.zeroketa = 4
        'FlowLayoutPanel2
        Me.FlowLayoutPanel2.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel2.Controls.Add(Me.hendounyu1)
        Me.FlowLayoutPanel2.Controls.Add(Me.hendounyu11)
        Me.FlowLayoutPanel2.Controls.Add(Me.hendounyu21)
        Me.FlowLayoutPanel2.Controls.Add(Me.hendounyu31)
        Me.FlowLayoutPanel2.Controls.Add(Me.hendounyu41)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(56, 122)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(840, 25)
        Me.FlowLayoutPanel2.TabIndex = 46
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 23)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "前期末残高"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu1
        Me.hendounyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu1.Canma = True
        Me.hendounyu1.hyozero = False
        Me.hendounyu1.Location = New System.Drawing.Point(182, 0)
        Me.hendounyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu1.Name = "hendounyu1"
        Me.hendounyu1.shoketa = 0
        Me.hendounyu1.Shosu = False
        Me.hendounyu1.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu1.TabEnter = True
        Me.hendounyu1.TabIndex = 47
        Me.hendounyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu1.Value = "0"
        Me.hendounyu1.zeroketa = 4
        'hendounyu11
        Me.hendounyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu11.Canma = True
        Me.hendounyu11.hyozero = False
        Me.hendounyu11.Location = New System.Drawing.Point(311, 0)
        Me.hendounyu11.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu11.Name = "hendounyu11"
        Me.hendounyu11.shoketa = 0
        Me.hendounyu11.Shosu = False
        Me.hendounyu11.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu11.TabEnter = True
        Me.hendounyu11.TabIndex = 48
        Me.hendounyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu11.Value = "0"
        Me.hendounyu11.zeroketa = 4
        'hendounyu21
        Me.hendounyu21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu21.Canma = True
        Me.hendounyu21.hyozero = False
        Me.hendounyu21.Location = New System.Drawing.Point(440, 0)
        Me.hendounyu21.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu21.Name = "hendounyu21"
        Me.hendounyu21.shoketa = 0
        Me.hendounyu21.Shosu = False
        Me.hendounyu21.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu21.TabEnter = True
        Me.hendounyu21.TabIndex = 49
        Me.hendounyu21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu21.Value = "0"
        Me.hendounyu21.zeroketa = 4
        'hendounyu31
        Me.hendounyu31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu31.Canma = True
        Me.hendounyu31.hyozero = False
        Me.hendounyu31.Location = New System.Drawing.Point(569, 0)
        Me.hendounyu31.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu31.Name = "hendounyu31"
        Me.hendounyu31.shoketa = 0
        Me.hendounyu31.Shosu = False
        Me.hendounyu31.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu31.TabEnter = True
        Me.hendounyu31.TabIndex = 50
        Me.hendounyu31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu31.Value = "0"
        Me.hendounyu31.zeroketa = 4
        'hendounyu41
        Me.hendounyu41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu41.Canma = True
        Me.hendounyu41.hyozero = False
        Me.hendounyu41.Location = New System.Drawing.Point(698, 0)
        Me.hendounyu41.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu41.Name = "hendounyu41"
        Me.hendounyu41.shoketa = 0
        Me.hendounyu41.Shosu = False
        Me.hendounyu41.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu41.TabEnter = True
        Me.hendounyu41.TabIndex = 51
        Me.hendounyu41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu41.Value = "0"
        Me.hendounyu41.zeroketa = 4
        'hendounyu46
        Me.hendounyu46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu46.Canma = True
        Me.hendounyu46.hyozero = False
        Me.hendounyu46.Location = New System.Drawing.Point(662, 92)
        Me.hendounyu46.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu46.Name = "hendounyu46"
        Me.hendounyu46.shoketa = 0
        Me.hendounyu46.Shosu = False
        Me.hendounyu46.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu46.TabEnter = True
        Me.hendounyu46.TabIndex = 89
        Me.hendounyu46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu46.Value = "0"
        Me.hendounyu46.zeroketa = 4
        'hendounyu47
        Me.hendounyu47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu47.Canma = True
        Me.hendounyu47.hyozero = False
        Me.hendounyu47.Location = New System.Drawing.Point(662, 115)
        Me.hendounyu47.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu47.Name = "hendounyu47"
        Me.hendounyu47.shoketa = 0
        Me.hendounyu47.Shosu = False
        Me.hendounyu47.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu47.TabEnter = True
        Me.hendounyu47.TabIndex = 90
        Me.hendounyu47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu47.Value = "0"
        Me.hendounyu47.zeroketa = 4
        'hendounyu48
        Me.hendounyu48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu48.Canma = True
        Me.hendounyu48.hyozero = False
        Me.hendounyu48.Location = New System.Drawing.Point(662, 138)
        Me.hendounyu48.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu48.Name = "hendounyu48"
        Me.hendounyu48.shoketa = 0
        Me.hendounyu48.Shosu = False
        Me.hendounyu48.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu48.TabEnter = True
        Me.hendounyu48.TabIndex = 91
        Me.hendounyu48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu48.Value = "0"
        Me.hendounyu48.zeroketa = 4
        'hendounyu49
        Me.hendounyu49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hendounyu49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu49.Canma = True
        Me.hendounyu49.hyozero = False
        Me.hendounyu49.Location = New System.Drawing.Point(662, 161)
        Me.hendounyu49.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu49.Name = "hendounyu49"
        Me.hendounyu49.shoketa = 0
        Me.hendounyu49.Shosu = False
        Me.hendounyu49.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu49.TabEnter = True
        Me.hendounyu49.TabIndex = 92
        Me.hendounyu49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu49.Value = "0"
        Me.hendounyu49.zeroketa = 4
        'Label12
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(0, 23)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(146, 23)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "剰余金の配当"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label13
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(0, 46)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(146, 23)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "利益準備金の積立"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(0, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(146, 23)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "当期純利益"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label15
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(0, 92)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(146, 23)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "自己株式の取得"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(0, 115)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(146, 23)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "自己株式の処分"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(0, 138)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(146, 23)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "その他の株主資本の変動額"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel1
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Check1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel4)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel3)
        Me.Panel1.Location = New System.Drawing.Point(20, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(918, 426)
        Me.Panel1.TabIndex = 2
        'Label6
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(56, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 187)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "当期変動額"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(173, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "株主資本等変動計算書-2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'FlowLayoutPanel3
        Me.FlowLayoutPanel3.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label14)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu2)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu3)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu4)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu5)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu6)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu7)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu8)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu9)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu12)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu13)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu14)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu15)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu16)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu17)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu18)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu19)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu22)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu23)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu24)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu25)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu26)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu27)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu28)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu29)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu32)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu33)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu34)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu35)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu36)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu37)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu38)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu39)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu42)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu43)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu44)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu45)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu46)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu47)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu48)
        Me.FlowLayoutPanel3.Controls.Add(Me.hendounyu49)
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(92, 148)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(810, 187)
        Me.FlowLayoutPanel3.TabIndex = 47
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(0, 161)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(146, 23)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "株主資本以外の変動額"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'hendounyu2
        Me.hendounyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu2.Canma = True
        Me.hendounyu2.hyozero = False
        Me.hendounyu2.Location = New System.Drawing.Point(146, 0)
        Me.hendounyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu2.Name = "hendounyu2"
        Me.hendounyu2.shoketa = 0
        Me.hendounyu2.Shosu = False
        Me.hendounyu2.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu2.TabEnter = True
        Me.hendounyu2.TabIndex = 53
        Me.hendounyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu2.Value = "0"
        Me.hendounyu2.zeroketa = 4
        'hendounyu3
        Me.hendounyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu3.Canma = True
        Me.hendounyu3.hyozero = False
        Me.hendounyu3.Location = New System.Drawing.Point(146, 23)
        Me.hendounyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu3.Name = "hendounyu3"
        Me.hendounyu3.shoketa = 0
        Me.hendounyu3.Shosu = False
        Me.hendounyu3.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu3.TabEnter = True
        Me.hendounyu3.TabIndex = 54
        Me.hendounyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu3.Value = "0"
        Me.hendounyu3.zeroketa = 4
        'hendounyu4
        Me.hendounyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu4.Canma = True
        Me.hendounyu4.hyozero = False
        Me.hendounyu4.Location = New System.Drawing.Point(146, 46)
        Me.hendounyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu4.Name = "hendounyu4"
        Me.hendounyu4.shoketa = 0
        Me.hendounyu4.Shosu = False
        Me.hendounyu4.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu4.TabEnter = True
        Me.hendounyu4.TabIndex = 55
        Me.hendounyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu4.Value = "0"
        Me.hendounyu4.zeroketa = 4
        'hendounyu5
        Me.hendounyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu5.Canma = True
        Me.hendounyu5.hyozero = False
        Me.hendounyu5.Location = New System.Drawing.Point(146, 69)
        Me.hendounyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu5.Name = "hendounyu5"
        Me.hendounyu5.shoketa = 0
        Me.hendounyu5.Shosu = False
        Me.hendounyu5.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu5.TabEnter = True
        Me.hendounyu5.TabIndex = 56
        Me.hendounyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu5.Value = "0"
        Me.hendounyu5.zeroketa = 4
        'hendounyu6
        Me.hendounyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu6.Canma = True
        Me.hendounyu6.hyozero = False
        Me.hendounyu6.Location = New System.Drawing.Point(146, 92)
        Me.hendounyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu6.Name = "hendounyu6"
        Me.hendounyu6.shoketa = 0
        Me.hendounyu6.Shosu = False
        Me.hendounyu6.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu6.TabEnter = True
        Me.hendounyu6.TabIndex = 57
        Me.hendounyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu6.Value = "0"
        Me.hendounyu6.zeroketa = 4
        'hendounyu7
        Me.hendounyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu7.Canma = True
        Me.hendounyu7.hyozero = False
        Me.hendounyu7.Location = New System.Drawing.Point(146, 115)
        Me.hendounyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu7.Name = "hendounyu7"
        Me.hendounyu7.shoketa = 0
        Me.hendounyu7.Shosu = False
        Me.hendounyu7.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu7.TabEnter = True
        Me.hendounyu7.TabIndex = 58
        Me.hendounyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu7.Value = "0"
        Me.hendounyu7.zeroketa = 4
        'hendounyu8
        Me.hendounyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu8.Canma = True
        Me.hendounyu8.hyozero = False
        Me.hendounyu8.Location = New System.Drawing.Point(146, 138)
        Me.hendounyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu8.Name = "hendounyu8"
        Me.hendounyu8.shoketa = 0
        Me.hendounyu8.Shosu = False
        Me.hendounyu8.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu8.TabEnter = True
        Me.hendounyu8.TabIndex = 59
        Me.hendounyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu8.Value = "0"
        Me.hendounyu8.zeroketa = 4
        'hendounyu9
        Me.hendounyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu9.Canma = True
        Me.hendounyu9.hyozero = False
        Me.hendounyu9.Location = New System.Drawing.Point(146, 161)
        Me.hendounyu9.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu9.Name = "hendounyu9"
        Me.hendounyu9.shoketa = 0
        Me.hendounyu9.Shosu = False
        Me.hendounyu9.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu9.TabEnter = True
        Me.hendounyu9.TabIndex = 60
        Me.hendounyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu9.Value = "0"
        Me.hendounyu9.zeroketa = 4
        'hendounyu12
        Me.hendounyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hendounyu12.Canma = True
        Me.hendounyu12.hyozero = False
        Me.hendounyu12.Location = New System.Drawing.Point(275, 0)
        Me.hendounyu12.Margin = New System.Windows.Forms.Padding(0)
        Me.hendounyu12.Name = "hendounyu12"
        Me.hendounyu12.shoketa = 0
        Me.hendounyu12.Shosu = False
        Me.hendounyu12.Size = New System.Drawing.Size(129, 23)
        Me.hendounyu12.TabEnter = True
        Me.hendounyu12.TabIndex = 61
        Me.hendounyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hendounyu12.Value = "0"
        Me.hendounyu12.zeroketa = 4
        'PrintDialog1
        Me.PrintDialog1.UseEXDialog = True
        'frmhendou2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 479)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmhendou2"
        Me.Text = "変動計算書ー２"
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
