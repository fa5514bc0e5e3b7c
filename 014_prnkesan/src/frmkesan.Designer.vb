<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkesan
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
        Me.kubunnyu1 = New CsmCtl.textex()
        Me.kubunnyu2 = New CsmCtl.textex()
        Me.tyuukinyu2 = New System.Windows.Forms.Label()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.kubunnyu3 = New CsmCtl.textex()
        Me.tyuukinyu3 = New System.Windows.Forms.Label()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.kubunnyu4 = New CsmCtl.textex()
        Me.tyuukinyu4 = New System.Windows.Forms.Label()
        Me.lblsen1 = New System.Windows.Forms.Label()
        Me.tyuukinyu1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Check9 = New System.Windows.Forms.CheckBox()
        Me.Check10 = New System.Windows.Forms.CheckBox()
        Me.Check11 = New System.Windows.Forms.CheckBox()
        Me.Check12 = New System.Windows.Forms.CheckBox()
        Me.Check13 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tyuukinnyu1 = New CsmCtl.textex()
        Me.tyuukinnyu2 = New CsmCtl.textex()
        Me.tyuukinnyu3 = New CsmCtl.textex()
        Me.tyuukinnyu4 = New CsmCtl.textex()
        Me.tyuukinnyu5 = New CsmCtl.textex()
        Me.Check14 = New System.Windows.Forms.CheckBox()
        Me.Check15 = New System.Windows.Forms.CheckBox()
        Me.Check16 = New System.Windows.Forms.CheckBox()
        Me.Check17 = New System.Windows.Forms.CheckBox()
        Me.Check18 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tyuukinnyu6 = New CsmCtl.textex()
        Me.tyuukinnyu7 = New CsmCtl.textex()
        Me.tyuukinnyu8 = New CsmCtl.textex()
        Me.tyuukinnyu9 = New CsmCtl.textex()
        Me.tyuukinnyu10 = New CsmCtl.textex()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblsen2 = New System.Windows.Forms.Label()
        Me.lblsen3 = New System.Windows.Forms.Label()
        Me.lblsen4 = New System.Windows.Forms.Label()
        Me.lblsen5 = New System.Windows.Forms.Label()
        Me.lblsen6 = New System.Windows.Forms.Label()
        Me.lblsen7 = New System.Windows.Forms.Label()
        Me.lblsen8 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Check5 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.kubunnyu5 = New CsmCtl.textex()
        Me.tyuukinyu5 = New System.Windows.Forms.Label()
        Me.Check6 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.kubunnyu6 = New CsmCtl.textex()
        Me.tyuukinyu6 = New System.Windows.Forms.Label()
        Me.Check7 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.kubunnyu7 = New CsmCtl.textex()
        Me.tyuukinyu7 = New System.Windows.Forms.Label()
        Me.Check8 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.kubunnyu8 = New CsmCtl.textex()
        Me.tyuukinyu8 = New System.Windows.Forms.Label()
        Me.lbltyuuhyou1 = New System.Windows.Forms.Label()
        Me.hyoushogo = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbltyuuhyou2 = New System.Windows.Forms.Label()
        Me.hyoujinendo1 = New System.Windows.Forms.Label()
        Me.hyoujinendo2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'kubunnyu1
        '
        Me.kubunnyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu1.Canma = True
        Me.kubunnyu1.hyozero = False
        Me.kubunnyu1.Location = New System.Drawing.Point(199, 0)
        Me.kubunnyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu1.Name = "kubunnyu1"
        Me.kubunnyu1.shoketa = 0
        Me.kubunnyu1.Shosu = False
        Me.kubunnyu1.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu1.TabEnter = True
        Me.kubunnyu1.TabIndex = 3
        Me.kubunnyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu1.Value = "0"
        Me.kubunnyu1.zeroketa = 4
        '
        'kubunnyu2
        '
        Me.kubunnyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu2.Canma = True
        Me.kubunnyu2.hyozero = False
        Me.kubunnyu2.Location = New System.Drawing.Point(199, 23)
        Me.kubunnyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu2.Name = "kubunnyu2"
        Me.kubunnyu2.shoketa = 0
        Me.kubunnyu2.Shosu = False
        Me.kubunnyu2.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu2.TabEnter = True
        Me.kubunnyu2.TabIndex = 7
        Me.kubunnyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu2.Value = "0"
        Me.kubunnyu2.zeroketa = 4
        '
        'tyuukinyu2
        '
        Me.tyuukinyu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu2.Location = New System.Drawing.Point(226, 23)
        Me.tyuukinyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu2.Name = "tyuukinyu2"
        Me.tyuukinyu2.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu2.TabIndex = 8
        Me.tyuukinyu2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3
        '
        Me.Check3.Location = New System.Drawing.Point(0, 46)
        Me.Check3.Margin = New System.Windows.Forms.Padding(0)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(21, 23)
        Me.Check3.TabIndex = 9
        Me.Check3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(21, 46)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(178, 23)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "棚卸資産の評価"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kubunnyu3
        '
        Me.kubunnyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu3.Canma = True
        Me.kubunnyu3.hyozero = False
        Me.kubunnyu3.Location = New System.Drawing.Point(199, 46)
        Me.kubunnyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu3.Name = "kubunnyu3"
        Me.kubunnyu3.shoketa = 0
        Me.kubunnyu3.Shosu = False
        Me.kubunnyu3.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu3.TabEnter = True
        Me.kubunnyu3.TabIndex = 11
        Me.kubunnyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu3.Value = "0"
        Me.kubunnyu3.zeroketa = 4
        '
        'tyuukinyu3
        '
        Me.tyuukinyu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu3.Location = New System.Drawing.Point(226, 46)
        Me.tyuukinyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu3.Name = "tyuukinyu3"
        Me.tyuukinyu3.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu3.TabIndex = 12
        Me.tyuukinyu3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4
        '
        Me.Check4.Location = New System.Drawing.Point(0, 69)
        Me.Check4.Margin = New System.Windows.Forms.Padding(0)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(21, 23)
        Me.Check4.TabIndex = 13
        Me.Check4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(21, 69)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(178, 23)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "減価償却（有形固定資産）"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kubunnyu4
        '
        Me.kubunnyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu4.Canma = True
        Me.kubunnyu4.hyozero = False
        Me.kubunnyu4.Location = New System.Drawing.Point(199, 69)
        Me.kubunnyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu4.Name = "kubunnyu4"
        Me.kubunnyu4.shoketa = 0
        Me.kubunnyu4.Shosu = False
        Me.kubunnyu4.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu4.TabEnter = True
        Me.kubunnyu4.TabIndex = 15
        Me.kubunnyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu4.Value = "0"
        Me.kubunnyu4.zeroketa = 4
        '
        'tyuukinyu4
        '
        Me.tyuukinyu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu4.Location = New System.Drawing.Point(226, 69)
        Me.tyuukinyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu4.Name = "tyuukinyu4"
        Me.tyuukinyu4.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu4.TabIndex = 16
        Me.tyuukinyu4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen1
        '
        Me.lblsen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen1.Location = New System.Drawing.Point(10, 0)
        Me.lblsen1.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen1.Name = "lblsen1"
        Me.lblsen1.Size = New System.Drawing.Size(178, 23)
        Me.lblsen1.TabIndex = 1
        Me.lblsen1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tyuukinyu1
        '
        Me.tyuukinyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu1.Location = New System.Drawing.Point(226, 0)
        Me.tyuukinyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu1.Name = "tyuukinyu1"
        Me.tyuukinyu1.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu1.TabIndex = 4
        Me.tyuukinyu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel3)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Controls.Add(Me.lbltyuuhyou1)
        Me.Panel1.Location = New System.Drawing.Point(36, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(719, 402)
        Me.Panel1.TabIndex = 8
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(502, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(139, 26)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "選択項目"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.Check9)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check10)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check11)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check12)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check13)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label27)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label28)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label29)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label30)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label31)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu1)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu2)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu3)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu4)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu5)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check14)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check15)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check16)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check17)
        Me.FlowLayoutPanel3.Controls.Add(Me.Check18)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label32)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label33)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label34)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label35)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label36)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu6)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu7)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu8)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu9)
        Me.FlowLayoutPanel3.Controls.Add(Me.tyuukinnyu10)
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(40, 260)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(613, 123)
        Me.FlowLayoutPanel3.TabIndex = 3
        '
        'Check9
        '
        Me.Check9.Location = New System.Drawing.Point(0, 0)
        Me.Check9.Margin = New System.Windows.Forms.Padding(0)
        Me.Check9.Name = "Check9"
        Me.Check9.Size = New System.Drawing.Size(21, 23)
        Me.Check9.TabIndex = 30
        Me.Check9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check9.UseVisualStyleBackColor = True
        '
        'Check10
        '
        Me.Check10.Location = New System.Drawing.Point(0, 23)
        Me.Check10.Margin = New System.Windows.Forms.Padding(0)
        Me.Check10.Name = "Check10"
        Me.Check10.Size = New System.Drawing.Size(21, 23)
        Me.Check10.TabIndex = 33
        Me.Check10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check10.UseVisualStyleBackColor = True
        '
        'Check11
        '
        Me.Check11.Location = New System.Drawing.Point(0, 46)
        Me.Check11.Margin = New System.Windows.Forms.Padding(0)
        Me.Check11.Name = "Check11"
        Me.Check11.Size = New System.Drawing.Size(21, 23)
        Me.Check11.TabIndex = 34
        Me.Check11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check11.UseVisualStyleBackColor = True
        '
        'Check12
        '
        Me.Check12.Location = New System.Drawing.Point(0, 69)
        Me.Check12.Margin = New System.Windows.Forms.Padding(0)
        Me.Check12.Name = "Check12"
        Me.Check12.Size = New System.Drawing.Size(21, 23)
        Me.Check12.TabIndex = 35
        Me.Check12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check12.UseVisualStyleBackColor = True
        '
        'Check13
        '
        Me.Check13.Location = New System.Drawing.Point(0, 92)
        Me.Check13.Margin = New System.Windows.Forms.Padding(0)
        Me.Check13.Name = "Check13"
        Me.Check13.Size = New System.Drawing.Size(21, 23)
        Me.Check13.TabIndex = 36
        Me.Check13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check13.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(21, 0)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(148, 23)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "受取手形の裏書額"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(21, 23)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(148, 23)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "減価償却累計額"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(21, 46)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(148, 23)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "役員借入金"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(21, 69)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(148, 23)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "１株当たりの普通配当額"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(21, 92)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(148, 23)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "１株当たりの記念配当額"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tyuukinnyu1
        '
        Me.tyuukinnyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu1.Canma = True
        Me.tyuukinnyu1.hyozero = False
        Me.tyuukinnyu1.Location = New System.Drawing.Point(169, 0)
        Me.tyuukinnyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu1.Name = "tyuukinnyu1"
        Me.tyuukinnyu1.shoketa = 0
        Me.tyuukinnyu1.Shosu = False
        Me.tyuukinnyu1.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu1.TabEnter = True
        Me.tyuukinnyu1.TabIndex = 42
        Me.tyuukinnyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu1.Value = "0"
        Me.tyuukinnyu1.zeroketa = 4
        '
        'tyuukinnyu2
        '
        Me.tyuukinnyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu2.Canma = True
        Me.tyuukinnyu2.hyozero = False
        Me.tyuukinnyu2.Location = New System.Drawing.Point(169, 23)
        Me.tyuukinnyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu2.Name = "tyuukinnyu2"
        Me.tyuukinnyu2.shoketa = 0
        Me.tyuukinnyu2.Shosu = False
        Me.tyuukinnyu2.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu2.TabEnter = True
        Me.tyuukinnyu2.TabIndex = 43
        Me.tyuukinnyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu2.Value = "0"
        Me.tyuukinnyu2.zeroketa = 4
        '
        'tyuukinnyu3
        '
        Me.tyuukinnyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu3.Canma = True
        Me.tyuukinnyu3.hyozero = False
        Me.tyuukinnyu3.Location = New System.Drawing.Point(169, 46)
        Me.tyuukinnyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu3.Name = "tyuukinnyu3"
        Me.tyuukinnyu3.shoketa = 0
        Me.tyuukinnyu3.Shosu = False
        Me.tyuukinnyu3.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu3.TabEnter = True
        Me.tyuukinnyu3.TabIndex = 44
        Me.tyuukinnyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu3.Value = "0"
        Me.tyuukinnyu3.zeroketa = 4
        '
        'tyuukinnyu4
        '
        Me.tyuukinnyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu4.Canma = True
        Me.tyuukinnyu4.hyozero = False
        Me.tyuukinnyu4.Location = New System.Drawing.Point(169, 69)
        Me.tyuukinnyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu4.Name = "tyuukinnyu4"
        Me.tyuukinnyu4.shoketa = 0
        Me.tyuukinnyu4.Shosu = False
        Me.tyuukinnyu4.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu4.TabEnter = True
        Me.tyuukinnyu4.TabIndex = 45
        Me.tyuukinnyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu4.Value = "0"
        Me.tyuukinnyu4.zeroketa = 4
        '
        'tyuukinnyu5
        '
        Me.tyuukinnyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu5.Canma = True
        Me.tyuukinnyu5.hyozero = False
        Me.tyuukinnyu5.Location = New System.Drawing.Point(169, 92)
        Me.tyuukinnyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu5.Name = "tyuukinnyu5"
        Me.tyuukinnyu5.shoketa = 0
        Me.tyuukinnyu5.Shosu = False
        Me.tyuukinnyu5.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu5.TabEnter = True
        Me.tyuukinnyu5.TabIndex = 46
        Me.tyuukinnyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu5.Value = "0"
        Me.tyuukinnyu5.zeroketa = 4
        '
        'Check14
        '
        Me.Check14.Location = New System.Drawing.Point(303, 0)
        Me.Check14.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Check14.Name = "Check14"
        Me.Check14.Size = New System.Drawing.Size(21, 23)
        Me.Check14.TabIndex = 47
        Me.Check14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check14.UseVisualStyleBackColor = True
        '
        'Check15
        '
        Me.Check15.Location = New System.Drawing.Point(303, 23)
        Me.Check15.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Check15.Name = "Check15"
        Me.Check15.Size = New System.Drawing.Size(21, 23)
        Me.Check15.TabIndex = 48
        Me.Check15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check15.UseVisualStyleBackColor = True
        '
        'Check16
        '
        Me.Check16.Location = New System.Drawing.Point(303, 46)
        Me.Check16.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Check16.Name = "Check16"
        Me.Check16.Size = New System.Drawing.Size(21, 23)
        Me.Check16.TabIndex = 49
        Me.Check16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check16.UseVisualStyleBackColor = True
        '
        'Check17
        '
        Me.Check17.Location = New System.Drawing.Point(303, 69)
        Me.Check17.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Check17.Name = "Check17"
        Me.Check17.Size = New System.Drawing.Size(21, 23)
        Me.Check17.TabIndex = 50
        Me.Check17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check17.UseVisualStyleBackColor = True
        '
        'Check18
        '
        Me.Check18.Location = New System.Drawing.Point(303, 92)
        Me.Check18.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Check18.Name = "Check18"
        Me.Check18.Size = New System.Drawing.Size(21, 23)
        Me.Check18.TabIndex = 51
        Me.Check18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check18.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(324, 0)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(148, 23)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "受取手形の割引額"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(324, 23)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(148, 23)
        Me.Label33.TabIndex = 53
        Me.Label33.Text = "役員貸付金"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(324, 46)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(148, 23)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "普通株式数"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(324, 69)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(148, 23)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = "株主総会開催日"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(324, 92)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(148, 23)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "配当効力発生日"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tyuukinnyu6
        '
        Me.tyuukinnyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu6.Canma = True
        Me.tyuukinnyu6.hyozero = False
        Me.tyuukinnyu6.Location = New System.Drawing.Point(472, 0)
        Me.tyuukinnyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu6.Name = "tyuukinnyu6"
        Me.tyuukinnyu6.shoketa = 0
        Me.tyuukinnyu6.Shosu = False
        Me.tyuukinnyu6.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu6.TabEnter = True
        Me.tyuukinnyu6.TabIndex = 57
        Me.tyuukinnyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu6.Value = "0"
        Me.tyuukinnyu6.zeroketa = 4
        '
        'tyuukinnyu7
        '
        Me.tyuukinnyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu7.Canma = True
        Me.tyuukinnyu7.hyozero = False
        Me.tyuukinnyu7.Location = New System.Drawing.Point(472, 23)
        Me.tyuukinnyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu7.Name = "tyuukinnyu7"
        Me.tyuukinnyu7.shoketa = 0
        Me.tyuukinnyu7.Shosu = False
        Me.tyuukinnyu7.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu7.TabEnter = True
        Me.tyuukinnyu7.TabIndex = 58
        Me.tyuukinnyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu7.Value = "0"
        Me.tyuukinnyu7.zeroketa = 4
        '
        'tyuukinnyu8
        '
        Me.tyuukinnyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu8.Canma = True
        Me.tyuukinnyu8.hyozero = False
        Me.tyuukinnyu8.Location = New System.Drawing.Point(472, 46)
        Me.tyuukinnyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu8.Name = "tyuukinnyu8"
        Me.tyuukinnyu8.shoketa = 0
        Me.tyuukinnyu8.Shosu = False
        Me.tyuukinnyu8.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu8.TabEnter = True
        Me.tyuukinnyu8.TabIndex = 59
        Me.tyuukinnyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu8.Value = "0"
        Me.tyuukinnyu8.zeroketa = 4
        '
        'tyuukinnyu9
        '
        Me.tyuukinnyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu9.Canma = False
        Me.tyuukinnyu9.hyozero = False
        Me.tyuukinnyu9.Location = New System.Drawing.Point(472, 69)
        Me.tyuukinnyu9.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu9.Name = "tyuukinnyu9"
        Me.tyuukinnyu9.shoketa = 0
        Me.tyuukinnyu9.Shosu = False
        Me.tyuukinnyu9.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu9.TabEnter = True
        Me.tyuukinnyu9.TabIndex = 60
        Me.tyuukinnyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu9.Value = "0"
        Me.tyuukinnyu9.zeroketa = 4
        '
        'tyuukinnyu10
        '
        Me.tyuukinnyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinnyu10.Canma = False
        Me.tyuukinnyu10.hyozero = False
        Me.tyuukinnyu10.Location = New System.Drawing.Point(472, 92)
        Me.tyuukinnyu10.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinnyu10.Name = "tyuukinnyu10"
        Me.tyuukinnyu10.shoketa = 0
        Me.tyuukinnyu10.Shosu = False
        Me.tyuukinnyu10.Size = New System.Drawing.Size(129, 23)
        Me.tyuukinnyu10.TabEnter = True
        Me.tyuukinnyu10.TabIndex = 61
        Me.tyuukinnyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tyuukinnyu10.Value = "0"
        Me.tyuukinnyu10.zeroketa = 4
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen1)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen2)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen3)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen4)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen5)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen6)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen7)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblsen8)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(481, 61)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(197, 193)
        Me.FlowLayoutPanel2.TabIndex = 2
        '
        'lblsen2
        '
        Me.lblsen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen2.Location = New System.Drawing.Point(10, 23)
        Me.lblsen2.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen2.Name = "lblsen2"
        Me.lblsen2.Size = New System.Drawing.Size(178, 23)
        Me.lblsen2.TabIndex = 2
        Me.lblsen2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen3
        '
        Me.lblsen3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen3.Location = New System.Drawing.Point(10, 46)
        Me.lblsen3.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen3.Name = "lblsen3"
        Me.lblsen3.Size = New System.Drawing.Size(178, 23)
        Me.lblsen3.TabIndex = 3
        Me.lblsen3.Text = " "
        Me.lblsen3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen4
        '
        Me.lblsen4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen4.Location = New System.Drawing.Point(10, 69)
        Me.lblsen4.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen4.Name = "lblsen4"
        Me.lblsen4.Size = New System.Drawing.Size(178, 23)
        Me.lblsen4.TabIndex = 4
        Me.lblsen4.Text = " "
        Me.lblsen4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen5
        '
        Me.lblsen5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen5.Location = New System.Drawing.Point(10, 92)
        Me.lblsen5.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen5.Name = "lblsen5"
        Me.lblsen5.Size = New System.Drawing.Size(178, 23)
        Me.lblsen5.TabIndex = 5
        Me.lblsen5.Text = " "
        Me.lblsen5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen6
        '
        Me.lblsen6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen6.Location = New System.Drawing.Point(10, 115)
        Me.lblsen6.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen6.Name = "lblsen6"
        Me.lblsen6.Size = New System.Drawing.Size(178, 23)
        Me.lblsen6.TabIndex = 6
        Me.lblsen6.Text = " "
        Me.lblsen6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen7
        '
        Me.lblsen7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen7.Location = New System.Drawing.Point(10, 138)
        Me.lblsen7.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen7.Name = "lblsen7"
        Me.lblsen7.Size = New System.Drawing.Size(178, 23)
        Me.lblsen7.TabIndex = 7
        Me.lblsen7.Text = " "
        Me.lblsen7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblsen8
        '
        Me.lblsen8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsen8.Location = New System.Drawing.Point(10, 161)
        Me.lblsen8.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblsen8.Name = "lblsen8"
        Me.lblsen8.Size = New System.Drawing.Size(178, 23)
        Me.lblsen8.TabIndex = 8
        Me.lblsen8.Text = " "
        Me.lblsen8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Check1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu1)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu2)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu3)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu4)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu5)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu6)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu7)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Check8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel1.Controls.Add(Me.kubunnyu8)
        Me.FlowLayoutPanel1.Controls.Add(Me.tyuukinyu8)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(40, 61)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(415, 193)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'Check1
        '
        Me.Check1.Location = New System.Drawing.Point(0, 0)
        Me.Check1.Margin = New System.Windows.Forms.Padding(0)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(21, 23)
        Me.Check1.TabIndex = 0
        Me.Check1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(21, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 23)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "有価証券の評価（時価のある）"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2
        '
        Me.Check2.Location = New System.Drawing.Point(0, 23)
        Me.Check2.Margin = New System.Windows.Forms.Padding(0)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(21, 23)
        Me.Check2.TabIndex = 5
        Me.Check2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(21, 23)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(178, 23)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "　　　　　　　　　　（時価のない）"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5
        '
        Me.Check5.Location = New System.Drawing.Point(0, 92)
        Me.Check5.Margin = New System.Windows.Forms.Padding(0)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(21, 23)
        Me.Check5.TabIndex = 17
        Me.Check5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check5.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(21, 92)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(178, 23)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "　　　　　　（無形固定資産）"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kubunnyu5
        '
        Me.kubunnyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu5.Canma = True
        Me.kubunnyu5.hyozero = False
        Me.kubunnyu5.Location = New System.Drawing.Point(199, 92)
        Me.kubunnyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu5.Name = "kubunnyu5"
        Me.kubunnyu5.shoketa = 0
        Me.kubunnyu5.Shosu = False
        Me.kubunnyu5.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu5.TabEnter = True
        Me.kubunnyu5.TabIndex = 19
        Me.kubunnyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu5.Value = "0"
        Me.kubunnyu5.zeroketa = 4
        '
        'tyuukinyu5
        '
        Me.tyuukinyu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu5.Location = New System.Drawing.Point(226, 92)
        Me.tyuukinyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu5.Name = "tyuukinyu5"
        Me.tyuukinyu5.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu5.TabIndex = 20
        Me.tyuukinyu5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check6
        '
        Me.Check6.Location = New System.Drawing.Point(0, 115)
        Me.Check6.Margin = New System.Windows.Forms.Padding(0)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(21, 23)
        Me.Check6.TabIndex = 21
        Me.Check6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check6.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(21, 115)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(178, 23)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "貸倒引当金の計上基準"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kubunnyu6
        '
        Me.kubunnyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu6.Canma = True
        Me.kubunnyu6.hyozero = False
        Me.kubunnyu6.Location = New System.Drawing.Point(199, 115)
        Me.kubunnyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu6.Name = "kubunnyu6"
        Me.kubunnyu6.shoketa = 0
        Me.kubunnyu6.Shosu = False
        Me.kubunnyu6.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu6.TabEnter = True
        Me.kubunnyu6.TabIndex = 23
        Me.kubunnyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu6.Value = "0"
        Me.kubunnyu6.zeroketa = 4
        '
        'tyuukinyu6
        '
        Me.tyuukinyu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu6.Location = New System.Drawing.Point(226, 115)
        Me.tyuukinyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu6.Name = "tyuukinyu6"
        Me.tyuukinyu6.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu6.TabIndex = 24
        Me.tyuukinyu6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check7
        '
        Me.Check7.Location = New System.Drawing.Point(0, 138)
        Me.Check7.Margin = New System.Windows.Forms.Padding(0)
        Me.Check7.Name = "Check7"
        Me.Check7.Size = New System.Drawing.Size(21, 23)
        Me.Check7.TabIndex = 25
        Me.Check7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check7.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(21, 138)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(178, 23)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "リース取引の処理法"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kubunnyu7
        '
        Me.kubunnyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu7.Canma = True
        Me.kubunnyu7.hyozero = False
        Me.kubunnyu7.Location = New System.Drawing.Point(199, 138)
        Me.kubunnyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu7.Name = "kubunnyu7"
        Me.kubunnyu7.shoketa = 0
        Me.kubunnyu7.Shosu = False
        Me.kubunnyu7.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu7.TabEnter = True
        Me.kubunnyu7.TabIndex = 27
        Me.kubunnyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu7.Value = "0"
        Me.kubunnyu7.zeroketa = 4
        '
        'tyuukinyu7
        '
        Me.tyuukinyu7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu7.Location = New System.Drawing.Point(226, 138)
        Me.tyuukinyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu7.Name = "tyuukinyu7"
        Me.tyuukinyu7.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu7.TabIndex = 28
        Me.tyuukinyu7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check8
        '
        Me.Check8.Location = New System.Drawing.Point(0, 161)
        Me.Check8.Margin = New System.Windows.Forms.Padding(0)
        Me.Check8.Name = "Check8"
        Me.Check8.Size = New System.Drawing.Size(21, 23)
        Me.Check8.TabIndex = 29
        Me.Check8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check8.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(21, 161)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(178, 23)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "消費税の会計処理"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'kubunnyu8
        '
        Me.kubunnyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kubunnyu8.Canma = True
        Me.kubunnyu8.hyozero = False
        Me.kubunnyu8.Location = New System.Drawing.Point(199, 161)
        Me.kubunnyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.kubunnyu8.Name = "kubunnyu8"
        Me.kubunnyu8.shoketa = 0
        Me.kubunnyu8.Shosu = False
        Me.kubunnyu8.Size = New System.Drawing.Size(27, 23)
        Me.kubunnyu8.TabEnter = True
        Me.kubunnyu8.TabIndex = 31
        Me.kubunnyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kubunnyu8.Value = "0"
        Me.kubunnyu8.zeroketa = 4
        '
        'tyuukinyu8
        '
        Me.tyuukinyu8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tyuukinyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyuukinyu8.Location = New System.Drawing.Point(226, 161)
        Me.tyuukinyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.tyuukinyu8.Name = "tyuukinyu8"
        Me.tyuukinyu8.Size = New System.Drawing.Size(178, 23)
        Me.tyuukinyu8.TabIndex = 32
        Me.tyuukinyu8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltyuuhyou1
        '
        Me.lbltyuuhyou1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltyuuhyou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltyuuhyou1.Location = New System.Drawing.Point(94, 16)
        Me.lbltyuuhyou1.Name = "lbltyuuhyou1"
        Me.lbltyuuhyou1.Size = New System.Drawing.Size(190, 26)
        Me.lbltyuuhyou1.TabIndex = 0
        Me.lbltyuuhyou1.Text = "個別注記表の内容"
        Me.lbltyuuhyou1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hyoushogo
        '
        Me.hyoushogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hyoushogo.Location = New System.Drawing.Point(487, 25)
        Me.hyoushogo.Name = "hyoushogo"
        Me.hyoushogo.Size = New System.Drawing.Size(190, 22)
        Me.hyoushogo.TabIndex = 13
        Me.hyoushogo.Text = "商号"
        Me.hyoushogo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(423, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(332, 51)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(379, 495)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 27)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "終了"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(156, 495)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 27)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "次へ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lbltyuuhyou2
        '
        Me.lbltyuuhyou2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltyuuhyou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltyuuhyou2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltyuuhyou2.Location = New System.Drawing.Point(118, 11)
        Me.lbltyuuhyou2.Name = "lbltyuuhyou2"
        Me.lbltyuuhyou2.Size = New System.Drawing.Size(273, 52)
        Me.lbltyuuhyou2.TabIndex = 9
        Me.lbltyuuhyou2.Text = "決算書の印刷"
        Me.lbltyuuhyou2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hyoujinendo1
        '
        Me.hyoujinendo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hyoujinendo1.Location = New System.Drawing.Point(435, 41)
        Me.hyoujinendo1.Name = "hyoujinendo1"
        Me.hyoujinendo1.Size = New System.Drawing.Size(152, 22)
        Me.hyoujinendo1.TabIndex = 14
        Me.hyoujinendo1.Text = "事業年度"
        Me.hyoujinendo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hyoujinendo2
        '
        Me.hyoujinendo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hyoujinendo2.Location = New System.Drawing.Point(593, 41)
        Me.hyoujinendo2.Name = "hyoujinendo2"
        Me.hyoujinendo2.Size = New System.Drawing.Size(152, 22)
        Me.hyoujinendo2.TabIndex = 15
        Me.hyoujinendo2.Text = "事業年度"
        Me.hyoujinendo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(595, 500)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 23)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "配当効力発生日"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'frmkesan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(791, 532)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.hyoushogo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbltyuuhyou2)
        Me.Controls.Add(Me.hyoujinendo1)
        Me.Controls.Add(Me.hyoujinendo2)
        Me.Name = "frmkesan"
        Me.Text = "決算書の印刷"
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kubunnyu1 As CsmCtl.textex
    Friend WithEvents kubunnyu2 As CsmCtl.textex
    Friend WithEvents tyuukinyu2 As System.Windows.Forms.Label
    Friend WithEvents Check3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents kubunnyu3 As CsmCtl.textex
    Friend WithEvents tyuukinyu3 As System.Windows.Forms.Label
    Friend WithEvents Check4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents kubunnyu4 As CsmCtl.textex
    Friend WithEvents tyuukinyu4 As System.Windows.Forms.Label
    Friend WithEvents lblsen1 As System.Windows.Forms.Label
    Friend WithEvents tyuukinyu1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Check9 As System.Windows.Forms.CheckBox
    Friend WithEvents Check10 As System.Windows.Forms.CheckBox
    Friend WithEvents Check11 As System.Windows.Forms.CheckBox
    Friend WithEvents Check12 As System.Windows.Forms.CheckBox
    Friend WithEvents Check13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tyuukinnyu1 As CsmCtl.textex
    Friend WithEvents tyuukinnyu2 As CsmCtl.textex
    Friend WithEvents tyuukinnyu3 As CsmCtl.textex
    Friend WithEvents tyuukinnyu4 As CsmCtl.textex
    Friend WithEvents tyuukinnyu5 As CsmCtl.textex
    Friend WithEvents Check14 As System.Windows.Forms.CheckBox
    Friend WithEvents Check15 As System.Windows.Forms.CheckBox
    Friend WithEvents Check16 As System.Windows.Forms.CheckBox
    Friend WithEvents Check17 As System.Windows.Forms.CheckBox
    Friend WithEvents Check18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tyuukinnyu6 As CsmCtl.textex
    Friend WithEvents tyuukinnyu7 As CsmCtl.textex
    Friend WithEvents tyuukinnyu8 As CsmCtl.textex
    Friend WithEvents tyuukinnyu9 As CsmCtl.textex
    Friend WithEvents tyuukinnyu10 As CsmCtl.textex
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblsen2 As System.Windows.Forms.Label
    Friend WithEvents lblsen3 As System.Windows.Forms.Label
    Friend WithEvents lblsen4 As System.Windows.Forms.Label
    Friend WithEvents lblsen5 As System.Windows.Forms.Label
    Friend WithEvents lblsen6 As System.Windows.Forms.Label
    Friend WithEvents lblsen7 As System.Windows.Forms.Label
    Friend WithEvents lblsen8 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Check5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents kubunnyu5 As CsmCtl.textex
    Friend WithEvents tyuukinyu5 As System.Windows.Forms.Label
    Friend WithEvents Check6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents kubunnyu6 As CsmCtl.textex
    Friend WithEvents tyuukinyu6 As System.Windows.Forms.Label
    Friend WithEvents Check7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents kubunnyu7 As CsmCtl.textex
    Friend WithEvents tyuukinyu7 As System.Windows.Forms.Label
    Friend WithEvents Check8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents kubunnyu8 As CsmCtl.textex
    Friend WithEvents tyuukinyu8 As System.Windows.Forms.Label
    Friend WithEvents lbltyuuhyou1 As System.Windows.Forms.Label
    Friend WithEvents hyoushogo As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbltyuuhyou2 As System.Windows.Forms.Label
    Friend WithEvents hyoujinendo1 As System.Windows.Forms.Label
    Friend WithEvents hyoujinendo2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
