<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmzenkizan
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
        Me.lblkamo = New System.Windows.Forms.Label
        Me.lblkamoku1 = New System.Windows.Forms.Label
        Me.lblkamoku2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.suihojonyu = New CsmCtl.textex
        Me.suikamokunyu = New CsmCtl.textex
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.suihojomei = New System.Windows.Forms.Label
        Me.suikamokumei = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.tukihyouji1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.karinyu1 = New CsmCtl.textex
        Me.karinyu2 = New CsmCtl.textex
        Me.karinyu3 = New CsmCtl.textex
        Me.karinyu4 = New CsmCtl.textex
        Me.karinyu5 = New CsmCtl.textex
        Me.karinyu6 = New CsmCtl.textex
        Me.karinyu7 = New CsmCtl.textex
        Me.kasinyu1 = New CsmCtl.textex
        Me.kasinyu2 = New CsmCtl.textex
        Me.kasinyu3 = New CsmCtl.textex
        Me.kasinyu4 = New CsmCtl.textex
        Me.kasinyu5 = New CsmCtl.textex
        Me.kasinyu6 = New CsmCtl.textex
        Me.kasinyu7 = New CsmCtl.textex
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.karinyu8 = New CsmCtl.textex
        Me.karinyu9 = New CsmCtl.textex
        Me.karinyu10 = New CsmCtl.textex
        Me.karinyu11 = New CsmCtl.textex
        Me.karinyu12 = New CsmCtl.textex
        Me.karinyu13 = New CsmCtl.textex
        Me.karinyu14 = New CsmCtl.textex
        Me.kasinyu8 = New CsmCtl.textex
        Me.kasinyu9 = New CsmCtl.textex
        Me.kasinyu10 = New CsmCtl.textex
        Me.kasinyu11 = New CsmCtl.textex
        Me.kasinyu12 = New CsmCtl.textex
        Me.kasinyu13 = New CsmCtl.textex
        Me.kasinyu14 = New CsmCtl.textex
        Me.lblkirikae = New System.Windows.Forms.Label
        Me.lblkamoku3 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblkamoku4 = New System.Windows.Forms.Label
        Me.lblkamoku5 = New System.Windows.Forms.Label
        Me.lblkamoku6 = New System.Windows.Forms.Label
        Me.lblkamoku7 = New System.Windows.Forms.Label
        Me.lblkamoku8 = New System.Windows.Forms.Label
        Me.lblkamoku9 = New System.Windows.Forms.Label
        Me.lblkamoku10 = New System.Windows.Forms.Label
        Me.lblkamoku11 = New System.Windows.Forms.Label
        Me.lblkamoku12 = New System.Windows.Forms.Label
        Me.lblkamoku13 = New System.Windows.Forms.Label
        Me.lblkamoku14 = New System.Windows.Forms.Label
        Me.lblkamoku15 = New System.Windows.Forms.Label
        Me.lblupdn = New System.Windows.Forms.Label
        Me.kamokuhyou = New System.Windows.Forms.Panel
        Me.lblhyoudai = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.kamokuhyou.SuspendLayout()
        Me.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.suihojonyu)
        Me.Panel1.Controls.Add(Me.suikamokunyu)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.suihojomei)
        Me.Panel1.Controls.Add(Me.suikamokumei)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(73, 178)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(654, 237)
        Me.Panel1.TabIndex = 123
        '
        'suihojonyu
        '
        Me.suihojonyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suihojonyu.Canma = False
        Me.suihojonyu.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suihojonyu.hyozero = False
        Me.suihojonyu.Location = New System.Drawing.Point(228, 56)
        Me.suihojonyu.Margin = New System.Windows.Forms.Padding(0)
        Me.suihojonyu.Name = "suihojonyu"
        Me.suihojonyu.shoketa = 0
        Me.suihojonyu.Shosu = False
        Me.suihojonyu.Size = New System.Drawing.Size(29, 18)
        Me.suihojonyu.TabEnter = True
        Me.suihojonyu.TabIndex = 17
        Me.suihojonyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suihojonyu.Value = "0"
        Me.suihojonyu.zeroketa = 4
        '
        'suikamokunyu
        '
        Me.suikamokunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suikamokunyu.Canma = False
        Me.suikamokunyu.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suikamokunyu.hyozero = False
        Me.suikamokunyu.Location = New System.Drawing.Point(100, 56)
        Me.suikamokunyu.Margin = New System.Windows.Forms.Padding(0)
        Me.suikamokunyu.Name = "suikamokunyu"
        Me.suikamokunyu.shoketa = 0
        Me.suikamokunyu.Shosu = False
        Me.suikamokunyu.Size = New System.Drawing.Size(58, 18)
        Me.suikamokunyu.TabEnter = False
        Me.suikamokunyu.TabIndex = 16
        Me.suikamokunyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.suikamokunyu.Value = "0"
        Me.suikamokunyu.zeroketa = 4
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(501, 83)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 18)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "貸方"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(391, 83)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 18)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "借方"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(350, 83)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 18)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "月"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(240, 83)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 18)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "貸方"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(130, 83)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 18)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "借方"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(89, 83)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 18)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "月"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(554, 47)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(77, 27)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "終了"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(477, 47)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(77, 27)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "しない"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(394, 47)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(77, 27)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "書き込む"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(391, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 27)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "前々期"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(296, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 27)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "前期"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'suihojomei
        '
        Me.suihojomei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suihojomei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suihojomei.Location = New System.Drawing.Point(257, 56)
        Me.suihojomei.Margin = New System.Windows.Forms.Padding(0)
        Me.suihojomei.Name = "suihojomei"
        Me.suihojomei.Size = New System.Drawing.Size(70, 18)
        Me.suihojomei.TabIndex = 4
        Me.suihojomei.Text = "補助名"
        Me.suihojomei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'suikamokumei
        '
        Me.suikamokumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suikamokumei.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suikamokumei.Location = New System.Drawing.Point(158, 56)
        Me.suikamokumei.Margin = New System.Windows.Forms.Padding(0)
        Me.suikamokumei.Name = "suikamokumei"
        Me.suikamokumei.Size = New System.Drawing.Size(70, 18)
        Me.suikamokumei.TabIndex = 3
        Me.suikamokumei.Text = "科目名"
        Me.suikamokumei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(30, 56)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 18)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "勘定科目"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(77, 13)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(172, 28)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "前期　発生額入力"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.tukihyouji1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu1)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu2)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu3)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu4)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu5)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu6)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu7)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu1)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu2)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu3)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu4)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu5)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu6)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label14)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu8)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu9)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu10)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu11)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu12)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu13)
        Me.FlowLayoutPanel1.Controls.Add(Me.karinyu14)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu8)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu9)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu10)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu11)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu12)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu13)
        Me.FlowLayoutPanel1.Controls.Add(Me.kasinyu14)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(88, 100)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(543, 134)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'tukihyouji1
        '
        Me.tukihyouji1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tukihyouji1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tukihyouji1.Location = New System.Drawing.Point(0, 0)
        Me.tukihyouji1.Margin = New System.Windows.Forms.Padding(0)
        Me.tukihyouji1.Name = "tukihyouji1"
        Me.tukihyouji1.Size = New System.Drawing.Size(41, 18)
        Me.tukihyouji1.TabIndex = 0
        Me.tukihyouji1.Tag = "1"
        Me.tukihyouji1.Text = "期首"
        Me.tukihyouji1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "3"
        Me.Label2.Text = "4"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 36)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "3"
        Me.Label3.Text = "5"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 54)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Tag = "3"
        Me.Label4.Text = "6"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 72)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Tag = "3"
        Me.Label5.Text = "7"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 90)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.Tag = "3"
        Me.Label6.Text = "8"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 108)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Tag = "3"
        Me.Label7.Text = "9"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'karinyu1
        '
        Me.karinyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu1.Canma = True
        Me.karinyu1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu1.hyozero = False
        Me.karinyu1.Location = New System.Drawing.Point(41, 0)
        Me.karinyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu1.Name = "karinyu1"
        Me.karinyu1.shoketa = 0
        Me.karinyu1.Shosu = False
        Me.karinyu1.Size = New System.Drawing.Size(110, 18)
        Me.karinyu1.TabEnter = True
        Me.karinyu1.TabIndex = 1
        Me.karinyu1.Tag = "1"
        Me.karinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu1.Value = "0"
        Me.karinyu1.zeroketa = 4
        '
        'karinyu2
        '
        Me.karinyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu2.Canma = True
        Me.karinyu2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu2.hyozero = False
        Me.karinyu2.Location = New System.Drawing.Point(41, 18)
        Me.karinyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu2.Name = "karinyu2"
        Me.karinyu2.shoketa = 0
        Me.karinyu2.Shosu = False
        Me.karinyu2.Size = New System.Drawing.Size(110, 18)
        Me.karinyu2.TabEnter = True
        Me.karinyu2.TabIndex = 7
        Me.karinyu2.Tag = "1"
        Me.karinyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu2.Value = "0"
        Me.karinyu2.zeroketa = 4
        '
        'karinyu3
        '
        Me.karinyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu3.Canma = True
        Me.karinyu3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu3.hyozero = False
        Me.karinyu3.Location = New System.Drawing.Point(41, 36)
        Me.karinyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu3.Name = "karinyu3"
        Me.karinyu3.shoketa = 0
        Me.karinyu3.Shosu = False
        Me.karinyu3.Size = New System.Drawing.Size(110, 18)
        Me.karinyu3.TabEnter = True
        Me.karinyu3.TabIndex = 8
        Me.karinyu3.Tag = "1"
        Me.karinyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu3.Value = "0"
        Me.karinyu3.zeroketa = 4
        '
        'karinyu4
        '
        Me.karinyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu4.Canma = True
        Me.karinyu4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu4.hyozero = False
        Me.karinyu4.Location = New System.Drawing.Point(41, 54)
        Me.karinyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu4.Name = "karinyu4"
        Me.karinyu4.shoketa = 0
        Me.karinyu4.Shosu = False
        Me.karinyu4.Size = New System.Drawing.Size(110, 18)
        Me.karinyu4.TabEnter = True
        Me.karinyu4.TabIndex = 9
        Me.karinyu4.Tag = "1"
        Me.karinyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu4.Value = "0"
        Me.karinyu4.zeroketa = 4
        '
        'karinyu5
        '
        Me.karinyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu5.Canma = True
        Me.karinyu5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu5.hyozero = False
        Me.karinyu5.Location = New System.Drawing.Point(41, 72)
        Me.karinyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu5.Name = "karinyu5"
        Me.karinyu5.shoketa = 0
        Me.karinyu5.Shosu = False
        Me.karinyu5.Size = New System.Drawing.Size(110, 18)
        Me.karinyu5.TabEnter = True
        Me.karinyu5.TabIndex = 10
        Me.karinyu5.Tag = "1"
        Me.karinyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu5.Value = "0"
        Me.karinyu5.zeroketa = 4
        '
        'karinyu6
        '
        Me.karinyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu6.Canma = True
        Me.karinyu6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu6.hyozero = False
        Me.karinyu6.Location = New System.Drawing.Point(41, 90)
        Me.karinyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu6.Name = "karinyu6"
        Me.karinyu6.shoketa = 0
        Me.karinyu6.Shosu = False
        Me.karinyu6.Size = New System.Drawing.Size(110, 18)
        Me.karinyu6.TabEnter = True
        Me.karinyu6.TabIndex = 11
        Me.karinyu6.Tag = "1"
        Me.karinyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu6.Value = "0"
        Me.karinyu6.zeroketa = 4
        '
        'karinyu7
        '
        Me.karinyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu7.Canma = True
        Me.karinyu7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu7.hyozero = False
        Me.karinyu7.Location = New System.Drawing.Point(41, 108)
        Me.karinyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu7.Name = "karinyu7"
        Me.karinyu7.shoketa = 0
        Me.karinyu7.Shosu = False
        Me.karinyu7.Size = New System.Drawing.Size(110, 18)
        Me.karinyu7.TabEnter = True
        Me.karinyu7.TabIndex = 12
        Me.karinyu7.Tag = "1"
        Me.karinyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu7.Value = "0"
        Me.karinyu7.zeroketa = 4
        '
        'kasinyu1
        '
        Me.kasinyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu1.Canma = True
        Me.kasinyu1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu1.hyozero = False
        Me.kasinyu1.Location = New System.Drawing.Point(151, 0)
        Me.kasinyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu1.Name = "kasinyu1"
        Me.kasinyu1.shoketa = 0
        Me.kasinyu1.Shosu = False
        Me.kasinyu1.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu1.TabEnter = True
        Me.kasinyu1.TabIndex = 13
        Me.kasinyu1.Tag = "2"
        Me.kasinyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu1.Value = "0"
        Me.kasinyu1.zeroketa = 4
        '
        'kasinyu2
        '
        Me.kasinyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu2.Canma = True
        Me.kasinyu2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu2.hyozero = False
        Me.kasinyu2.Location = New System.Drawing.Point(151, 18)
        Me.kasinyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu2.Name = "kasinyu2"
        Me.kasinyu2.shoketa = 0
        Me.kasinyu2.Shosu = False
        Me.kasinyu2.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu2.TabEnter = True
        Me.kasinyu2.TabIndex = 14
        Me.kasinyu2.Tag = "2"
        Me.kasinyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu2.Value = "0"
        Me.kasinyu2.zeroketa = 4
        '
        'kasinyu3
        '
        Me.kasinyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu3.Canma = True
        Me.kasinyu3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu3.hyozero = False
        Me.kasinyu3.Location = New System.Drawing.Point(151, 36)
        Me.kasinyu3.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu3.Name = "kasinyu3"
        Me.kasinyu3.shoketa = 0
        Me.kasinyu3.Shosu = False
        Me.kasinyu3.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu3.TabEnter = True
        Me.kasinyu3.TabIndex = 15
        Me.kasinyu3.Tag = "2"
        Me.kasinyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu3.Value = "0"
        Me.kasinyu3.zeroketa = 4
        '
        'kasinyu4
        '
        Me.kasinyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu4.Canma = True
        Me.kasinyu4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu4.hyozero = False
        Me.kasinyu4.Location = New System.Drawing.Point(151, 54)
        Me.kasinyu4.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu4.Name = "kasinyu4"
        Me.kasinyu4.shoketa = 0
        Me.kasinyu4.Shosu = False
        Me.kasinyu4.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu4.TabEnter = True
        Me.kasinyu4.TabIndex = 16
        Me.kasinyu4.Tag = "2"
        Me.kasinyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu4.Value = "0"
        Me.kasinyu4.zeroketa = 4
        '
        'kasinyu5
        '
        Me.kasinyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu5.Canma = True
        Me.kasinyu5.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu5.hyozero = False
        Me.kasinyu5.Location = New System.Drawing.Point(151, 72)
        Me.kasinyu5.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu5.Name = "kasinyu5"
        Me.kasinyu5.shoketa = 0
        Me.kasinyu5.Shosu = False
        Me.kasinyu5.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu5.TabEnter = True
        Me.kasinyu5.TabIndex = 17
        Me.kasinyu5.Tag = "2"
        Me.kasinyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu5.Value = "0"
        Me.kasinyu5.zeroketa = 4
        '
        'kasinyu6
        '
        Me.kasinyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu6.Canma = True
        Me.kasinyu6.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu6.hyozero = False
        Me.kasinyu6.Location = New System.Drawing.Point(151, 90)
        Me.kasinyu6.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu6.Name = "kasinyu6"
        Me.kasinyu6.shoketa = 0
        Me.kasinyu6.Shosu = False
        Me.kasinyu6.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu6.TabEnter = True
        Me.kasinyu6.TabIndex = 18
        Me.kasinyu6.Tag = "2"
        Me.kasinyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu6.Value = "0"
        Me.kasinyu6.zeroketa = 4
        '
        'kasinyu7
        '
        Me.kasinyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu7.Canma = True
        Me.kasinyu7.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu7.hyozero = False
        Me.kasinyu7.Location = New System.Drawing.Point(151, 108)
        Me.kasinyu7.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu7.Name = "kasinyu7"
        Me.kasinyu7.shoketa = 0
        Me.kasinyu7.Shosu = False
        Me.kasinyu7.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu7.TabEnter = True
        Me.kasinyu7.TabIndex = 19
        Me.kasinyu7.Tag = "2"
        Me.kasinyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu7.Value = "0"
        Me.kasinyu7.zeroketa = 4
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(261, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 18)
        Me.Label8.TabIndex = 2
        Me.Label8.Tag = "3"
        Me.Label8.Text = "10"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(261, 18)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 18)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "11"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(261, 36)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 18)
        Me.Label10.TabIndex = 21
        Me.Label10.Tag = "3"
        Me.Label10.Text = "12"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(261, 54)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 18)
        Me.Label11.TabIndex = 22
        Me.Label11.Tag = "3"
        Me.Label11.Text = "1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(261, 72)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 18)
        Me.Label12.TabIndex = 23
        Me.Label12.Tag = "3"
        Me.Label12.Text = "2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(261, 90)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 18)
        Me.Label13.TabIndex = 24
        Me.Label13.Tag = "3"
        Me.Label13.Text = "3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(261, 108)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 25
        Me.Label14.Tag = "2"
        Me.Label14.Text = "決算"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'karinyu8
        '
        Me.karinyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu8.Canma = True
        Me.karinyu8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu8.hyozero = False
        Me.karinyu8.Location = New System.Drawing.Point(302, 0)
        Me.karinyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu8.Name = "karinyu8"
        Me.karinyu8.shoketa = 0
        Me.karinyu8.Shosu = False
        Me.karinyu8.Size = New System.Drawing.Size(110, 18)
        Me.karinyu8.TabEnter = True
        Me.karinyu8.TabIndex = 26
        Me.karinyu8.Tag = "1"
        Me.karinyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu8.Value = "0"
        Me.karinyu8.zeroketa = 4
        '
        'karinyu9
        '
        Me.karinyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu9.Canma = True
        Me.karinyu9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu9.hyozero = False
        Me.karinyu9.Location = New System.Drawing.Point(302, 18)
        Me.karinyu9.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu9.Name = "karinyu9"
        Me.karinyu9.shoketa = 0
        Me.karinyu9.Shosu = False
        Me.karinyu9.Size = New System.Drawing.Size(110, 18)
        Me.karinyu9.TabEnter = True
        Me.karinyu9.TabIndex = 27
        Me.karinyu9.Tag = "1"
        Me.karinyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu9.Value = "0"
        Me.karinyu9.zeroketa = 4
        '
        'karinyu10
        '
        Me.karinyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu10.Canma = True
        Me.karinyu10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu10.hyozero = False
        Me.karinyu10.Location = New System.Drawing.Point(302, 36)
        Me.karinyu10.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu10.Name = "karinyu10"
        Me.karinyu10.shoketa = 0
        Me.karinyu10.Shosu = False
        Me.karinyu10.Size = New System.Drawing.Size(110, 18)
        Me.karinyu10.TabEnter = True
        Me.karinyu10.TabIndex = 28
        Me.karinyu10.Tag = "1"
        Me.karinyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu10.Value = "0"
        Me.karinyu10.zeroketa = 4
        '
        'karinyu11
        '
        Me.karinyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu11.Canma = True
        Me.karinyu11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu11.hyozero = False
        Me.karinyu11.Location = New System.Drawing.Point(302, 54)
        Me.karinyu11.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu11.Name = "karinyu11"
        Me.karinyu11.shoketa = 0
        Me.karinyu11.Shosu = False
        Me.karinyu11.Size = New System.Drawing.Size(110, 18)
        Me.karinyu11.TabEnter = True
        Me.karinyu11.TabIndex = 29
        Me.karinyu11.Tag = "1"
        Me.karinyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu11.Value = "0"
        Me.karinyu11.zeroketa = 4
        '
        'karinyu12
        '
        Me.karinyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu12.Canma = True
        Me.karinyu12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu12.hyozero = False
        Me.karinyu12.Location = New System.Drawing.Point(302, 72)
        Me.karinyu12.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu12.Name = "karinyu12"
        Me.karinyu12.shoketa = 0
        Me.karinyu12.Shosu = False
        Me.karinyu12.Size = New System.Drawing.Size(110, 18)
        Me.karinyu12.TabEnter = True
        Me.karinyu12.TabIndex = 30
        Me.karinyu12.Tag = "1"
        Me.karinyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu12.Value = "0"
        Me.karinyu12.zeroketa = 4
        '
        'karinyu13
        '
        Me.karinyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu13.Canma = True
        Me.karinyu13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu13.hyozero = False
        Me.karinyu13.Location = New System.Drawing.Point(302, 90)
        Me.karinyu13.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu13.Name = "karinyu13"
        Me.karinyu13.shoketa = 0
        Me.karinyu13.Shosu = False
        Me.karinyu13.Size = New System.Drawing.Size(110, 18)
        Me.karinyu13.TabEnter = True
        Me.karinyu13.TabIndex = 31
        Me.karinyu13.Tag = "1"
        Me.karinyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu13.Value = "0"
        Me.karinyu13.zeroketa = 4
        '
        'karinyu14
        '
        Me.karinyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karinyu14.Canma = True
        Me.karinyu14.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karinyu14.hyozero = False
        Me.karinyu14.Location = New System.Drawing.Point(302, 108)
        Me.karinyu14.Margin = New System.Windows.Forms.Padding(0)
        Me.karinyu14.Name = "karinyu14"
        Me.karinyu14.shoketa = 0
        Me.karinyu14.Shosu = False
        Me.karinyu14.Size = New System.Drawing.Size(110, 18)
        Me.karinyu14.TabEnter = True
        Me.karinyu14.TabIndex = 32
        Me.karinyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karinyu14.Value = "0"
        Me.karinyu14.zeroketa = 4
        '
        'kasinyu8
        '
        Me.kasinyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu8.Canma = True
        Me.kasinyu8.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu8.hyozero = False
        Me.kasinyu8.Location = New System.Drawing.Point(412, 0)
        Me.kasinyu8.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu8.Name = "kasinyu8"
        Me.kasinyu8.shoketa = 0
        Me.kasinyu8.Shosu = False
        Me.kasinyu8.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu8.TabEnter = True
        Me.kasinyu8.TabIndex = 33
        Me.kasinyu8.Tag = "2"
        Me.kasinyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu8.Value = "0"
        Me.kasinyu8.zeroketa = 4
        '
        'kasinyu9
        '
        Me.kasinyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu9.Canma = True
        Me.kasinyu9.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu9.hyozero = False
        Me.kasinyu9.Location = New System.Drawing.Point(412, 18)
        Me.kasinyu9.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu9.Name = "kasinyu9"
        Me.kasinyu9.shoketa = 0
        Me.kasinyu9.Shosu = False
        Me.kasinyu9.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu9.TabEnter = True
        Me.kasinyu9.TabIndex = 34
        Me.kasinyu9.Tag = "2"
        Me.kasinyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu9.Value = "0"
        Me.kasinyu9.zeroketa = 4
        '
        'kasinyu10
        '
        Me.kasinyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu10.Canma = True
        Me.kasinyu10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu10.hyozero = False
        Me.kasinyu10.Location = New System.Drawing.Point(412, 36)
        Me.kasinyu10.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu10.Name = "kasinyu10"
        Me.kasinyu10.shoketa = 0
        Me.kasinyu10.Shosu = False
        Me.kasinyu10.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu10.TabEnter = True
        Me.kasinyu10.TabIndex = 35
        Me.kasinyu10.Tag = "2"
        Me.kasinyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu10.Value = "0"
        Me.kasinyu10.zeroketa = 4
        '
        'kasinyu11
        '
        Me.kasinyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu11.Canma = True
        Me.kasinyu11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu11.hyozero = False
        Me.kasinyu11.Location = New System.Drawing.Point(412, 54)
        Me.kasinyu11.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu11.Name = "kasinyu11"
        Me.kasinyu11.shoketa = 0
        Me.kasinyu11.Shosu = False
        Me.kasinyu11.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu11.TabEnter = True
        Me.kasinyu11.TabIndex = 36
        Me.kasinyu11.Tag = "2"
        Me.kasinyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu11.Value = "0"
        Me.kasinyu11.zeroketa = 4
        '
        'kasinyu12
        '
        Me.kasinyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu12.Canma = True
        Me.kasinyu12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu12.hyozero = False
        Me.kasinyu12.Location = New System.Drawing.Point(412, 72)
        Me.kasinyu12.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu12.Name = "kasinyu12"
        Me.kasinyu12.shoketa = 0
        Me.kasinyu12.Shosu = False
        Me.kasinyu12.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu12.TabEnter = True
        Me.kasinyu12.TabIndex = 37
        Me.kasinyu12.Tag = "2"
        Me.kasinyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu12.Value = "0"
        Me.kasinyu12.zeroketa = 4
        '
        'kasinyu13
        '
        Me.kasinyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu13.Canma = True
        Me.kasinyu13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu13.hyozero = False
        Me.kasinyu13.Location = New System.Drawing.Point(412, 90)
        Me.kasinyu13.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu13.Name = "kasinyu13"
        Me.kasinyu13.shoketa = 0
        Me.kasinyu13.Shosu = False
        Me.kasinyu13.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu13.TabEnter = True
        Me.kasinyu13.TabIndex = 38
        Me.kasinyu13.Tag = "2"
        Me.kasinyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu13.Value = "0"
        Me.kasinyu13.zeroketa = 4
        '
        'kasinyu14
        '
        Me.kasinyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasinyu14.Canma = True
        Me.kasinyu14.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kasinyu14.hyozero = False
        Me.kasinyu14.Location = New System.Drawing.Point(412, 108)
        Me.kasinyu14.Margin = New System.Windows.Forms.Padding(0)
        Me.kasinyu14.Name = "kasinyu14"
        Me.kasinyu14.shoketa = 0
        Me.kasinyu14.Shosu = False
        Me.kasinyu14.Size = New System.Drawing.Size(110, 18)
        Me.kasinyu14.TabEnter = True
        Me.kasinyu14.TabIndex = 39
        Me.kasinyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.kasinyu14.Value = "0"
        Me.kasinyu14.zeroketa = 4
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
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku1)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku2)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku3)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku4)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku5)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku6)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku7)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku8)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku9)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku10)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku11)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku12)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku13)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku14)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblkamoku15)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(47, 42)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(619, 107)
        Me.FlowLayoutPanel2.TabIndex = 30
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
        'kamokuhyou
        '
        Me.kamokuhyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kamokuhyou.Controls.Add(Me.lblkirikae)
        Me.kamokuhyou.Controls.Add(Me.lblkamo)
        Me.kamokuhyou.Controls.Add(Me.lblupdn)
        Me.kamokuhyou.Controls.Add(Me.FlowLayoutPanel2)
        Me.kamokuhyou.Controls.Add(Me.lblhyoudai)
        Me.kamokuhyou.Location = New System.Drawing.Point(55, 12)
        Me.kamokuhyou.Name = "kamokuhyou"
        Me.kamokuhyou.Size = New System.Drawing.Size(690, 158)
        Me.kamokuhyou.TabIndex = 124
        Me.kamokuhyou.Visible = False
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
        'frmzenkizan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 427)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Name = "frmzenkizan"
        Me.Text = "前期・前々期の残高入力"
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.kamokuhyou.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lblkamo As System.Windows.Forms.Label
    Public WithEvents lblkamoku1 As System.Windows.Forms.Label
    Public WithEvents lblkamoku2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents suihojonyu As CsmCtl.textex
    Friend WithEvents suikamokunyu As CsmCtl.textex
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents suihojomei As System.Windows.Forms.Label
    Friend WithEvents suikamokumei As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tukihyouji1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents karinyu1 As CsmCtl.textex
    Friend WithEvents karinyu2 As CsmCtl.textex
    Friend WithEvents karinyu3 As CsmCtl.textex
    Friend WithEvents karinyu4 As CsmCtl.textex
    Friend WithEvents karinyu5 As CsmCtl.textex
    Friend WithEvents karinyu6 As CsmCtl.textex
    Friend WithEvents karinyu7 As CsmCtl.textex
    Friend WithEvents kasinyu1 As CsmCtl.textex
    Friend WithEvents kasinyu2 As CsmCtl.textex
    Friend WithEvents kasinyu3 As CsmCtl.textex
    Friend WithEvents kasinyu4 As CsmCtl.textex
    Friend WithEvents kasinyu5 As CsmCtl.textex
    Friend WithEvents kasinyu6 As CsmCtl.textex
    Friend WithEvents kasinyu7 As CsmCtl.textex
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents karinyu8 As CsmCtl.textex
    Friend WithEvents karinyu9 As CsmCtl.textex
    Friend WithEvents karinyu10 As CsmCtl.textex
    Friend WithEvents karinyu11 As CsmCtl.textex
    Friend WithEvents karinyu12 As CsmCtl.textex
    Friend WithEvents karinyu13 As CsmCtl.textex
    Friend WithEvents karinyu14 As CsmCtl.textex
    Friend WithEvents kasinyu8 As CsmCtl.textex
    Friend WithEvents kasinyu9 As CsmCtl.textex
    Friend WithEvents kasinyu10 As CsmCtl.textex
    Friend WithEvents kasinyu11 As CsmCtl.textex
    Friend WithEvents kasinyu12 As CsmCtl.textex
    Friend WithEvents kasinyu13 As CsmCtl.textex
    Friend WithEvents kasinyu14 As CsmCtl.textex
    Friend WithEvents lblkirikae As System.Windows.Forms.Label
    Public WithEvents lblkamoku3 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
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
    Friend WithEvents lblupdn As System.Windows.Forms.Label
    Friend WithEvents kamokuhyou As System.Windows.Forms.Panel
    Friend WithEvents lblhyoudai As System.Windows.Forms.Label
End Class
