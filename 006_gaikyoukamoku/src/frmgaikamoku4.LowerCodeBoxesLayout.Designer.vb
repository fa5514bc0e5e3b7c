Partial Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Label106
        '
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
    End Sub

End Class
