Partial Class frmVerb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblWD133
        '
        Me.lblWD133.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD133.Location = New System.Drawing.Point(445, 75)
        Me.lblWD133.Name = "lblWD133"
        Me.lblWD133.Size = New System.Drawing.Size(57, 22)
        Me.lblWD133.TabIndex = 78
        Me.lblWD133.Tag = "133"
        Me.lblWD133.Text = "Label"
        '
        'lblWD132
        '
        Me.lblWD132.AutoSize = True
        Me.lblWD132.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD132.Location = New System.Drawing.Point(225, 227)
        Me.lblWD132.Name = "lblWD132"
        Me.lblWD132.Size = New System.Drawing.Size(57, 22)
        Me.lblWD132.TabIndex = 76
        Me.lblWD132.Tag = "132"
        Me.lblWD132.Text = "Label"
        '
        'lblWD131
        '
        Me.lblWD131.AutoSize = True
        Me.lblWD131.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD131.Location = New System.Drawing.Point(225, 151)
        Me.lblWD131.Name = "lblWD131"
        Me.lblWD131.Size = New System.Drawing.Size(57, 22)
        Me.lblWD131.TabIndex = 74
        Me.lblWD131.Tag = "131"
        Me.lblWD131.Text = "Label"
        '
        'lblWD130
        '
        Me.lblWD130.AutoSize = True
        Me.lblWD130.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD130.Location = New System.Drawing.Point(225, 75)
        Me.lblWD130.Name = "lblWD130"
        Me.lblWD130.Size = New System.Drawing.Size(57, 22)
        Me.lblWD130.TabIndex = 72
        Me.lblWD130.Tag = "130"
        Me.lblWD130.Text = "Label"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(231, 53)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(41, 15)
        Me.Label141.TabIndex = 71
        Me.Label141.Text = "複数"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(58, 53)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(41, 15)
        Me.Label142.TabIndex = 70
        Me.Label142.Text = "単数"
        '
        'lblWD129
        '
        Me.lblWD129.AutoSize = True
        Me.lblWD129.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD129.Location = New System.Drawing.Point(54, 227)
        Me.lblWD129.Name = "lblWD129"
        Me.lblWD129.Size = New System.Drawing.Size(57, 22)
        Me.lblWD129.TabIndex = 68
        Me.lblWD129.Tag = "129"
        Me.lblWD129.Text = "Label"
        '
        'lblWD128
        '
        Me.lblWD128.AutoSize = True
        Me.lblWD128.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD128.Location = New System.Drawing.Point(54, 189)
        Me.lblWD128.Name = "lblWD128"
        Me.lblWD128.Size = New System.Drawing.Size(57, 22)
        Me.lblWD128.TabIndex = 67
        Me.lblWD128.Tag = "128"
        Me.lblWD128.Text = "Label"
        '
        'lblWD127
        '
        Me.lblWD127.AutoSize = True
        Me.lblWD127.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD127.Location = New System.Drawing.Point(54, 151)
        Me.lblWD127.Name = "lblWD127"
        Me.lblWD127.Size = New System.Drawing.Size(57, 22)
        Me.lblWD127.TabIndex = 66
        Me.lblWD127.Tag = "127"
        Me.lblWD127.Text = "Label"
        '
        'lblWD126
        '
        Me.lblWD126.AutoSize = True
        Me.lblWD126.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD126.Location = New System.Drawing.Point(54, 75)
        Me.lblWD126.Name = "lblWD126"
        Me.lblWD126.Size = New System.Drawing.Size(57, 22)
        Me.lblWD126.TabIndex = 64
        Me.lblWD126.Tag = "126"
        Me.lblWD126.Text = "Label"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(6, 217)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(50, 15)
        Me.Label149.TabIndex = 63
        Me.Label149.Text = "3人称"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(6, 142)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(50, 15)
        Me.Label150.TabIndex = 62
        Me.Label150.Text = "2人称"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(6, 67)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(50, 15)
        Me.Label154.TabIndex = 61
        Me.Label154.Text = "1人称"
        '
        'Label155
        '
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Location = New System.Drawing.Point(1, 38)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(804, 1)
        Me.Label155.TabIndex = 60
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(558, 10)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(58, 15)
        Me.Label160.TabIndex = 59
        Me.Label160.Text = "接続法"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(162, 10)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(58, 15)
        Me.Label162.TabIndex = 58
        Me.Label162.Text = "直説法"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label79)
        Me.TabPage11.Controls.Add(Me.Label81)
        Me.TabPage11.Controls.Add(Me.lblWD153)
        Me.TabPage11.Controls.Add(Me.lblWD152)
        Me.TabPage11.Controls.Add(Me.lblWD151)
        Me.TabPage11.Controls.Add(Me.lblWD150)
        Me.TabPage11.Controls.Add(Me.lblWD149)
        Me.TabPage11.Controls.Add(Me.lblWD148)
        Me.TabPage11.Controls.Add(Me.lblWD147)
        Me.TabPage11.Controls.Add(Me.lblWD146)
        Me.TabPage11.Controls.Add(Me.lblWD145)
        Me.TabPage11.Controls.Add(Me.lblWD144)
        Me.TabPage11.Controls.Add(Me.Label190)
        Me.TabPage11.Controls.Add(Me.Label191)
        Me.TabPage11.Controls.Add(Me.lblWD143)
        Me.TabPage11.Controls.Add(Me.lblWD142)
        Me.TabPage11.Controls.Add(Me.lblWD141)
        Me.TabPage11.Controls.Add(Me.lblWD140)
        Me.TabPage11.Controls.Add(Me.Label199)
        Me.TabPage11.Controls.Add(Me.Label200)
        Me.TabPage11.Controls.Add(Me.Label211)
        Me.TabPage11.Controls.Add(Me.Label212)
        Me.TabPage11.Controls.Add(Me.Label213)
        Me.TabPage11.Controls.Add(Me.Label214)
        Me.TabPage11.Location = New System.Drawing.Point(4, 85)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(804, 311)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "　　受・現在　　"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(623, 53)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 15)
        Me.Label79.TabIndex = 91
        Me.Label79.Text = "複数"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(451, 53)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(41, 15)
        Me.Label81.TabIndex = 90
        Me.Label81.Text = "単数"
        '
        'lblWD153
        '
        Me.lblWD153.AutoSize = True
        Me.lblWD153.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD153.Location = New System.Drawing.Point(616, 227)
        Me.lblWD153.Name = "lblWD153"
        Me.lblWD153.Size = New System.Drawing.Size(57, 22)
        Me.lblWD153.TabIndex = 88
        Me.lblWD153.Tag = "153"
        Me.lblWD153.Text = "Label"
        '
        'lblWD152
        '
        Me.lblWD152.AutoSize = True
        Me.lblWD152.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD152.Location = New System.Drawing.Point(616, 151)
        Me.lblWD152.Name = "lblWD152"
        Me.lblWD152.Size = New System.Drawing.Size(57, 22)
        Me.lblWD152.TabIndex = 86
        Me.lblWD152.Tag = "152"
        Me.lblWD152.Text = "Label"
        '
        'lblWD151
        '
        Me.lblWD151.AutoSize = True
        Me.lblWD151.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD151.Location = New System.Drawing.Point(616, 75)
        Me.lblWD151.Name = "lblWD151"
        Me.lblWD151.Size = New System.Drawing.Size(57, 22)
        Me.lblWD151.TabIndex = 84
        Me.lblWD151.Tag = "151"
        Me.lblWD151.Text = "Label"
        '
        'lblWD150
        '
        Me.lblWD150.AutoSize = True
        Me.lblWD150.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD150.Location = New System.Drawing.Point(445, 227)
        Me.lblWD150.Name = "lblWD150"
        Me.lblWD150.Size = New System.Drawing.Size(57, 22)
        Me.lblWD150.TabIndex = 82
        Me.lblWD150.Tag = "150"
        Me.lblWD150.Text = "Label"
        '
        'lblWD149
        '
        Me.lblWD149.AutoSize = True
        Me.lblWD149.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD149.Location = New System.Drawing.Point(445, 189)
        Me.lblWD149.Name = "lblWD149"
        Me.lblWD149.Size = New System.Drawing.Size(57, 22)
        Me.lblWD149.TabIndex = 81
        Me.lblWD149.Tag = "149"
        Me.lblWD149.Text = "Label"
        '
        'lblWD148
        '
        Me.lblWD148.AutoSize = True
        Me.lblWD148.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD148.Location = New System.Drawing.Point(445, 151)
        Me.lblWD148.Name = "lblWD148"
        Me.lblWD148.Size = New System.Drawing.Size(57, 22)
        Me.lblWD148.TabIndex = 80
        Me.lblWD148.Tag = "148"
        Me.lblWD148.Text = "Label"
        '
        'lblWD147
        '
        Me.lblWD147.AutoSize = True
        Me.lblWD147.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD147.Location = New System.Drawing.Point(445, 75)
        Me.lblWD147.Name = "lblWD147"
        Me.lblWD147.Size = New System.Drawing.Size(57, 22)
        Me.lblWD147.TabIndex = 78
        Me.lblWD147.Tag = "147"
        Me.lblWD147.Text = "Label"
        '
        'lblWD146
        '
        Me.lblWD146.AutoSize = True
        Me.lblWD146.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD146.Location = New System.Drawing.Point(225, 227)
        Me.lblWD146.Name = "lblWD146"
        Me.lblWD146.Size = New System.Drawing.Size(57, 22)
        Me.lblWD146.TabIndex = 76
        Me.lblWD146.Tag = "146"
        Me.lblWD146.Text = "Label"
        '
        'lblWD145
        '
        Me.lblWD145.AutoSize = True
        Me.lblWD145.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD145.Location = New System.Drawing.Point(225, 151)
        Me.lblWD145.Name = "lblWD145"
        Me.lblWD145.Size = New System.Drawing.Size(57, 22)
        Me.lblWD145.TabIndex = 74
        Me.lblWD145.Tag = "145"
        Me.lblWD145.Text = "Label"
        '
        'lblWD144
        '
        Me.lblWD144.AutoSize = True
        Me.lblWD144.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD144.Location = New System.Drawing.Point(225, 75)
        Me.lblWD144.Name = "lblWD144"
        Me.lblWD144.Size = New System.Drawing.Size(57, 22)
        Me.lblWD144.TabIndex = 72
        Me.lblWD144.Tag = "144"
        Me.lblWD144.Text = "Label"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.Location = New System.Drawing.Point(231, 53)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(41, 15)
        Me.Label190.TabIndex = 71
        Me.Label190.Text = "複数"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.Location = New System.Drawing.Point(58, 53)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(41, 15)
        Me.Label191.TabIndex = 70
        Me.Label191.Text = "単数"
        '
        'lblWD143
        '
        Me.lblWD143.AutoSize = True
        Me.lblWD143.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD143.Location = New System.Drawing.Point(54, 227)
        Me.lblWD143.Name = "lblWD143"
        Me.lblWD143.Size = New System.Drawing.Size(57, 22)
        Me.lblWD143.TabIndex = 68
        Me.lblWD143.Tag = "143"
        Me.lblWD143.Text = "Label"
        '
        'lblWD142
        '
        Me.lblWD142.AutoSize = True
        Me.lblWD142.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD142.Location = New System.Drawing.Point(54, 189)
        Me.lblWD142.Name = "lblWD142"
        Me.lblWD142.Size = New System.Drawing.Size(57, 22)
        Me.lblWD142.TabIndex = 67
        Me.lblWD142.Tag = "142"
        Me.lblWD142.Text = "Label"
        '
        'lblWD141
        '
        Me.lblWD141.AutoSize = True
        Me.lblWD141.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD141.Location = New System.Drawing.Point(54, 151)
        Me.lblWD141.Name = "lblWD141"
        Me.lblWD141.Size = New System.Drawing.Size(57, 22)
        Me.lblWD141.TabIndex = 66
        Me.lblWD141.Tag = "141"
        Me.lblWD141.Text = "Label"
        '
        'lblWD140
        '
        Me.lblWD140.AutoSize = True
        Me.lblWD140.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD140.Location = New System.Drawing.Point(54, 75)
        Me.lblWD140.Name = "lblWD140"
        Me.lblWD140.Size = New System.Drawing.Size(57, 22)
        Me.lblWD140.TabIndex = 64
        Me.lblWD140.Tag = "140"
        Me.lblWD140.Text = "Label"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label199.Location = New System.Drawing.Point(6, 217)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(50, 15)
        Me.Label199.TabIndex = 63
        Me.Label199.Text = "3人称"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(6, 142)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(50, 15)
        Me.Label200.TabIndex = 62
        Me.Label200.Text = "2人称"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(6, 67)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(50, 15)
        Me.Label211.TabIndex = 61
        Me.Label211.Text = "1人称"
        '
        'Label212
        '
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Location = New System.Drawing.Point(1, 38)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(804, 1)
        Me.Label212.TabIndex = 60
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(558, 10)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(58, 15)
        Me.Label213.TabIndex = 59
        Me.Label213.Text = "接続法"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(162, 10)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(58, 15)
        Me.Label214.TabIndex = 58
        Me.Label214.Text = "直説法"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.lblWD160)
        Me.TabPage12.Controls.Add(Me.lblWD159)
        Me.TabPage12.Controls.Add(Me.lblWD158)
        Me.TabPage12.Controls.Add(Me.Label217)
        Me.TabPage12.Controls.Add(Me.Label218)
        Me.TabPage12.Controls.Add(Me.lblWD157)
        Me.TabPage12.Controls.Add(Me.lblWD156)
        Me.TabPage12.Controls.Add(Me.lblWD155)
        Me.TabPage12.Controls.Add(Me.lblWD154)
        Me.TabPage12.Controls.Add(Me.Label224)
        Me.TabPage12.Controls.Add(Me.Label225)
        Me.TabPage12.Controls.Add(Me.Label226)
        Me.TabPage12.Controls.Add(Me.Label227)
        Me.TabPage12.Controls.Add(Me.Label229)
        Me.TabPage12.Location = New System.Drawing.Point(4, 85)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(804, 311)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "　　受・未来　　"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'lblWD160
        '
        Me.lblWD160.AutoSize = True
        Me.lblWD160.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD160.Location = New System.Drawing.Point(225, 227)
        Me.lblWD160.Name = "lblWD160"
        Me.lblWD160.Size = New System.Drawing.Size(57, 22)
        Me.lblWD160.TabIndex = 106
        Me.lblWD160.Tag = "160"
        Me.lblWD160.Text = "Label"
        '
        'lblWD159
        '
        Me.lblWD159.AutoSize = True
        Me.lblWD159.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD159.Location = New System.Drawing.Point(225, 151)
        Me.lblWD159.Name = "lblWD159"
        Me.lblWD159.Size = New System.Drawing.Size(57, 22)
        Me.lblWD159.TabIndex = 105
        Me.lblWD159.Tag = "159"
        Me.lblWD159.Text = "Label"
        '
        'lblWD158
        '
        Me.lblWD158.AutoSize = True
        Me.lblWD158.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD158.Location = New System.Drawing.Point(225, 75)
        Me.lblWD158.Name = "lblWD158"
        Me.lblWD158.Size = New System.Drawing.Size(57, 22)
        Me.lblWD158.TabIndex = 104
        Me.lblWD158.Tag = "158"
        Me.lblWD158.Text = "Label"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(231, 53)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(41, 15)
        Me.Label217.TabIndex = 103
        Me.Label217.Text = "複数"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(58, 53)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(41, 15)
        Me.Label218.TabIndex = 102
        Me.Label218.Text = "単数"
        '
        'lblWD157
        '
        Me.lblWD157.AutoSize = True
        Me.lblWD157.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD157.Location = New System.Drawing.Point(54, 227)
        Me.lblWD157.Name = "lblWD157"
        Me.lblWD157.Size = New System.Drawing.Size(57, 22)
        Me.lblWD157.TabIndex = 101
        Me.lblWD157.Tag = "157"
        Me.lblWD157.Text = "Label"
        '
        'lblWD156
        '
        Me.lblWD156.AutoSize = True
        Me.lblWD156.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD156.Location = New System.Drawing.Point(54, 189)
        Me.lblWD156.Name = "lblWD156"
        Me.lblWD156.Size = New System.Drawing.Size(57, 22)
        Me.lblWD156.TabIndex = 100
        Me.lblWD156.Tag = "156"
        Me.lblWD156.Text = "Label"
        '
        'lblWD155
        '
        Me.lblWD155.AutoSize = True
        Me.lblWD155.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD155.Location = New System.Drawing.Point(54, 151)
        Me.lblWD155.Name = "lblWD155"
        Me.lblWD155.Size = New System.Drawing.Size(57, 22)
        Me.lblWD155.TabIndex = 99
        Me.lblWD155.Tag = "155"
        Me.lblWD155.Text = "Label"
        '
        'lblWD154
        '
        Me.lblWD154.AutoSize = True
        Me.lblWD154.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD154.Location = New System.Drawing.Point(54, 75)
        Me.lblWD154.Name = "lblWD154"
        Me.lblWD154.Size = New System.Drawing.Size(57, 22)
        Me.lblWD154.TabIndex = 98
        Me.lblWD154.Tag = "154"
        Me.lblWD154.Text = "Label"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(6, 217)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(50, 15)
        Me.Label224.TabIndex = 97
        Me.Label224.Text = "3人称"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(6, 142)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(50, 15)
        Me.Label225.TabIndex = 96
        Me.Label225.Text = "2人称"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(6, 67)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(50, 15)
        Me.Label226.TabIndex = 95
        Me.Label226.Text = "1人称"
        '
        'Label227
        '
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Location = New System.Drawing.Point(1, 38)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(804, 1)
        Me.Label227.TabIndex = 94
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(162, 10)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(58, 15)
        Me.Label229.TabIndex = 92
        Me.Label229.Text = "直説法"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Label168)
        Me.TabPage13.Controls.Add(Me.Label169)
        Me.TabPage13.Controls.Add(Me.Label170)
        Me.TabPage13.Controls.Add(Me.Label171)
        Me.TabPage13.Controls.Add(Me.Label172)
        Me.TabPage13.Controls.Add(Me.Label175)
        Me.TabPage13.Controls.Add(Me.Label176)
        Me.TabPage13.Controls.Add(Me.lblWD250)
        Me.TabPage13.Controls.Add(Me.lblWD249)
        Me.TabPage13.Controls.Add(Me.lblWD248)
        Me.TabPage13.Controls.Add(Me.lblWD247)
        Me.TabPage13.Controls.Add(Me.lblWD246)
        Me.TabPage13.Controls.Add(Me.lblWD245)
        Me.TabPage13.Controls.Add(Me.lblWD244)
        Me.TabPage13.Controls.Add(Me.lblWD243)
        Me.TabPage13.Controls.Add(Me.lblWD242)
        Me.TabPage13.Controls.Add(Me.lblWD241)
        Me.TabPage13.Controls.Add(Me.lblWD240)
        Me.TabPage13.Controls.Add(Me.lblWD239)
        Me.TabPage13.Controls.Add(Me.Label194)
        Me.TabPage13.Controls.Add(Me.lblWD238)
        Me.TabPage13.Controls.Add(Me.lblWD237)
        Me.TabPage13.Controls.Add(Me.lblWD236)
        Me.TabPage13.Controls.Add(Me.lblWD235)
        Me.TabPage13.Controls.Add(Me.lblWD234)
        Me.TabPage13.Controls.Add(Me.lblWD233)
        Me.TabPage13.Controls.Add(Me.Label201)
        Me.TabPage13.Controls.Add(Me.Label202)
        Me.TabPage13.Controls.Add(Me.Label203)
        Me.TabPage13.Location = New System.Drawing.Point(4, 85)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(804, 311)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "受・過去完了・接"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(45, 172)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(41, 15)
        Me.Label168.TabIndex = 161
        Me.Label168.Text = "複数"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(66, 280)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(50, 15)
        Me.Label169.TabIndex = 160
        Me.Label169.Text = "3人称"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(66, 240)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(50, 15)
        Me.Label170.TabIndex = 159
        Me.Label170.Text = "2人称"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.Location = New System.Drawing.Point(66, 200)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(50, 15)
        Me.Label171.TabIndex = 158
        Me.Label171.Text = "1人称"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label172.Location = New System.Drawing.Point(612, 16)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(21, 23)
        Me.Label172.TabIndex = 157
        Me.Label172.Text = "n"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label175.Location = New System.Drawing.Point(380, 16)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(16, 23)
        Me.Label175.TabIndex = 156
        Me.Label175.Text = "f"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label176.Location = New System.Drawing.Point(137, 16)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(26, 23)
        Me.Label176.TabIndex = 155
        Me.Label176.Text = "m"
        '
        'lblWD250
        '
        Me.lblWD250.AutoSize = True
        Me.lblWD250.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD250.Location = New System.Drawing.Point(597, 275)
        Me.lblWD250.Name = "lblWD250"
        Me.lblWD250.Size = New System.Drawing.Size(57, 22)
        Me.lblWD250.TabIndex = 154
        Me.lblWD250.Tag = "250"
        Me.lblWD250.Text = "Label"
        '
        'lblWD249
        '
        Me.lblWD249.AutoSize = True
        Me.lblWD249.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD249.Location = New System.Drawing.Point(597, 235)
        Me.lblWD249.Name = "lblWD249"
        Me.lblWD249.Size = New System.Drawing.Size(57, 22)
        Me.lblWD249.TabIndex = 153
        Me.lblWD249.Tag = "249"
        Me.lblWD249.Text = "Label"
        '
        'lblWD248
        '
        Me.lblWD248.AutoSize = True
        Me.lblWD248.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD248.Location = New System.Drawing.Point(597, 195)
        Me.lblWD248.Name = "lblWD248"
        Me.lblWD248.Size = New System.Drawing.Size(57, 22)
        Me.lblWD248.TabIndex = 152
        Me.lblWD248.Tag = "248"
        Me.lblWD248.Text = "Label"
        '
        'lblWD247
        '
        Me.lblWD247.AutoSize = True
        Me.lblWD247.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD247.Location = New System.Drawing.Point(597, 136)
        Me.lblWD247.Name = "lblWD247"
        Me.lblWD247.Size = New System.Drawing.Size(57, 22)
        Me.lblWD247.TabIndex = 151
        Me.lblWD247.Tag = "247"
        Me.lblWD247.Text = "Label"
        '
        'lblWD246
        '
        Me.lblWD246.AutoSize = True
        Me.lblWD246.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD246.Location = New System.Drawing.Point(597, 96)
        Me.lblWD246.Name = "lblWD246"
        Me.lblWD246.Size = New System.Drawing.Size(57, 22)
        Me.lblWD246.TabIndex = 150
        Me.lblWD246.Tag = "246"
        Me.lblWD246.Text = "Label"
        '
        'lblWD245
        '
        Me.lblWD245.AutoSize = True
        Me.lblWD245.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD245.Location = New System.Drawing.Point(597, 56)
        Me.lblWD245.Name = "lblWD245"
        Me.lblWD245.Size = New System.Drawing.Size(57, 22)
        Me.lblWD245.TabIndex = 149
        Me.lblWD245.Tag = "245"
        Me.lblWD245.Text = "Label"
        '
        'lblWD244
        '
        Me.lblWD244.AutoSize = True
        Me.lblWD244.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD244.Location = New System.Drawing.Point(359, 275)
        Me.lblWD244.Name = "lblWD244"
        Me.lblWD244.Size = New System.Drawing.Size(57, 22)
        Me.lblWD244.TabIndex = 148
        Me.lblWD244.Tag = "244"
        Me.lblWD244.Text = "Label"
        '
        'lblWD243
        '
        Me.lblWD243.AutoSize = True
        Me.lblWD243.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD243.Location = New System.Drawing.Point(359, 235)
        Me.lblWD243.Name = "lblWD243"
        Me.lblWD243.Size = New System.Drawing.Size(57, 22)
        Me.lblWD243.TabIndex = 147
        Me.lblWD243.Tag = "243"
        Me.lblWD243.Text = "Label"
        '
        'lblWD242
        '
        Me.lblWD242.AutoSize = True
        Me.lblWD242.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD242.Location = New System.Drawing.Point(359, 195)
        Me.lblWD242.Name = "lblWD242"
        Me.lblWD242.Size = New System.Drawing.Size(57, 22)
        Me.lblWD242.TabIndex = 146
        Me.lblWD242.Tag = "242"
        Me.lblWD242.Text = "Label"
        '
        'lblWD241
        '
        Me.lblWD241.AutoSize = True
        Me.lblWD241.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD241.Location = New System.Drawing.Point(359, 136)
        Me.lblWD241.Name = "lblWD241"
        Me.lblWD241.Size = New System.Drawing.Size(57, 22)
        Me.lblWD241.TabIndex = 145
        Me.lblWD241.Tag = "241"
        Me.lblWD241.Text = "Label"
        '
        'lblWD240
        '
        Me.lblWD240.AutoSize = True
        Me.lblWD240.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD240.Location = New System.Drawing.Point(359, 96)
        Me.lblWD240.Name = "lblWD240"
        Me.lblWD240.Size = New System.Drawing.Size(57, 22)
        Me.lblWD240.TabIndex = 144
        Me.lblWD240.Tag = "240"
        Me.lblWD240.Text = "Label"
        '
        'lblWD239
        '
        Me.lblWD239.AutoSize = True
        Me.lblWD239.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD239.Location = New System.Drawing.Point(359, 56)
        Me.lblWD239.Name = "lblWD239"
        Me.lblWD239.Size = New System.Drawing.Size(57, 22)
        Me.lblWD239.TabIndex = 143
        Me.lblWD239.Tag = "239"
        Me.lblWD239.Text = "Label"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.Location = New System.Drawing.Point(45, 33)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(41, 15)
        Me.Label194.TabIndex = 142
        Me.Label194.Text = "単数"
        '
        'lblWD238
        '
        Me.lblWD238.AutoSize = True
        Me.lblWD238.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD238.Location = New System.Drawing.Point(121, 275)
        Me.lblWD238.Name = "lblWD238"
        Me.lblWD238.Size = New System.Drawing.Size(57, 22)
        Me.lblWD238.TabIndex = 141
        Me.lblWD238.Tag = "238"
        Me.lblWD238.Text = "Label"
        '
        'lblWD237
        '
        Me.lblWD237.AutoSize = True
        Me.lblWD237.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD237.Location = New System.Drawing.Point(121, 235)
        Me.lblWD237.Name = "lblWD237"
        Me.lblWD237.Size = New System.Drawing.Size(57, 22)
        Me.lblWD237.TabIndex = 140
        Me.lblWD237.Tag = "237"
        Me.lblWD237.Text = "Label"
        '
        'lblWD236
        '
        Me.lblWD236.AutoSize = True
        Me.lblWD236.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD236.Location = New System.Drawing.Point(121, 195)
        Me.lblWD236.Name = "lblWD236"
        Me.lblWD236.Size = New System.Drawing.Size(57, 22)
        Me.lblWD236.TabIndex = 139
        Me.lblWD236.Tag = "236"
        Me.lblWD236.Text = "Label"
        '
        'lblWD235
        '
        Me.lblWD235.AutoSize = True
        Me.lblWD235.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD235.Location = New System.Drawing.Point(121, 136)
        Me.lblWD235.Name = "lblWD235"
        Me.lblWD235.Size = New System.Drawing.Size(57, 22)
        Me.lblWD235.TabIndex = 138
        Me.lblWD235.Tag = "235"
        Me.lblWD235.Text = "Label"
        '
        'lblWD234
        '
        Me.lblWD234.AutoSize = True
        Me.lblWD234.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD234.Location = New System.Drawing.Point(121, 96)
        Me.lblWD234.Name = "lblWD234"
        Me.lblWD234.Size = New System.Drawing.Size(57, 22)
        Me.lblWD234.TabIndex = 137
        Me.lblWD234.Tag = "234"
        Me.lblWD234.Text = "Label"
        '
        'lblWD233
        '
        Me.lblWD233.AutoSize = True
        Me.lblWD233.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD233.Location = New System.Drawing.Point(121, 56)
        Me.lblWD233.Name = "lblWD233"
        Me.lblWD233.Size = New System.Drawing.Size(57, 22)
        Me.lblWD233.TabIndex = 136
        Me.lblWD233.Tag = "233"
        Me.lblWD233.Text = "Label"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(66, 141)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(50, 15)
        Me.Label201.TabIndex = 135
        Me.Label201.Text = "3人称"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(66, 101)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(50, 15)
        Me.Label202.TabIndex = 134
        Me.Label202.Text = "2人称"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(66, 61)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(50, 15)
        Me.Label203.TabIndex = 133
        Me.Label203.Text = "1人称"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label204)
        Me.TabPage14.Controls.Add(Me.Label205)
        Me.TabPage14.Controls.Add(Me.Label206)
        Me.TabPage14.Controls.Add(Me.Label207)
        Me.TabPage14.Controls.Add(Me.Label208)
        Me.TabPage14.Controls.Add(Me.Label209)
        Me.TabPage14.Controls.Add(Me.Label210)
        Me.TabPage14.Controls.Add(Me.lblWD232)
        Me.TabPage14.Controls.Add(Me.lblWD231)
        Me.TabPage14.Controls.Add(Me.lblWD230)
        Me.TabPage14.Controls.Add(Me.lblWD229)
        Me.TabPage14.Controls.Add(Me.lblWD228)
        Me.TabPage14.Controls.Add(Me.lblWD227)
        Me.TabPage14.Controls.Add(Me.lblWD226)
        Me.TabPage14.Controls.Add(Me.lblWD225)
        Me.TabPage14.Controls.Add(Me.lblWD224)
        Me.TabPage14.Controls.Add(Me.lblWD223)
        Me.TabPage14.Controls.Add(Me.lblWD222)
        Me.TabPage14.Controls.Add(Me.lblWD221)
        Me.TabPage14.Controls.Add(Me.Label223)
        Me.TabPage14.Controls.Add(Me.lblWD220)
        Me.TabPage14.Controls.Add(Me.lblWD219)
        Me.TabPage14.Controls.Add(Me.lblWD218)
        Me.TabPage14.Controls.Add(Me.lblWD217)
        Me.TabPage14.Controls.Add(Me.lblWD216)
        Me.TabPage14.Controls.Add(Me.lblWD215)
        Me.TabPage14.Controls.Add(Me.Label230)
        Me.TabPage14.Controls.Add(Me.Label231)
        Me.TabPage14.Controls.Add(Me.Label232)
        Me.TabPage14.Location = New System.Drawing.Point(4, 85)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(804, 311)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "受・完了・接"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(45, 172)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(41, 15)
        Me.Label204.TabIndex = 161
        Me.Label204.Text = "複数"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(66, 280)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(50, 15)
        Me.Label205.TabIndex = 160
        Me.Label205.Text = "3人称"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(66, 240)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(50, 15)
        Me.Label206.TabIndex = 159
        Me.Label206.Text = "2人称"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(66, 200)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(50, 15)
        Me.Label207.TabIndex = 158
        Me.Label207.Text = "1人称"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label208.Location = New System.Drawing.Point(612, 16)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(21, 23)
        Me.Label208.TabIndex = 157
        Me.Label208.Text = "n"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label209.Location = New System.Drawing.Point(380, 16)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(16, 23)
        Me.Label209.TabIndex = 156
        Me.Label209.Text = "f"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label210.Location = New System.Drawing.Point(137, 16)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(26, 23)
        Me.Label210.TabIndex = 155
        Me.Label210.Text = "m"
        '
        'lblWD232
        '
        Me.lblWD232.AutoSize = True
        Me.lblWD232.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD232.Location = New System.Drawing.Point(597, 275)
        Me.lblWD232.Name = "lblWD232"
        Me.lblWD232.Size = New System.Drawing.Size(57, 22)
        Me.lblWD232.TabIndex = 154
        Me.lblWD232.Tag = "232"
        Me.lblWD232.Text = "Label"
        '
        'lblWD231
        '
        Me.lblWD231.AutoSize = True
        Me.lblWD231.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD231.Location = New System.Drawing.Point(597, 235)
        Me.lblWD231.Name = "lblWD231"
        Me.lblWD231.Size = New System.Drawing.Size(57, 22)
        Me.lblWD231.TabIndex = 153
        Me.lblWD231.Tag = "231"
        Me.lblWD231.Text = "Label"
        '
        'lblWD230
        '
        Me.lblWD230.AutoSize = True
        Me.lblWD230.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD230.Location = New System.Drawing.Point(597, 195)
        Me.lblWD230.Name = "lblWD230"
        Me.lblWD230.Size = New System.Drawing.Size(57, 22)
        Me.lblWD230.TabIndex = 152
        Me.lblWD230.Tag = "230"
        Me.lblWD230.Text = "Label"
        '
        'lblWD229
        '
        Me.lblWD229.AutoSize = True
        Me.lblWD229.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD229.Location = New System.Drawing.Point(597, 136)
        Me.lblWD229.Name = "lblWD229"
        Me.lblWD229.Size = New System.Drawing.Size(57, 22)
        Me.lblWD229.TabIndex = 151
        Me.lblWD229.Tag = "229"
        Me.lblWD229.Text = "Label"
        '
        'lblWD228
        '
        Me.lblWD228.AutoSize = True
        Me.lblWD228.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD228.Location = New System.Drawing.Point(597, 96)
        Me.lblWD228.Name = "lblWD228"
        Me.lblWD228.Size = New System.Drawing.Size(57, 22)
        Me.lblWD228.TabIndex = 150
        Me.lblWD228.Tag = "228"
        Me.lblWD228.Text = "Label"
        '
        'lblWD227
        '
        Me.lblWD227.AutoSize = True
        Me.lblWD227.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD227.Location = New System.Drawing.Point(597, 56)
    End Sub

End Class
