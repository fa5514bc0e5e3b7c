Partial Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'karakamokunyu7
        '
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel3)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel1.Location = New System.Drawing.Point(72, 183)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(767, 236)
        Me.Panel1.TabIndex = 141
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu1)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei1)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu2)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei2)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label24)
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
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu25)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei25)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label111)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu26)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei26)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label112)
        Me.FlowLayoutPanel3.Controls.Add(Me.karakamokunyu27)
        Me.FlowLayoutPanel3.Controls.Add(Me.karasekamokumei27)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label113)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu25)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei25)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label114)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu26)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei26)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label115)
        Me.FlowLayoutPanel3.Controls.Add(Me.madekamokunyu27)
        Me.FlowLayoutPanel3.Controls.Add(Me.madesekamokumei27)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label116)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(159, 4)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(555, 220)
        Me.FlowLayoutPanel3.TabIndex = 1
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
    End Sub
End Class
