<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkeirifd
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
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.sdatanyu3 = New CsmCtl.textex
        Me.sdatanyu4 = New CsmCtl.textex
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.sdatanyu2 = New CsmCtl.textex
        Me.mdatanyu13 = New CsmCtl.textmoji
        Me.mdatanyu12 = New CsmCtl.textmoji
        Me.Button3 = New System.Windows.Forms.Button
        Me.mdatanyu11 = New CsmCtl.textmoji
        Me.mdatanyu10 = New CsmCtl.textmoji
        Me.Button1 = New System.Windows.Forms.Button
        Me.mdatanyu9 = New CsmCtl.textmoji
        Me.mdatanyu8 = New CsmCtl.textmoji
        Me.mdatanyu7 = New CsmCtl.textmoji
        Me.Label21 = New System.Windows.Forms.Label
        Me.mdatanyu6 = New CsmCtl.textmoji
        Me.mdatanyu5 = New CsmCtl.textmoji
        Me.mdatanyu4 = New CsmCtl.textmoji
        Me.ydatanyu1 = New CsmCtl.textmoji
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.mdatanyu3 = New CsmCtl.textmoji
        Me.mdatanyu2 = New CsmCtl.textmoji
        Me.mdatanyu1 = New CsmCtl.textmoji
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sdatanyu1 = New CsmCtl.textex
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(209, 57)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(111, 20)
        Me.Combo1.TabIndex = 2
        '
        'sdatanyu3
        '
        Me.sdatanyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sdatanyu3.Canma = False
        Me.sdatanyu3.hyozero = False
        Me.sdatanyu3.Location = New System.Drawing.Point(540, 277)
        Me.sdatanyu3.Name = "sdatanyu3"
        Me.sdatanyu3.shoketa = 0
        Me.sdatanyu3.Shosu = False
        Me.sdatanyu3.Size = New System.Drawing.Size(88, 20)
        Me.sdatanyu3.TabEnter = True
        Me.sdatanyu3.TabIndex = 36
        Me.sdatanyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sdatanyu3.Value = "0"
        Me.sdatanyu3.zeroketa = 4
        '
        'sdatanyu4
        '
        Me.sdatanyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sdatanyu4.Canma = False
        Me.sdatanyu4.hyozero = False
        Me.sdatanyu4.Location = New System.Drawing.Point(540, 298)
        Me.sdatanyu4.Name = "sdatanyu4"
        Me.sdatanyu4.shoketa = 0
        Me.sdatanyu4.Shosu = False
        Me.sdatanyu4.Size = New System.Drawing.Size(45, 20)
        Me.sdatanyu4.TabEnter = True
        Me.sdatanyu4.TabIndex = 37
        Me.sdatanyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sdatanyu4.Value = "0"
        Me.sdatanyu4.zeroketa = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(194, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 44)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "かんたん　会社の経理"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(249, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 20)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "いいえ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'sdatanyu2
        '
        Me.sdatanyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sdatanyu2.Canma = False
        Me.sdatanyu2.hyozero = False
        Me.sdatanyu2.Location = New System.Drawing.Point(540, 257)
        Me.sdatanyu2.Name = "sdatanyu2"
        Me.sdatanyu2.shoketa = 0
        Me.sdatanyu2.Shosu = False
        Me.sdatanyu2.Size = New System.Drawing.Size(88, 20)
        Me.sdatanyu2.TabEnter = True
        Me.sdatanyu2.TabIndex = 35
        Me.sdatanyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sdatanyu2.Value = "0"
        Me.sdatanyu2.zeroketa = 4
        '
        'mdatanyu13
        '
        Me.mdatanyu13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu13.Location = New System.Drawing.Point(540, 222)
        Me.mdatanyu13.Name = "mdatanyu13"
        Me.mdatanyu13.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu13.TabEnter = True
        Me.mdatanyu13.TabIndex = 34
        '
        'mdatanyu12
        '
        Me.mdatanyu12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu12.Location = New System.Drawing.Point(540, 198)
        Me.mdatanyu12.Name = "mdatanyu12"
        Me.mdatanyu12.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu12.TabEnter = True
        Me.mdatanyu12.TabIndex = 33
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(337, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 20)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "終了"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'mdatanyu11
        '
        Me.mdatanyu11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu11.Location = New System.Drawing.Point(540, 182)
        Me.mdatanyu11.Name = "mdatanyu11"
        Me.mdatanyu11.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu11.TabEnter = True
        Me.mdatanyu11.TabIndex = 32
        '
        'mdatanyu10
        '
        Me.mdatanyu10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu10.Location = New System.Drawing.Point(199, 303)
        Me.mdatanyu10.Name = "mdatanyu10"
        Me.mdatanyu10.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu10.TabEnter = True
        Me.mdatanyu10.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(172, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 20)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "はい"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'mdatanyu9
        '
        Me.mdatanyu9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu9.Location = New System.Drawing.Point(199, 282)
        Me.mdatanyu9.Name = "mdatanyu9"
        Me.mdatanyu9.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu9.TabEnter = True
        Me.mdatanyu9.TabIndex = 30
        '
        'mdatanyu8
        '
        Me.mdatanyu8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu8.Location = New System.Drawing.Point(199, 257)
        Me.mdatanyu8.Name = "mdatanyu8"
        Me.mdatanyu8.Size = New System.Drawing.Size(132, 17)
        Me.mdatanyu8.TabEnter = True
        Me.mdatanyu8.TabIndex = 29
        '
        'mdatanyu7
        '
        Me.mdatanyu7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu7.Location = New System.Drawing.Point(199, 242)
        Me.mdatanyu7.Name = "mdatanyu7"
        Me.mdatanyu7.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu7.TabEnter = True
        Me.mdatanyu7.TabIndex = 28
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(19, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 20)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "よろしいですか？"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mdatanyu6
        '
        Me.mdatanyu6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu6.Location = New System.Drawing.Point(199, 223)
        Me.mdatanyu6.Name = "mdatanyu6"
        Me.mdatanyu6.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu6.TabEnter = True
        Me.mdatanyu6.TabIndex = 27
        '
        'mdatanyu5
        '
        Me.mdatanyu5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu5.Location = New System.Drawing.Point(199, 202)
        Me.mdatanyu5.Name = "mdatanyu5"
        Me.mdatanyu5.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu5.TabEnter = True
        Me.mdatanyu5.TabIndex = 26
        '
        'mdatanyu4
        '
        Me.mdatanyu4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu4.Location = New System.Drawing.Point(199, 182)
        Me.mdatanyu4.Name = "mdatanyu4"
        Me.mdatanyu4.Size = New System.Drawing.Size(132, 15)
        Me.mdatanyu4.TabEnter = True
        Me.mdatanyu4.TabIndex = 25
        '
        'ydatanyu1
        '
        Me.ydatanyu1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ydatanyu1.Location = New System.Drawing.Point(199, 93)
        Me.ydatanyu1.Name = "ydatanyu1"
        Me.ydatanyu1.Size = New System.Drawing.Size(66, 15)
        Me.ydatanyu1.TabEnter = True
        Me.ydatanyu1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Location = New System.Drawing.Point(324, 422)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(469, 42)
        Me.Panel2.TabIndex = 6
        '
        'mdatanyu3
        '
        Me.mdatanyu3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu3.Location = New System.Drawing.Point(199, 146)
        Me.mdatanyu3.Name = "mdatanyu3"
        Me.mdatanyu3.Size = New System.Drawing.Size(249, 15)
        Me.mdatanyu3.TabEnter = True
        Me.mdatanyu3.TabIndex = 5
        '
        'mdatanyu2
        '
        Me.mdatanyu2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu2.Location = New System.Drawing.Point(199, 125)
        Me.mdatanyu2.Name = "mdatanyu2"
        Me.mdatanyu2.Size = New System.Drawing.Size(249, 15)
        Me.mdatanyu2.TabEnter = True
        Me.mdatanyu2.TabIndex = 4
        '
        'mdatanyu1
        '
        Me.mdatanyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mdatanyu1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.mdatanyu1.Location = New System.Drawing.Point(453, 17)
        Me.mdatanyu1.Name = "mdatanyu1"
        Me.mdatanyu1.Size = New System.Drawing.Size(175, 18)
        Me.mdatanyu1.TabEnter = True
        Me.mdatanyu1.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(411, 297)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 20)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "期数"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(411, 277)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 20)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "期末年月日"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(411, 217)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 20)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "監査役-3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(411, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 20)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "監査役-2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Combo1)
        Me.Panel1.Controls.Add(Me.sdatanyu4)
        Me.Panel1.Controls.Add(Me.sdatanyu3)
        Me.Panel1.Controls.Add(Me.sdatanyu2)
        Me.Panel1.Controls.Add(Me.mdatanyu13)
        Me.Panel1.Controls.Add(Me.mdatanyu12)
        Me.Panel1.Controls.Add(Me.mdatanyu11)
        Me.Panel1.Controls.Add(Me.mdatanyu10)
        Me.Panel1.Controls.Add(Me.mdatanyu9)
        Me.Panel1.Controls.Add(Me.mdatanyu8)
        Me.Panel1.Controls.Add(Me.mdatanyu7)
        Me.Panel1.Controls.Add(Me.mdatanyu6)
        Me.Panel1.Controls.Add(Me.mdatanyu5)
        Me.Panel1.Controls.Add(Me.mdatanyu4)
        Me.Panel1.Controls.Add(Me.mdatanyu3)
        Me.Panel1.Controls.Add(Me.mdatanyu2)
        Me.Panel1.Controls.Add(Me.ydatanyu1)
        Me.Panel1.Controls.Add(Me.mdatanyu1)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.sdatanyu1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(22, 83)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(771, 333)
        Me.Panel1.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(411, 257)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 20)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "期首年月日"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(411, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 20)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "監査役-1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(81, 297)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 20)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "取締役-7"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(81, 277)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 20)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "取締役-6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(81, 257)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 20)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "取締役-5"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(81, 237)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 20)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "取締役-4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(81, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 20)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "取締役-3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(81, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 20)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "取締役-2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(81, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 20)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "代表取締役"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(81, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "住所－２"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(81, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "住所－１"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(81, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "郵便番号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(81, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "業種"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(320, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "会社名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sdatanyu1
        '
        Me.sdatanyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sdatanyu1.Canma = False
        Me.sdatanyu1.hyozero = False
        Me.sdatanyu1.Location = New System.Drawing.Point(199, 13)
        Me.sdatanyu1.Name = "sdatanyu1"
        Me.sdatanyu1.shoketa = 0
        Me.sdatanyu1.Shosu = False
        Me.sdatanyu1.Size = New System.Drawing.Size(66, 20)
        Me.sdatanyu1.TabEnter = True
        Me.sdatanyu1.TabIndex = 0
        Me.sdatanyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sdatanyu1.Value = "0"
        Me.sdatanyu1.zeroketa = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "会社コード"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(562, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(111, 34)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "新規・修正"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 20)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "label23"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmkeirifd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 475)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label22)
        Me.Name = "frmkeirifd"
        Me.Text = "かんたん会社の経理"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents sdatanyu3 As CsmCtl.textex
    Friend WithEvents sdatanyu4 As CsmCtl.textex
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents sdatanyu2 As CsmCtl.textex
    Friend WithEvents mdatanyu13 As CsmCtl.textmoji
    Friend WithEvents mdatanyu12 As CsmCtl.textmoji
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents mdatanyu11 As CsmCtl.textmoji
    Friend WithEvents mdatanyu10 As CsmCtl.textmoji
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents mdatanyu9 As CsmCtl.textmoji
    Friend WithEvents mdatanyu8 As CsmCtl.textmoji
    Friend WithEvents mdatanyu7 As CsmCtl.textmoji
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents mdatanyu6 As CsmCtl.textmoji
    Friend WithEvents mdatanyu5 As CsmCtl.textmoji
    Friend WithEvents mdatanyu4 As CsmCtl.textmoji
    Friend WithEvents ydatanyu1 As CsmCtl.textmoji
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents mdatanyu3 As CsmCtl.textmoji
    Friend WithEvents mdatanyu2 As CsmCtl.textmoji
    Friend WithEvents mdatanyu1 As CsmCtl.textmoji
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sdatanyu1 As CsmCtl.textex
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label

End Class
