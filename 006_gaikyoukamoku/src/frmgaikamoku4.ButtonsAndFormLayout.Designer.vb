Partial Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'madekamokunyu22
        '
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
        'karakamokunyu25
        '
        Me.karakamokunyu25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu25.Canma = False
        Me.karakamokunyu25.hyozero = False
        Me.karakamokunyu25.Location = New System.Drawing.Point(0, 192)
        Me.karakamokunyu25.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu25.Name = "karakamokunyu25"
        Me.karakamokunyu25.shoketa = 0
        Me.karakamokunyu25.Shosu = False
        Me.karakamokunyu25.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu25.TabEnter = True
        Me.karakamokunyu25.TabIndex = 48
        Me.karakamokunyu25.Tag = "1"
        Me.karakamokunyu25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu25.Value = "0"
        Me.karakamokunyu25.zeroketa = 4
        '
        'karasekamokumei25
        '
        Me.karasekamokumei25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei25.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei25.Location = New System.Drawing.Point(44, 192)
        Me.karasekamokumei25.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei25.Name = "karasekamokumei25"
        Me.karasekamokumei25.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei25.TabIndex = 224
        Me.karasekamokumei25.Tag = "1"
        Me.karasekamokumei25.Text = "売上（収入）高"
        Me.karasekamokumei25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(141, 192)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(38, 12)
        Me.Label111.TabIndex = 260
        Me.Label111.Text = "から"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu26
        '
        Me.karakamokunyu26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu26.Canma = False
        Me.karakamokunyu26.hyozero = False
        Me.karakamokunyu26.Location = New System.Drawing.Point(179, 192)
        Me.karakamokunyu26.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu26.Name = "karakamokunyu26"
        Me.karakamokunyu26.shoketa = 0
        Me.karakamokunyu26.Shosu = False
        Me.karakamokunyu26.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu26.TabEnter = True
        Me.karakamokunyu26.TabIndex = 50
        Me.karakamokunyu26.Tag = "1"
        Me.karakamokunyu26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu26.Value = "0"
        Me.karakamokunyu26.zeroketa = 4
        '
        'karasekamokumei26
        '
        Me.karasekamokumei26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei26.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei26.Location = New System.Drawing.Point(223, 192)
        Me.karasekamokumei26.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei26.Name = "karasekamokumei26"
        Me.karasekamokumei26.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei26.TabIndex = 225
        Me.karasekamokumei26.Tag = "1"
        Me.karasekamokumei26.Text = "売上（収入）高"
        Me.karasekamokumei26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(320, 192)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(38, 12)
        Me.Label112.TabIndex = 261
        Me.Label112.Text = "から"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'karakamokunyu27
        '
        Me.karakamokunyu27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karakamokunyu27.Canma = False
        Me.karakamokunyu27.hyozero = False
        Me.karakamokunyu27.Location = New System.Drawing.Point(358, 192)
        Me.karakamokunyu27.Margin = New System.Windows.Forms.Padding(0)
        Me.karakamokunyu27.Name = "karakamokunyu27"
        Me.karakamokunyu27.shoketa = 0
        Me.karakamokunyu27.Shosu = False
        Me.karakamokunyu27.Size = New System.Drawing.Size(44, 12)
        Me.karakamokunyu27.TabEnter = True
        Me.karakamokunyu27.TabIndex = 52
        Me.karakamokunyu27.Tag = "1"
        Me.karakamokunyu27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.karakamokunyu27.Value = "0"
        Me.karakamokunyu27.zeroketa = 4
        '
        'karasekamokumei27
        '
        Me.karasekamokumei27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.karasekamokumei27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.karasekamokumei27.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.karasekamokumei27.Location = New System.Drawing.Point(402, 192)
        Me.karasekamokumei27.Margin = New System.Windows.Forms.Padding(0)
        Me.karasekamokumei27.Name = "karasekamokumei27"
        Me.karasekamokumei27.Size = New System.Drawing.Size(97, 12)
        Me.karasekamokumei27.TabIndex = 226
        Me.karasekamokumei27.Tag = "1"
        Me.karasekamokumei27.Text = "売上（収入）高"
        Me.karasekamokumei27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(499, 192)
        Me.Label113.Margin = New System.Windows.Forms.Padding(0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 12)
        Me.Label113.TabIndex = 262
        Me.Label113.Text = "から"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu25
        '
        Me.madekamokunyu25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu25.Canma = False
        Me.madekamokunyu25.hyozero = False
        Me.madekamokunyu25.Location = New System.Drawing.Point(0, 204)
        Me.madekamokunyu25.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu25.Name = "madekamokunyu25"
        Me.madekamokunyu25.shoketa = 0
        Me.madekamokunyu25.Shosu = False
        Me.madekamokunyu25.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu25.TabEnter = True
        Me.madekamokunyu25.TabIndex = 49
        Me.madekamokunyu25.Tag = "2"
        Me.madekamokunyu25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu25.Value = "0"
        Me.madekamokunyu25.zeroketa = 4
        '
        'madesekamokumei25
        '
        Me.madesekamokumei25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei25.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei25.Location = New System.Drawing.Point(44, 204)
        Me.madesekamokumei25.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei25.Name = "madesekamokumei25"
        Me.madesekamokumei25.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei25.TabIndex = 227
        Me.madesekamokumei25.Tag = "2"
        Me.madesekamokumei25.Text = "売上（収入）高"
        Me.madesekamokumei25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(141, 204)
        Me.Label114.Margin = New System.Windows.Forms.Padding(0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(38, 12)
        Me.Label114.TabIndex = 263
        Me.Label114.Text = "まで"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu26
        '
        Me.madekamokunyu26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu26.Canma = False
        Me.madekamokunyu26.hyozero = False
        Me.madekamokunyu26.Location = New System.Drawing.Point(179, 204)
        Me.madekamokunyu26.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu26.Name = "madekamokunyu26"
        Me.madekamokunyu26.shoketa = 0
        Me.madekamokunyu26.Shosu = False
        Me.madekamokunyu26.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu26.TabEnter = True
        Me.madekamokunyu26.TabIndex = 51
        Me.madekamokunyu26.Tag = "2"
        Me.madekamokunyu26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu26.Value = "0"
        Me.madekamokunyu26.zeroketa = 4
        '
        'madesekamokumei26
        '
        Me.madesekamokumei26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei26.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei26.Location = New System.Drawing.Point(223, 204)
        Me.madesekamokumei26.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei26.Name = "madesekamokumei26"
        Me.madesekamokumei26.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei26.TabIndex = 228
        Me.madesekamokumei26.Tag = "2"
        Me.madesekamokumei26.Text = "売上（収入）高"
        Me.madesekamokumei26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(320, 204)
        Me.Label115.Margin = New System.Windows.Forms.Padding(0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(38, 12)
        Me.Label115.TabIndex = 264
        Me.Label115.Text = "まで"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'madekamokunyu27
        '
        Me.madekamokunyu27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.madekamokunyu27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madekamokunyu27.Canma = False
        Me.madekamokunyu27.hyozero = False
        Me.madekamokunyu27.Location = New System.Drawing.Point(358, 204)
        Me.madekamokunyu27.Margin = New System.Windows.Forms.Padding(0)
        Me.madekamokunyu27.Name = "madekamokunyu27"
        Me.madekamokunyu27.shoketa = 0
        Me.madekamokunyu27.Shosu = False
        Me.madekamokunyu27.Size = New System.Drawing.Size(44, 12)
        Me.madekamokunyu27.TabEnter = True
        Me.madekamokunyu27.TabIndex = 53
        Me.madekamokunyu27.Tag = "2"
        Me.madekamokunyu27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.madekamokunyu27.Value = "0"
        Me.madekamokunyu27.zeroketa = 4
        '
        'madesekamokumei27
        '
        Me.madesekamokumei27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.madesekamokumei27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.madesekamokumei27.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.madesekamokumei27.Location = New System.Drawing.Point(402, 204)
        Me.madesekamokumei27.Margin = New System.Windows.Forms.Padding(0)
        Me.madesekamokumei27.Name = "madesekamokumei27"
        Me.madesekamokumei27.Size = New System.Drawing.Size(97, 12)
        Me.madesekamokumei27.TabIndex = 229
        Me.madesekamokumei27.Tag = "2"
        Me.madesekamokumei27.Text = "売上（収入）高"
        Me.madesekamokumei27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(499, 204)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(38, 12)
        Me.Label116.TabIndex = 265
        Me.Label116.Text = "まで"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel2.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(148, 221)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "売上（収入）高"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "売上（収入）高"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "売上（収入）高"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(0, 72)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "売上（収入）高"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 96)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "売上（収入）高"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 120)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "売上（収入）高"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 144)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "売上（収入）高"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(0, 168)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "売上（収入）高"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 192)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "売上（収入）高"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Location = New System.Drawing.Point(33, 206)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(27, 171)
        Me.Label118.TabIndex = 137
        Me.Label118.Text = "科目登録Ⅰ"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(313, 419)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 29)
        Me.Button2.TabIndex = 142
        Me.Button2.Text = "次画面"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(181, 419)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 29)
        Me.Button1.TabIndex = 139
        Me.Button1.Text = "前画面"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(464, 419)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 29)
        Me.Button3.TabIndex = 138
        Me.Button3.Text = "登録・終了"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(7, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 30)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'frmgaikamoku4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 460)
        Me.Controls.Add(Me.kamokuhyou)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label10)
        Me.Name = "frmgaikamoku4"
        Me.Text = "科目登録４"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.kamokuhyou.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
