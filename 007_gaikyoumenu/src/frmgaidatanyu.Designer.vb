<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmgaidatanyu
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Textex8 = New CsmCtl.textex()
        Me.Textex7 = New CsmCtl.textex()
        Me.Textex6 = New CsmCtl.textex()
        Me.Textex5 = New CsmCtl.textex()
        Me.Textex4 = New CsmCtl.textex()
        Me.Textex3 = New CsmCtl.textex()
        Me.Textex2 = New CsmCtl.textex()
        Me.Textex1 = New CsmCtl.textex()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Textex9 = New CsmCtl.textex()
        Me.Textex10 = New CsmCtl.textex()
        Me.Textex11 = New CsmCtl.textex()
        Me.Textex12 = New CsmCtl.textex()
        Me.Textex13 = New CsmCtl.textex()
        Me.Textex14 = New CsmCtl.textex()
        Me.Textex15 = New CsmCtl.textex()
        Me.Textex16 = New CsmCtl.textex()
        Me.Textex17 = New CsmCtl.textex()
        Me.Textex18 = New CsmCtl.textex()
        Me.Textex19 = New CsmCtl.textex()
        Me.Textex20 = New CsmCtl.textex()
        Me.Textex21 = New CsmCtl.textex()
        Me.Textex22 = New CsmCtl.textex()
        Me.suu1 = New CsmCtl.textex()
        Me.suu2 = New CsmCtl.textex()
        Me.suu3 = New CsmCtl.textex()
        Me.suu4 = New CsmCtl.textex()
        Me.suu5 = New CsmCtl.textex()
        Me.suu6 = New CsmCtl.textex()
        Me.suu7 = New CsmCtl.textex()
        Me.suu8 = New CsmCtl.textex()
        Me.suu9 = New CsmCtl.textex()
        Me.suu10 = New CsmCtl.textex()
        Me.suu11 = New CsmCtl.textex()
        Me.suu12 = New CsmCtl.textex()
        Me.suukei = New CsmCtl.textex()
        Me.suu13 = New CsmCtl.textex()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(309, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "概況データ入力"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Textex8)
        Me.Panel1.Controls.Add(Me.Textex7)
        Me.Panel1.Controls.Add(Me.Textex6)
        Me.Panel1.Controls.Add(Me.Textex5)
        Me.Panel1.Controls.Add(Me.Textex4)
        Me.Panel1.Controls.Add(Me.Textex3)
        Me.Panel1.Controls.Add(Me.Textex2)
        Me.Panel1.Controls.Add(Me.Textex1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(29, 73)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(819, 208)
        Me.Panel1.TabIndex = 1
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(55, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(230, 28)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "全て、円単位で入力"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Textex8
        Me.Textex8.Canma = True
        Me.Textex8.hyozero = False
        Me.Textex8.Location = New System.Drawing.Point(686, 125)
        Me.Textex8.Name = "Textex8"
        Me.Textex8.shoketa = 0
        Me.Textex8.Shosu = False
        Me.Textex8.Size = New System.Drawing.Size(122, 23)
        Me.Textex8.TabEnter = True
        Me.Textex8.TabIndex = 17
        Me.Textex8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex8.Value = "0"
        Me.Textex8.zeroketa = 4
        'Textex7
        Me.Textex7.Canma = True
        Me.Textex7.hyozero = False
        Me.Textex7.Location = New System.Drawing.Point(686, 96)
        Me.Textex7.Name = "Textex7"
        Me.Textex7.shoketa = 0
        Me.Textex7.Shosu = False
        Me.Textex7.Size = New System.Drawing.Size(122, 23)
        Me.Textex7.TabEnter = True
        Me.Textex7.TabIndex = 16
        Me.Textex7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex7.Value = "0"
        Me.Textex7.zeroketa = 4
        'Textex6
        Me.Textex6.Canma = True
        Me.Textex6.hyozero = False
        Me.Textex6.Location = New System.Drawing.Point(476, 129)
        Me.Textex6.Name = "Textex6"
        Me.Textex6.shoketa = 0
        Me.Textex6.Shosu = False
        Me.Textex6.Size = New System.Drawing.Size(122, 23)
        Me.Textex6.TabEnter = True
        Me.Textex6.TabIndex = 15
        Me.Textex6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex6.Value = "0"
        Me.Textex6.zeroketa = 4
        'Textex5
        Me.Textex5.Canma = True
        Me.Textex5.hyozero = False
        Me.Textex5.Location = New System.Drawing.Point(476, 96)
        Me.Textex5.Name = "Textex5"
        Me.Textex5.shoketa = 0
        Me.Textex5.Shosu = False
        Me.Textex5.Size = New System.Drawing.Size(122, 23)
        Me.Textex5.TabEnter = True
        Me.Textex5.TabIndex = 14
        Me.Textex5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex5.Value = "0"
        Me.Textex5.zeroketa = 4
        'Textex4
        Me.Textex4.Canma = True
        Me.Textex4.hyozero = False
        Me.Textex4.Location = New System.Drawing.Point(280, 129)
        Me.Textex4.Name = "Textex4"
        Me.Textex4.shoketa = 0
        Me.Textex4.Shosu = False
        Me.Textex4.Size = New System.Drawing.Size(122, 23)
        Me.Textex4.TabEnter = True
        Me.Textex4.TabIndex = 13
        Me.Textex4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex4.Value = "0"
        Me.Textex4.zeroketa = 4
        'Textex3
        Me.Textex3.Canma = True
        Me.Textex3.hyozero = False
        Me.Textex3.Location = New System.Drawing.Point(280, 96)
        Me.Textex3.Name = "Textex3"
        Me.Textex3.shoketa = 0
        Me.Textex3.Shosu = False
        Me.Textex3.Size = New System.Drawing.Size(122, 23)
        Me.Textex3.TabEnter = True
        Me.Textex3.TabIndex = 12
        Me.Textex3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex3.Value = "0"
        Me.Textex3.zeroketa = 4
        'Textex2
        Me.Textex2.Canma = True
        Me.Textex2.hyozero = False
        Me.Textex2.Location = New System.Drawing.Point(83, 129)
        Me.Textex2.Name = "Textex2"
        Me.Textex2.shoketa = 0
        Me.Textex2.Shosu = False
        Me.Textex2.Size = New System.Drawing.Size(122, 23)
        Me.Textex2.TabEnter = True
        Me.Textex2.TabIndex = 11
        Me.Textex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex2.Value = "0"
        Me.Textex2.zeroketa = 4
        'Textex1
        Me.Textex1.Canma = True
        Me.Textex1.hyozero = False
        Me.Textex1.Location = New System.Drawing.Point(576, 30)
        Me.Textex1.Name = "Textex1"
        Me.Textex1.shoketa = 0
        Me.Textex1.Shosu = False
        Me.Textex1.Size = New System.Drawing.Size(122, 23)
        Me.Textex1.TabEnter = True
        Me.Textex1.TabIndex = 10
        Me.Textex1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex1.Value = "0"
        Me.Textex1.zeroketa = 4
        'Label10
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(615, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 28)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "仮受金"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(615, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 28)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "仮払金"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(412, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 28)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "借入金"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(412, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 28)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "貸付金"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label6
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(211, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 28)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "支払利息"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label5
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(211, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 28)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "報酬"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(12, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 28)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "賃借料"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.Cyan
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(12, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 28)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "代表者に対する報酬等の金額"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(412, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "当期課税売上高"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(559, 299)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "終了"
        Me.Button1.UseVisualStyleBackColor = False
        'Label11
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(944, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 28)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "月別源泉税"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'FlowLayoutPanel1
        Me.FlowLayoutPanel1.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label14)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label22)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label24)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(883, 49)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(58, 285)
        Me.FlowLayoutPanel1.TabIndex = 4
        'Label12
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 20)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label13
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(0, 20)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 20)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(0, 40)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 20)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label15
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(0, 60)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 20)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(0, 80)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 20)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "5"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(0, 100)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 20)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "6"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(0, 120)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 20)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "7"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(0, 140)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 20)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "8"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(0, 160)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 20)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "9"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(0, 180)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 20)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "10"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label22
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(0, 200)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 20)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "11"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label23
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(0, 220)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 20)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "12"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(0, 240)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 20)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "合計"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(0, 260)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 20)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "前年"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'FlowLayoutPanel2
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex9)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex10)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex11)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex12)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex13)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex14)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex15)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex16)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex17)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex18)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex19)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex20)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex21)
        Me.FlowLayoutPanel2.Controls.Add(Me.Textex22)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu1)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu2)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu3)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu4)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu5)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu6)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu7)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu8)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu9)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu10)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu11)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu12)
        Me.FlowLayoutPanel2.Controls.Add(Me.suukei)
        Me.FlowLayoutPanel2.Controls.Add(Me.suu13)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(944, 49)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(169, 285)
        Me.FlowLayoutPanel2.TabIndex = 5
        'Textex9
        Me.Textex9.Canma = True
        Me.Textex9.hyozero = False
        Me.Textex9.Location = New System.Drawing.Point(0, 0)
        Me.Textex9.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex9.Name = "Textex9"
        Me.Textex9.shoketa = 0
        Me.Textex9.Shosu = False
        Me.Textex9.Size = New System.Drawing.Size(122, 20)
        Me.Textex9.TabEnter = True
        Me.Textex9.TabIndex = 18
        Me.Textex9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex9.Value = "0"
        Me.Textex9.zeroketa = 4
        'Textex10
        Me.Textex10.Canma = True
        Me.Textex10.hyozero = False
        Me.Textex10.Location = New System.Drawing.Point(0, 20)
        Me.Textex10.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex10.Name = "Textex10"
        Me.Textex10.shoketa = 0
        Me.Textex10.Shosu = False
        Me.Textex10.Size = New System.Drawing.Size(122, 20)
        Me.Textex10.TabEnter = True
        Me.Textex10.TabIndex = 19
        Me.Textex10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex10.Value = "0"
        Me.Textex10.zeroketa = 4
        'Textex11
        Me.Textex11.Canma = True
        Me.Textex11.hyozero = False
        Me.Textex11.Location = New System.Drawing.Point(0, 40)
        Me.Textex11.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex11.Name = "Textex11"
        Me.Textex11.shoketa = 0
        Me.Textex11.Shosu = False
        Me.Textex11.Size = New System.Drawing.Size(122, 20)
        Me.Textex11.TabEnter = True
        Me.Textex11.TabIndex = 20
        Me.Textex11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex11.Value = "0"
        Me.Textex11.zeroketa = 4
        'Textex12
        Me.Textex12.Canma = True
        Me.Textex12.hyozero = False
        Me.Textex12.Location = New System.Drawing.Point(0, 60)
        Me.Textex12.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex12.Name = "Textex12"
        Me.Textex12.shoketa = 0
        Me.Textex12.Shosu = False
        Me.Textex12.Size = New System.Drawing.Size(122, 20)
        Me.Textex12.TabEnter = True
        Me.Textex12.TabIndex = 21
        Me.Textex12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex12.Value = "0"
        Me.Textex12.zeroketa = 4
        'Textex13
        Me.Textex13.Canma = True
        Me.Textex13.hyozero = False
        Me.Textex13.Location = New System.Drawing.Point(0, 80)
        Me.Textex13.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex13.Name = "Textex13"
        Me.Textex13.shoketa = 0
        Me.Textex13.Shosu = False
        Me.Textex13.Size = New System.Drawing.Size(122, 20)
        Me.Textex13.TabEnter = True
        Me.Textex13.TabIndex = 22
        Me.Textex13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex13.Value = "0"
        Me.Textex13.zeroketa = 4
        'Textex14
        Me.Textex14.Canma = True
        Me.Textex14.hyozero = False
        Me.Textex14.Location = New System.Drawing.Point(0, 100)
        Me.Textex14.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex14.Name = "Textex14"
        Me.Textex14.shoketa = 0
        Me.Textex14.Shosu = False
        Me.Textex14.Size = New System.Drawing.Size(122, 20)
        Me.Textex14.TabEnter = True
        Me.Textex14.TabIndex = 23
        Me.Textex14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex14.Value = "0"
        Me.Textex14.zeroketa = 4
        'Textex15
        Me.Textex15.Canma = True
        Me.Textex15.hyozero = False
        Me.Textex15.Location = New System.Drawing.Point(0, 120)
        Me.Textex15.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex15.Name = "Textex15"
        Me.Textex15.shoketa = 0
        Me.Textex15.Shosu = False
        Me.Textex15.Size = New System.Drawing.Size(122, 20)
        Me.Textex15.TabEnter = True
        Me.Textex15.TabIndex = 24
        Me.Textex15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex15.Value = "0"
        Me.Textex15.zeroketa = 4
        'Textex16
        Me.Textex16.Canma = True
        Me.Textex16.hyozero = False
        Me.Textex16.Location = New System.Drawing.Point(0, 140)
        Me.Textex16.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex16.Name = "Textex16"
        Me.Textex16.shoketa = 0
        Me.Textex16.Shosu = False
        Me.Textex16.Size = New System.Drawing.Size(122, 20)
        Me.Textex16.TabEnter = True
        Me.Textex16.TabIndex = 25
        Me.Textex16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex16.Value = "0"
        Me.Textex16.zeroketa = 4
        'Textex17
        Me.Textex17.Canma = True
        Me.Textex17.hyozero = False
        Me.Textex17.Location = New System.Drawing.Point(0, 160)
        Me.Textex17.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex17.Name = "Textex17"
        Me.Textex17.shoketa = 0
        Me.Textex17.Shosu = False
        Me.Textex17.Size = New System.Drawing.Size(122, 20)
        Me.Textex17.TabEnter = True
        Me.Textex17.TabIndex = 26
        Me.Textex17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex17.Value = "0"
        Me.Textex17.zeroketa = 4
        'Textex18
        Me.Textex18.Canma = True
        Me.Textex18.hyozero = False
        Me.Textex18.Location = New System.Drawing.Point(0, 180)
        Me.Textex18.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex18.Name = "Textex18"
        Me.Textex18.shoketa = 0
        Me.Textex18.Shosu = False
        Me.Textex18.Size = New System.Drawing.Size(122, 20)
        Me.Textex18.TabEnter = True
        Me.Textex18.TabIndex = 27
        Me.Textex18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex18.Value = "0"
        Me.Textex18.zeroketa = 4
        'Textex19
        Me.Textex19.Canma = True
        Me.Textex19.hyozero = False
        Me.Textex19.Location = New System.Drawing.Point(0, 200)
        Me.Textex19.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex19.Name = "Textex19"
        Me.Textex19.shoketa = 0
        Me.Textex19.Shosu = False
        Me.Textex19.Size = New System.Drawing.Size(122, 20)
        Me.Textex19.TabEnter = True
        Me.Textex19.TabIndex = 28
        Me.Textex19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex19.Value = "0"
        Me.Textex19.zeroketa = 4
        'Textex20
        Me.Textex20.Canma = True
        Me.Textex20.hyozero = False
        Me.Textex20.Location = New System.Drawing.Point(0, 220)
        Me.Textex20.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex20.Name = "Textex20"
        Me.Textex20.shoketa = 0
        Me.Textex20.Shosu = False
        Me.Textex20.Size = New System.Drawing.Size(122, 20)
        Me.Textex20.TabEnter = True
        Me.Textex20.TabIndex = 29
        Me.Textex20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex20.Value = "0"
        Me.Textex20.zeroketa = 4
        'Textex21
        Me.Textex21.Canma = True
        Me.Textex21.Enabled = False
        Me.Textex21.hyozero = False
        Me.Textex21.Location = New System.Drawing.Point(0, 240)
        Me.Textex21.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex21.Name = "Textex21"
        Me.Textex21.shoketa = 0
        Me.Textex21.Shosu = False
        Me.Textex21.Size = New System.Drawing.Size(122, 20)
        Me.Textex21.TabEnter = True
        Me.Textex21.TabIndex = 30
        Me.Textex21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex21.Value = "0"
        Me.Textex21.zeroketa = 4
        'Textex22
        Me.Textex22.Canma = True
        Me.Textex22.hyozero = False
        Me.Textex22.Location = New System.Drawing.Point(0, 260)
        Me.Textex22.Margin = New System.Windows.Forms.Padding(0)
        Me.Textex22.Name = "Textex22"
        Me.Textex22.shoketa = 0
        Me.Textex22.Shosu = False
        Me.Textex22.Size = New System.Drawing.Size(122, 20)
        Me.Textex22.TabEnter = True
        Me.Textex22.TabIndex = 31
        Me.Textex22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textex22.Value = "0"
        Me.Textex22.zeroketa = 4
        'suu1
        Me.suu1.Canma = True
        Me.suu1.hyozero = False
        Me.suu1.Location = New System.Drawing.Point(122, 0)
        Me.suu1.Margin = New System.Windows.Forms.Padding(0)
        Me.suu1.Name = "suu1"
        Me.suu1.shoketa = 0
        Me.suu1.Shosu = False
        Me.suu1.Size = New System.Drawing.Size(35, 20)
        Me.suu1.TabEnter = True
        Me.suu1.TabIndex = 32
        Me.suu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu1.Value = "0"
        Me.suu1.zeroketa = 4
        'suu2
        Me.suu2.Canma = True
        Me.suu2.hyozero = False
        Me.suu2.Location = New System.Drawing.Point(122, 20)
        Me.suu2.Margin = New System.Windows.Forms.Padding(0)
        Me.suu2.Name = "suu2"
        Me.suu2.shoketa = 0
        Me.suu2.Shosu = False
        Me.suu2.Size = New System.Drawing.Size(35, 20)
        Me.suu2.TabEnter = True
        Me.suu2.TabIndex = 33
        Me.suu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu2.Value = "0"
        Me.suu2.zeroketa = 4
        'suu3
        Me.suu3.Canma = True
        Me.suu3.hyozero = False
        Me.suu3.Location = New System.Drawing.Point(122, 40)
        Me.suu3.Margin = New System.Windows.Forms.Padding(0)
        Me.suu3.Name = "suu3"
        Me.suu3.shoketa = 0
        Me.suu3.Shosu = False
        Me.suu3.Size = New System.Drawing.Size(35, 20)
        Me.suu3.TabEnter = True
        Me.suu3.TabIndex = 34
        Me.suu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu3.Value = "0"
        Me.suu3.zeroketa = 4
        'suu4
        Me.suu4.Canma = True
        Me.suu4.hyozero = False
        Me.suu4.Location = New System.Drawing.Point(122, 60)
        Me.suu4.Margin = New System.Windows.Forms.Padding(0)
        Me.suu4.Name = "suu4"
        Me.suu4.shoketa = 0
        Me.suu4.Shosu = False
        Me.suu4.Size = New System.Drawing.Size(35, 20)
        Me.suu4.TabEnter = True
        Me.suu4.TabIndex = 35
        Me.suu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu4.Value = "0"
        Me.suu4.zeroketa = 4
        'suu5
        Me.suu5.Canma = True
        Me.suu5.hyozero = False
        Me.suu5.Location = New System.Drawing.Point(122, 80)
        Me.suu5.Margin = New System.Windows.Forms.Padding(0)
        Me.suu5.Name = "suu5"
        Me.suu5.shoketa = 0
        Me.suu5.Shosu = False
        Me.suu5.Size = New System.Drawing.Size(35, 20)
        Me.suu5.TabEnter = True
        Me.suu5.TabIndex = 36
        Me.suu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu5.Value = "0"
        Me.suu5.zeroketa = 4
        'suu6
        Me.suu6.Canma = True
        Me.suu6.hyozero = False
        Me.suu6.Location = New System.Drawing.Point(122, 100)
        Me.suu6.Margin = New System.Windows.Forms.Padding(0)
        Me.suu6.Name = "suu6"
        Me.suu6.shoketa = 0
        Me.suu6.Shosu = False
        Me.suu6.Size = New System.Drawing.Size(35, 20)
        Me.suu6.TabEnter = True
        Me.suu6.TabIndex = 37
        Me.suu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu6.Value = "0"
        Me.suu6.zeroketa = 4
        'suu7
        Me.suu7.Canma = True
        Me.suu7.hyozero = False
        Me.suu7.Location = New System.Drawing.Point(122, 120)
        Me.suu7.Margin = New System.Windows.Forms.Padding(0)
        Me.suu7.Name = "suu7"
        Me.suu7.shoketa = 0
        Me.suu7.Shosu = False
        Me.suu7.Size = New System.Drawing.Size(35, 20)
        Me.suu7.TabEnter = True
        Me.suu7.TabIndex = 38
        Me.suu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu7.Value = "0"
        Me.suu7.zeroketa = 4
        'suu8
        Me.suu8.Canma = True
        Me.suu8.hyozero = False
        Me.suu8.Location = New System.Drawing.Point(122, 140)
        Me.suu8.Margin = New System.Windows.Forms.Padding(0)
        Me.suu8.Name = "suu8"
        Me.suu8.shoketa = 0
        Me.suu8.Shosu = False
        Me.suu8.Size = New System.Drawing.Size(35, 20)
        Me.suu8.TabEnter = True
        Me.suu8.TabIndex = 39
        Me.suu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu8.Value = "0"
        Me.suu8.zeroketa = 4
        'suu9
        Me.suu9.Canma = True
        Me.suu9.hyozero = False
        Me.suu9.Location = New System.Drawing.Point(122, 160)
        Me.suu9.Margin = New System.Windows.Forms.Padding(0)
        Me.suu9.Name = "suu9"
        Me.suu9.shoketa = 0
        Me.suu9.Shosu = False
        Me.suu9.Size = New System.Drawing.Size(35, 20)
        Me.suu9.TabEnter = True
        Me.suu9.TabIndex = 40
        Me.suu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu9.Value = "0"
        Me.suu9.zeroketa = 4
        'suu10
        Me.suu10.Canma = True
        Me.suu10.hyozero = False
        Me.suu10.Location = New System.Drawing.Point(122, 180)
        Me.suu10.Margin = New System.Windows.Forms.Padding(0)
        Me.suu10.Name = "suu10"
        Me.suu10.shoketa = 0
        Me.suu10.Shosu = False
        Me.suu10.Size = New System.Drawing.Size(35, 20)
        Me.suu10.TabEnter = True
        Me.suu10.TabIndex = 41
        Me.suu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu10.Value = "0"
        Me.suu10.zeroketa = 4
        'suu11
        Me.suu11.Canma = True
        Me.suu11.hyozero = False
        Me.suu11.Location = New System.Drawing.Point(122, 200)
        Me.suu11.Margin = New System.Windows.Forms.Padding(0)
        Me.suu11.Name = "suu11"
        Me.suu11.shoketa = 0
        Me.suu11.Shosu = False
        Me.suu11.Size = New System.Drawing.Size(35, 20)
        Me.suu11.TabEnter = True
        Me.suu11.TabIndex = 42
        Me.suu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu11.Value = "0"
        Me.suu11.zeroketa = 4
        'suu12
        Me.suu12.Canma = True
        Me.suu12.hyozero = False
        Me.suu12.Location = New System.Drawing.Point(122, 220)
        Me.suu12.Margin = New System.Windows.Forms.Padding(0)
        Me.suu12.Name = "suu12"
        Me.suu12.shoketa = 0
        Me.suu12.Shosu = False
        Me.suu12.Size = New System.Drawing.Size(35, 20)
        Me.suu12.TabEnter = True
        Me.suu12.TabIndex = 43
        Me.suu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu12.Value = "0"
        Me.suu12.zeroketa = 4
        'suukei
        Me.suukei.Canma = True
        Me.suukei.Enabled = False
        Me.suukei.hyozero = False
        Me.suukei.Location = New System.Drawing.Point(122, 240)
        Me.suukei.Margin = New System.Windows.Forms.Padding(0)
        Me.suukei.Name = "suukei"
        Me.suukei.shoketa = 0
        Me.suukei.Shosu = False
        Me.suukei.Size = New System.Drawing.Size(35, 20)
        Me.suukei.TabEnter = True
        Me.suukei.TabIndex = 44
        Me.suukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suukei.Value = "0"
        Me.suukei.zeroketa = 4
        'suu13
        Me.suu13.Canma = True
        Me.suu13.hyozero = False
        Me.suu13.Location = New System.Drawing.Point(122, 260)
        Me.suu13.Margin = New System.Windows.Forms.Padding(0)
        Me.suu13.Name = "suu13"
        Me.suu13.shoketa = 0
        Me.suu13.Shosu = False
        Me.suu13.Size = New System.Drawing.Size(35, 20)
        Me.suu13.TabEnter = True
        Me.suu13.TabIndex = 45
        Me.suu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suu13.Value = "0"
        Me.suu13.zeroketa = 4
        'Label27
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(1065, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 28)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "員数"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'frmgaidatanyu
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1130, 366)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmgaidatanyu"
        Me.Text = "概況データ入力"
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Textex8 As CsmCtl.textex
    Friend WithEvents Textex7 As CsmCtl.textex
    Friend WithEvents Textex6 As CsmCtl.textex
    Friend WithEvents Textex5 As CsmCtl.textex
    Friend WithEvents Textex4 As CsmCtl.textex
    Friend WithEvents Textex3 As CsmCtl.textex
    Friend WithEvents Textex2 As CsmCtl.textex
    Friend WithEvents Textex1 As CsmCtl.textex
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Textex9 As CsmCtl.textex
    Friend WithEvents Textex10 As CsmCtl.textex
    Friend WithEvents Textex11 As CsmCtl.textex
    Friend WithEvents Textex12 As CsmCtl.textex
    Friend WithEvents Textex13 As CsmCtl.textex
    Friend WithEvents Textex14 As CsmCtl.textex
    Friend WithEvents Textex15 As CsmCtl.textex
    Friend WithEvents Textex16 As CsmCtl.textex
    Friend WithEvents Textex17 As CsmCtl.textex
    Friend WithEvents Textex18 As CsmCtl.textex
    Friend WithEvents Textex19 As CsmCtl.textex
    Friend WithEvents Textex20 As CsmCtl.textex
    Friend WithEvents Textex21 As CsmCtl.textex
    Friend WithEvents Textex22 As CsmCtl.textex
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents suu1 As CsmCtl.textex
    Friend WithEvents suu2 As CsmCtl.textex
    Friend WithEvents suu3 As CsmCtl.textex
    Friend WithEvents suu4 As CsmCtl.textex
    Friend WithEvents suu5 As CsmCtl.textex
    Friend WithEvents suu6 As CsmCtl.textex
    Friend WithEvents suu7 As CsmCtl.textex
    Friend WithEvents suu8 As CsmCtl.textex
    Friend WithEvents suu9 As CsmCtl.textex
    Friend WithEvents suu10 As CsmCtl.textex
    Friend WithEvents suu11 As CsmCtl.textex
    Friend WithEvents suu12 As CsmCtl.textex
    Friend WithEvents suukei As CsmCtl.textex
    Friend WithEvents suu13 As CsmCtl.textex
    Friend WithEvents Label27 As System.Windows.Forms.Label
End Class
