<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkisyuzan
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
        Me.hojokarinyu = New CsmCtl.textex()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hojokasinyu = New CsmCtl.textex()
        Me.hojonyu = New CsmCtl.textex()
        Me.lblkirikae = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.kamokuhyou = New System.Windows.Forms.Panel()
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
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.hojokamonyu = New CsmCtl.textex()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.hokamokumei = New System.Windows.Forms.Label()
        Me.sehojomei = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.goukeisagaku = New CsmCtl.textex()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.goukeikasi = New CsmCtl.textex()
        Me.goukeikari = New CsmCtl.textex()
        Me.kasinyu = New CsmCtl.textex()
        Me.karinyu = New CsmCtl.textex()
        Me.kamokunyu = New CsmCtl.textex()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sagaku = New CsmCtl.textex()
        Me.kasigoukei = New CsmCtl.textex()
        Me.karigoukei = New CsmCtl.textex()
        Me.kasinyu1 = New CsmCtl.textex()
        Me.karinyu1 = New CsmCtl.textex()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.kamokumei = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.kamokuhyou.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'hojokarinyu
        '
        Me.hojokarinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hojokarinyu.Canma = True
        Me.hojokarinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hojokarinyu.hyozero = False
        Me.hojokarinyu.Location = New System.Drawing.Point(185, 138)
        Me.hojokarinyu.Name = "hojokarinyu"
        Me.hojokarinyu.shoketa = 0
        Me.hojokarinyu.Shosu = False
        Me.hojokarinyu.Size = New System.Drawing.Size(114, 15)
        Me.hojokarinyu.TabEnter = True
        Me.hojokarinyu.TabIndex = 130
        Me.hojokarinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hojokarinyu.Value = "0"
        Me.hojokarinyu.zeroketa = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(515, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(291, 49)
        Me.Label2.TabIndex = 122
        Me.Label2.Text = "期首：平成　　年　　月　　日"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hojokasinyu
        '
        Me.hojokasinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hojokasinyu.Canma = True
        Me.hojokasinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hojokasinyu.hyozero = False
        Me.hojokasinyu.Location = New System.Drawing.Point(327, 138)
        Me.hojokasinyu.Name = "hojokasinyu"
        Me.hojokasinyu.shoketa = 0
        Me.hojokasinyu.Shosu = False
        Me.hojokasinyu.Size = New System.Drawing.Size(114, 15)
        Me.hojokasinyu.TabEnter = True
        Me.hojokasinyu.TabIndex = 131
        Me.hojokasinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hojokasinyu.Value = "0"
        Me.hojokasinyu.zeroketa = 4
        '
        'hojonyu
        '
        Me.hojonyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hojonyu.Canma = False
        Me.hojonyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hojonyu.hyozero = False
        Me.hojonyu.Location = New System.Drawing.Point(27, 138)
        Me.hojonyu.MaxLength = 2
        Me.hojonyu.Name = "hojonyu"
        Me.hojonyu.shoketa = 0
        Me.hojonyu.Shosu = False
        Me.hojonyu.Size = New System.Drawing.Size(29, 18)
        Me.hojonyu.TabEnter = True
        Me.hojonyu.TabIndex = 129
        Me.hojonyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hojonyu.Value = "0"
        Me.hojonyu.zeroketa = 4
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
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 129)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 32)
        Me.Label23.TabIndex = 127
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel1)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(169, 9)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 162)
        Me.kamokuhyou.TabIndex = 125
        Me.kamokuhyou.Visible = False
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
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 32)
        Me.Label22.TabIndex = 128
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.BurlyWood
        Me.Panel2.Controls.Add(Me.hojokasinyu)
        Me.Panel2.Controls.Add(Me.hojokarinyu)
        Me.Panel2.Controls.Add(Me.hojonyu)
        Me.Panel2.Controls.Add(Me.hojokamonyu)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.hokamokumei)
        Me.Panel2.Controls.Add(Me.sehojomei)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Location = New System.Drawing.Point(507, 244)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(458, 193)
        Me.Panel2.TabIndex = 124
        '
        'hojokamonyu
        '
        Me.hojokamonyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hojokamonyu.Canma = False
        Me.hojokamonyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hojokamonyu.hyozero = False
        Me.hojokamonyu.Location = New System.Drawing.Point(15, 70)
        Me.hojokamonyu.Name = "hojokamonyu"
        Me.hojokamonyu.shoketa = 0
        Me.hojokamonyu.Shosu = False
        Me.hojokamonyu.Size = New System.Drawing.Size(41, 15)
        Me.hojokamonyu.TabEnter = True
        Me.hojokamonyu.TabIndex = 128
        Me.hojokamonyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.hojokamonyu.Value = "0"
        Me.hojokamonyu.zeroketa = 4
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(316, 127)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(135, 32)
        Me.Label20.TabIndex = 122
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(175, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(135, 32)
        Me.Label19.TabIndex = 121
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hokamokumei
        '
        Me.hokamokumei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokamokumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hokamokumei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hokamokumei.Location = New System.Drawing.Point(69, 61)
        Me.hokamokumei.Name = "hokamokumei"
        Me.hokamokumei.Size = New System.Drawing.Size(190, 32)
        Me.hokamokumei.TabIndex = 115
        Me.hokamokumei.Text = "科目名"
        Me.hokamokumei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sehojomei
        '
        Me.sehojomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sehojomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sehojomei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sehojomei.Location = New System.Drawing.Point(62, 129)
        Me.sehojomei.Name = "sehojomei"
        Me.sehojomei.Size = New System.Drawing.Size(107, 32)
        Me.sehojomei.TabIndex = 108
        Me.sehojomei.Text = "補助"
        Me.sehojomei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(316, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 32)
        Me.Label18.TabIndex = 100
        Me.Label18.Text = "貸方"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(175, 97)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 32)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "借方"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(161, 32)
        Me.Label16.TabIndex = 98
        Me.Label16.Text = "補助名"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(132, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(208, 37)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "補助残入力"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Font = New System.Drawing.Font("HG正楷書体-PRO", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(857, 188)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 35)
        Me.Button1.TabIndex = 123
        Me.Button1.Text = "入力終了"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'goukeisagaku
        '
        Me.goukeisagaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.goukeisagaku.Canma = True
        Me.goukeisagaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.goukeisagaku.hyozero = False
        Me.goukeisagaku.Location = New System.Drawing.Point(301, 251)
        Me.goukeisagaku.Name = "goukeisagaku"
        Me.goukeisagaku.shoketa = 0
        Me.goukeisagaku.Shosu = False
        Me.goukeisagaku.Size = New System.Drawing.Size(114, 15)
        Me.goukeisagaku.TabEnter = True
        Me.goukeisagaku.TabIndex = 132
        Me.goukeisagaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goukeisagaku.Value = "0"
        Me.goukeisagaku.zeroketa = 4
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.goukeisagaku)
        Me.Panel1.Controls.Add(Me.goukeikasi)
        Me.Panel1.Controls.Add(Me.goukeikari)
        Me.Panel1.Controls.Add(Me.kasinyu)
        Me.Panel1.Controls.Add(Me.karinyu)
        Me.Panel1.Controls.Add(Me.kamokunyu)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.sagaku)
        Me.Panel1.Controls.Add(Me.kasigoukei)
        Me.Panel1.Controls.Add(Me.karigoukei)
        Me.Panel1.Controls.Add(Me.kasinyu1)
        Me.Panel1.Controls.Add(Me.karinyu1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.kamokumei)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(22, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(479, 296)
        Me.Panel1.TabIndex = 121
        '
        'goukeikasi
        '
        Me.goukeikasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.goukeikasi.Canma = True
        Me.goukeikasi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.goukeikasi.hyozero = False
        Me.goukeikasi.Location = New System.Drawing.Point(163, 253)
        Me.goukeikasi.Name = "goukeikasi"
        Me.goukeikasi.shoketa = 0
        Me.goukeikasi.Shosu = False
        Me.goukeikasi.Size = New System.Drawing.Size(114, 15)
        Me.goukeikasi.TabEnter = True
        Me.goukeikasi.TabIndex = 131
        Me.goukeikasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goukeikasi.Value = "0"
        Me.goukeikasi.zeroketa = 4
        '
        'goukeikari
        '
        Me.goukeikari.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.goukeikari.Canma = True
        Me.goukeikari.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.goukeikari.hyozero = False
        Me.goukeikari.Location = New System.Drawing.Point(32, 251)
        Me.goukeikari.Name = "goukeikari"
        Me.goukeikari.shoketa = 0
        Me.goukeikari.Shosu = False
        Me.goukeikari.Size = New System.Drawing.Size(114, 15)
        Me.goukeikari.TabEnter = True
        Me.goukeikari.TabIndex = 130
        Me.goukeikari.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goukeikari.Value = "0"
        Me.goukeikari.zeroketa = 4
        '
        'kasinyu
        '
        Me.kasinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kasinyu.Canma = True
        Me.kasinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu.hyozero = False
        Me.kasinyu.Location = New System.Drawing.Point(321, 129)
        Me.kasinyu.Name = "kasinyu"
        Me.kasinyu.shoketa = 0
        Me.kasinyu.Shosu = False
        Me.kasinyu.Size = New System.Drawing.Size(114, 15)
        Me.kasinyu.TabEnter = True
        Me.kasinyu.TabIndex = 129
        Me.kasinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu.Value = "0"
        Me.kasinyu.zeroketa = 4
        '
        'karinyu
        '
        Me.karinyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.karinyu.Canma = True
        Me.karinyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu.hyozero = False
        Me.karinyu.Location = New System.Drawing.Point(189, 130)
        Me.karinyu.Name = "karinyu"
        Me.karinyu.shoketa = 0
        Me.karinyu.Shosu = False
        Me.karinyu.Size = New System.Drawing.Size(114, 15)
        Me.karinyu.TabEnter = True
        Me.karinyu.TabIndex = 128
        Me.karinyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu.Value = "0"
        Me.karinyu.zeroketa = 4
        '
        'kamokunyu
        '
        Me.kamokunyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kamokunyu.Canma = False
        Me.kamokunyu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kamokunyu.hyozero = False
        Me.kamokunyu.Location = New System.Drawing.Point(26, 128)
        Me.kamokunyu.MaxLength = 3
        Me.kamokunyu.Name = "kamokunyu"
        Me.kamokunyu.shoketa = 0
        Me.kamokunyu.Shosu = False
        Me.kamokunyu.Size = New System.Drawing.Size(35, 15)
        Me.kamokunyu.TabEnter = False
        Me.kamokunyu.TabIndex = 127
        Me.kamokunyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kamokunyu.Value = "0"
        Me.kamokunyu.zeroketa = 4
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 32)
        Me.Label21.TabIndex = 125
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(283, 242)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(135, 32)
        Me.Label15.TabIndex = 124
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(147, 241)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 32)
        Me.Label13.TabIndex = 123
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 241)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 32)
        Me.Label12.TabIndex = 122
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(309, 118)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 32)
        Me.Label11.TabIndex = 121
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(174, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 32)
        Me.Label6.TabIndex = 120
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sagaku
        '
        Me.sagaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sagaku.Canma = True
        Me.sagaku.hyozero = False
        Me.sagaku.Location = New System.Drawing.Point(309, 251)
        Me.sagaku.Name = "sagaku"
        Me.sagaku.shoketa = 0
        Me.sagaku.Shosu = False
        Me.sagaku.Size = New System.Drawing.Size(106, 15)
        Me.sagaku.TabEnter = True
        Me.sagaku.TabIndex = 119
        Me.sagaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sagaku.Value = "0"
        Me.sagaku.zeroketa = 4
        '
        'kasigoukei
        '
        Me.kasigoukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasigoukei.Canma = True
        Me.kasigoukei.hyozero = False
        Me.kasigoukei.Location = New System.Drawing.Point(171, 251)
        Me.kasigoukei.Name = "kasigoukei"
        Me.kasigoukei.shoketa = 0
        Me.kasigoukei.Shosu = False
        Me.kasigoukei.Size = New System.Drawing.Size(106, 15)
        Me.kasigoukei.TabEnter = True
        Me.kasigoukei.TabIndex = 118
        Me.kasigoukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasigoukei.Value = "0"
        Me.kasigoukei.zeroketa = 4
        '
        'karigoukei
        '
        Me.karigoukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karigoukei.Canma = True
        Me.karigoukei.hyozero = False
        Me.karigoukei.Location = New System.Drawing.Point(35, 251)
        Me.karigoukei.Name = "karigoukei"
        Me.karigoukei.shoketa = 0
        Me.karigoukei.Shosu = False
        Me.karigoukei.Size = New System.Drawing.Size(106, 15)
        Me.karigoukei.TabEnter = True
        Me.karigoukei.TabIndex = 117
        Me.karigoukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karigoukei.Value = "0"
        Me.karigoukei.zeroketa = 4
        '
        'kasinyu1
        '
        Me.kasinyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu1.Canma = True
        Me.kasinyu1.hyozero = False
        Me.kasinyu1.Location = New System.Drawing.Point(329, 128)
        Me.kasinyu1.Name = "kasinyu1"
        Me.kasinyu1.shoketa = 0
        Me.kasinyu1.Shosu = False
        Me.kasinyu1.Size = New System.Drawing.Size(106, 15)
        Me.kasinyu1.TabEnter = True
        Me.kasinyu1.TabIndex = 116
        Me.kasinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu1.Value = "0"
        Me.kasinyu1.zeroketa = 4
        '
        'karinyu1
        '
        Me.karinyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu1.Canma = True
        Me.karinyu1.hyozero = False
        Me.karinyu1.Location = New System.Drawing.Point(197, 128)
        Me.karinyu1.Name = "karinyu1"
        Me.karinyu1.shoketa = 0
        Me.karinyu1.Shosu = False
        Me.karinyu1.Size = New System.Drawing.Size(106, 15)
        Me.karinyu1.TabEnter = True
        Me.karinyu1.TabIndex = 115
        Me.karinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu1.Value = "0"
        Me.karinyu1.zeroketa = 4
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(283, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 32)
        Me.Label10.TabIndex = 113
        Me.Label10.Text = "差額"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(147, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 32)
        Me.Label9.TabIndex = 112
        Me.Label9.Text = "貸方合計"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 32)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "借方合計"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(405, 32)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "合計表示"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kamokumei
        '
        Me.kamokumei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kamokumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kamokumei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kamokumei.Location = New System.Drawing.Point(67, 118)
        Me.kamokumei.Name = "kamokumei"
        Me.kamokumei.Size = New System.Drawing.Size(107, 32)
        Me.kamokumei.TabIndex = 107
        Me.kamokumei.Text = "科目名"
        Me.kamokumei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(309, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 32)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "貸方"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(174, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 32)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "借方"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 32)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "勘定科目"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(340, 49)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "期首残入力"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmkisyuzan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 482)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmkisyuzan"
        Me.Text = "期首残の入力"
        Me.kamokuhyou.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hojokarinyu As CsmCtl.textex
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hojokasinyu As CsmCtl.textex
    Friend WithEvents hojonyu As CsmCtl.textex
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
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
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents hojokamonyu As CsmCtl.textex
    Friend WithEvents hokamokumei As System.Windows.Forms.Label
    Friend WithEvents sehojomei As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents goukeisagaku As CsmCtl.textex
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents goukeikasi As CsmCtl.textex
    Friend WithEvents goukeikari As CsmCtl.textex
    Friend WithEvents kasinyu As CsmCtl.textex
    Friend WithEvents karinyu As CsmCtl.textex
    Friend WithEvents kamokunyu As CsmCtl.textex
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sagaku As CsmCtl.textex
    Friend WithEvents kasigoukei As CsmCtl.textex
    Friend WithEvents karigoukei As CsmCtl.textex
    Friend WithEvents kasinyu1 As CsmCtl.textex
    Friend WithEvents karinyu1 As CsmCtl.textex
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents kamokumei As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
