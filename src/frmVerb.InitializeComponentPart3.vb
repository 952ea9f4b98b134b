Partial Public Class frmVerb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TabPage7
        '
        TabPage7.Controls.Add(Me.lblWD183)
        TabPage7.Controls.Add(Me.lblWD182)
        TabPage7.Controls.Add(Me.lblWD181)
        TabPage7.Controls.Add(Me.lblWD180)
        TabPage7.Controls.Add(Me.Label96)
        TabPage7.Controls.Add(Me.Label99)
        TabPage7.Controls.Add(Me.Label100)
        TabPage7.Location = New System.Drawing.Point(4, 85)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New System.Drawing.Size(804, 311)
        TabPage7.TabIndex = 6
        TabPage7.Text = "受・過去完了・直"
        TabPage7.UseVisualStyleBackColor = True
        '
        'lblWD179
        '
        Me.lblWD179.AutoSize = True
        Me.lblWD179.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD179.Location = New System.Drawing.Point(121, 56)
        Me.lblWD179.Name = "lblWD179"
        Me.lblWD179.Size = New System.Drawing.Size(57, 22)
        Me.lblWD179.TabIndex = 137
        Me.lblWD179.Tag = "179"
        Me.lblWD179.Text = "Label"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(45, 172)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 15)
        Me.Label51.TabIndex = 132
        Me.Label51.Text = "複数"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(66, 280)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 15)
        Me.Label54.TabIndex = 131
        Me.Label54.Text = "3人称"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(66, 240)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(50, 15)
        Me.Label55.TabIndex = 130
        Me.Label55.Text = "2人称"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(66, 200)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(50, 15)
        Me.Label59.TabIndex = 129
        Me.Label59.Text = "1人称"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label101.Location = New System.Drawing.Point(612, 16)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(21, 23)
        Me.Label101.TabIndex = 128
        Me.Label101.Text = "n"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label102.Location = New System.Drawing.Point(380, 16)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 23)
        Me.Label102.TabIndex = 127
        Me.Label102.Text = "f"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label109.Location = New System.Drawing.Point(137, 16)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(26, 23)
        Me.Label109.TabIndex = 126
        Me.Label109.Text = "m"
        '
        'lblWD196
        '
        Me.lblWD196.AutoSize = True
        Me.lblWD196.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD196.Location = New System.Drawing.Point(597, 275)
        Me.lblWD196.Name = "lblWD196"
        Me.lblWD196.Size = New System.Drawing.Size(57, 22)
        Me.lblWD196.TabIndex = 117
        Me.lblWD196.Tag = "196"
        Me.lblWD196.Text = "Label"
        '
        'lblWD195
        '
        Me.lblWD195.AutoSize = True
        Me.lblWD195.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD195.Location = New System.Drawing.Point(597, 235)
        Me.lblWD195.Name = "lblWD195"
        Me.lblWD195.Size = New System.Drawing.Size(57, 22)
        Me.lblWD195.TabIndex = 116
        Me.lblWD195.Tag = "195"
        Me.lblWD195.Text = "Label"
        '
        'lblWD194
        '
        Me.lblWD194.AutoSize = True
        Me.lblWD194.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD194.Location = New System.Drawing.Point(597, 195)
        Me.lblWD194.Name = "lblWD194"
        Me.lblWD194.Size = New System.Drawing.Size(57, 22)
        Me.lblWD194.TabIndex = 115
        Me.lblWD194.Tag = "194"
        Me.lblWD194.Text = "Label"
        '
        'lblWD193
        '
        Me.lblWD193.AutoSize = True
        Me.lblWD193.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD193.Location = New System.Drawing.Point(597, 136)
        Me.lblWD193.Name = "lblWD193"
        Me.lblWD193.Size = New System.Drawing.Size(57, 22)
        Me.lblWD193.TabIndex = 114
        Me.lblWD193.Tag = "193"
        Me.lblWD193.Text = "Label"
        '
        'lblWD192
        '
        Me.lblWD192.AutoSize = True
        Me.lblWD192.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD192.Location = New System.Drawing.Point(597, 96)
        Me.lblWD192.Name = "lblWD192"
        Me.lblWD192.Size = New System.Drawing.Size(57, 22)
        Me.lblWD192.TabIndex = 113
        Me.lblWD192.Tag = "192"
        Me.lblWD192.Text = "Label"
        '
        'lblWD191
        '
        Me.lblWD191.AutoSize = True
        Me.lblWD191.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD191.Location = New System.Drawing.Point(597, 56)
        Me.lblWD191.Name = "lblWD191"
        Me.lblWD191.Size = New System.Drawing.Size(57, 22)
        Me.lblWD191.TabIndex = 112
        Me.lblWD191.Tag = "191"
        Me.lblWD191.Text = "Label"
        '
        'lblWD190
        '
        Me.lblWD190.AutoSize = True
        Me.lblWD190.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD190.Location = New System.Drawing.Point(359, 275)
        Me.lblWD190.Name = "lblWD190"
        Me.lblWD190.Size = New System.Drawing.Size(57, 22)
        Me.lblWD190.TabIndex = 111
        Me.lblWD190.Tag = "190"
        Me.lblWD190.Text = "Label"
        '
        'lblWD189
        '
        Me.lblWD189.AutoSize = True
        Me.lblWD189.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD189.Location = New System.Drawing.Point(359, 235)
        Me.lblWD189.Name = "lblWD189"
        Me.lblWD189.Size = New System.Drawing.Size(57, 22)
        Me.lblWD189.TabIndex = 110
        Me.lblWD189.Tag = "189"
        Me.lblWD189.Text = "Label"
        '
        'lblWD188
        '
        Me.lblWD188.AutoSize = True
        Me.lblWD188.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD188.Location = New System.Drawing.Point(359, 195)
        Me.lblWD188.Name = "lblWD188"
        Me.lblWD188.Size = New System.Drawing.Size(57, 22)
        Me.lblWD188.TabIndex = 109
        Me.lblWD188.Tag = "188"
        Me.lblWD188.Text = "Label"
        '
        'lblWD187
        '
        Me.lblWD187.AutoSize = True
        Me.lblWD187.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD187.Location = New System.Drawing.Point(359, 136)
        Me.lblWD187.Name = "lblWD187"
        Me.lblWD187.Size = New System.Drawing.Size(57, 22)
        Me.lblWD187.TabIndex = 108
        Me.lblWD187.Tag = "187"
        Me.lblWD187.Text = "Label"
        '
        'lblWD186
        '
        Me.lblWD186.AutoSize = True
        Me.lblWD186.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD186.Location = New System.Drawing.Point(359, 96)
        Me.lblWD186.Name = "lblWD186"
        Me.lblWD186.Size = New System.Drawing.Size(57, 22)
        Me.lblWD186.TabIndex = 107
        Me.lblWD186.Tag = "186"
        Me.lblWD186.Text = "Label"
        '
        'lblWD185
        '
        Me.lblWD185.AutoSize = True
        Me.lblWD185.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD185.Location = New System.Drawing.Point(359, 56)
        Me.lblWD185.Name = "lblWD185"
        Me.lblWD185.Size = New System.Drawing.Size(57, 22)
        Me.lblWD185.TabIndex = 106
        Me.lblWD185.Tag = "185"
        Me.lblWD185.Text = "Label"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(45, 33)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 15)
        Me.Label87.TabIndex = 104
        Me.Label87.Text = "単数"
        '
        'lblWD184
        '
        Me.lblWD184.AutoSize = True
        Me.lblWD184.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD184.Location = New System.Drawing.Point(121, 275)
        Me.lblWD184.Name = "lblWD184"
        Me.lblWD184.Size = New System.Drawing.Size(57, 22)
        Me.lblWD184.TabIndex = 103
        Me.lblWD184.Tag = "184"
        Me.lblWD184.Text = "Label"
        '
        'lblWD183
        '
        Me.lblWD183.AutoSize = True
        Me.lblWD183.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD183.Location = New System.Drawing.Point(121, 235)
        Me.lblWD183.Name = "lblWD183"
        Me.lblWD183.Size = New System.Drawing.Size(57, 22)
        Me.lblWD183.TabIndex = 102
        Me.lblWD183.Tag = "183"
        Me.lblWD183.Text = "Label"
        '
        'lblWD182
        '
        Me.lblWD182.AutoSize = True
        Me.lblWD182.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD182.Location = New System.Drawing.Point(121, 195)
        Me.lblWD182.Name = "lblWD182"
        Me.lblWD182.Size = New System.Drawing.Size(57, 22)
        Me.lblWD182.TabIndex = 101
        Me.lblWD182.Tag = "182"
        Me.lblWD182.Text = "Label"
        '
        'lblWD181
        '
        Me.lblWD181.AutoSize = True
        Me.lblWD181.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD181.Location = New System.Drawing.Point(121, 136)
        Me.lblWD181.Name = "lblWD181"
        Me.lblWD181.Size = New System.Drawing.Size(57, 22)
        Me.lblWD181.TabIndex = 100
        Me.lblWD181.Tag = "181"
        Me.lblWD181.Text = "Label"
        '
        'lblWD180
        '
        Me.lblWD180.AutoSize = True
        Me.lblWD180.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD180.Location = New System.Drawing.Point(121, 96)
        Me.lblWD180.Name = "lblWD180"
        Me.lblWD180.Size = New System.Drawing.Size(57, 22)
        Me.lblWD180.TabIndex = 99
        Me.lblWD180.Tag = "180"
        Me.lblWD180.Text = "Label"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(66, 141)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(50, 15)
        Me.Label96.TabIndex = 97
        Me.Label96.Text = "3人称"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(66, 101)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(50, 15)
        Me.Label99.TabIndex = 96
        Me.Label99.Text = "2人称"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(66, 61)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 15)
        Me.Label100.TabIndex = 95
        Me.Label100.Text = "1人称"
        '
        'TabPage8
        '
        TabPage8.Controls.Add(Me.Label49)
        TabPage8.Controls.Add(Me.Label50)
        TabPage8.Controls.Add(Me.Label61)
        TabPage8.Controls.Add(Me.Label63)
        TabPage8.Controls.Add(Me.Label64)
        TabPage8.Controls.Add(Me.Label67)
        TabPage8.Controls.Add(Me.Label68)
        TabPage8.Controls.Add(Me.lblWD178)
        TabPage8.Controls.Add(Me.lblWD177)
        TabPage8.Controls.Add(Me.lblWD176)
        TabPage8.Controls.Add(Me.lblWD175)
        TabPage8.Controls.Add(Me.lblWD174)
        TabPage8.Controls.Add(Me.lblWD173)
        TabPage8.Controls.Add(Me.lblWD172)
        TabPage8.Controls.Add(Me.lblWD171)
        TabPage8.Controls.Add(Me.lblWD170)
        TabPage8.Controls.Add(Me.lblWD169)
        TabPage8.Controls.Add(Me.lblWD168)
        TabPage8.Controls.Add(Me.lblWD167)
        TabPage8.Controls.Add(Me.Label90)
        TabPage8.Controls.Add(Me.lblWD166)
        TabPage8.Controls.Add(Me.lblWD165)
        TabPage8.Controls.Add(Me.lblWD164)
        TabPage8.Controls.Add(Me.lblWD163)
        TabPage8.Controls.Add(Me.lblWD162)
        TabPage8.Controls.Add(Me.lblWD161)
        TabPage8.Controls.Add(Me.Label113)
        TabPage8.Controls.Add(Me.Label114)
        TabPage8.Controls.Add(Me.Label115)
        TabPage8.Location = New System.Drawing.Point(4, 85)
        TabPage8.Name = "TabPage8"
        TabPage8.Size = New System.Drawing.Size(804, 311)
        TabPage8.TabIndex = 7
        TabPage8.Text = "受・完了・直"
        TabPage8.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(45, 172)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 15)
        Me.Label49.TabIndex = 161
        Me.Label49.Text = "複数"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(66, 280)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 15)
        Me.Label50.TabIndex = 160
        Me.Label50.Text = "3人称"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(66, 240)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(50, 15)
        Me.Label61.TabIndex = 159
        Me.Label61.Text = "2人称"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(66, 200)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(50, 15)
        Me.Label63.TabIndex = 158
        Me.Label63.Text = "1人称"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label64.Location = New System.Drawing.Point(612, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(21, 23)
        Me.Label64.TabIndex = 157
        Me.Label64.Text = "n"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label67.Location = New System.Drawing.Point(380, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 23)
        Me.Label67.TabIndex = 156
        Me.Label67.Text = "f"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label68.Location = New System.Drawing.Point(137, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 23)
        Me.Label68.TabIndex = 155
        Me.Label68.Text = "m"
        '
        'lblWD178
        '
        Me.lblWD178.AutoSize = True
        Me.lblWD178.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD178.Location = New System.Drawing.Point(597, 275)
        Me.lblWD178.Name = "lblWD178"
        Me.lblWD178.Size = New System.Drawing.Size(57, 22)
        Me.lblWD178.TabIndex = 154
        Me.lblWD178.Tag = "178"
        Me.lblWD178.Text = "Label"
        '
        'lblWD177
        '
        Me.lblWD177.AutoSize = True
        Me.lblWD177.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD177.Location = New System.Drawing.Point(597, 235)
        Me.lblWD177.Name = "lblWD177"
        Me.lblWD177.Size = New System.Drawing.Size(57, 22)
        Me.lblWD177.TabIndex = 153
        Me.lblWD177.Tag = "177"
        Me.lblWD177.Text = "Label"
        '
        'lblWD176
        '
        Me.lblWD176.AutoSize = True
        Me.lblWD176.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD176.Location = New System.Drawing.Point(597, 195)
        Me.lblWD176.Name = "lblWD176"
        Me.lblWD176.Size = New System.Drawing.Size(57, 22)
        Me.lblWD176.TabIndex = 152
        Me.lblWD176.Tag = "176"
        Me.lblWD176.Text = "Label"
        '
        'lblWD175
        '
        Me.lblWD175.AutoSize = True
        Me.lblWD175.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD175.Location = New System.Drawing.Point(597, 136)
        Me.lblWD175.Name = "lblWD175"
        Me.lblWD175.Size = New System.Drawing.Size(57, 22)
        Me.lblWD175.TabIndex = 151
        Me.lblWD175.Tag = "175"
        Me.lblWD175.Text = "Label"
        '
        'lblWD174
        '
        Me.lblWD174.AutoSize = True
        Me.lblWD174.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD174.Location = New System.Drawing.Point(597, 96)
        Me.lblWD174.Name = "lblWD174"
        Me.lblWD174.Size = New System.Drawing.Size(57, 22)
        Me.lblWD174.TabIndex = 150
        Me.lblWD174.Tag = "174"
        Me.lblWD174.Text = "Label"
        '
        'lblWD173
        '
        Me.lblWD173.AutoSize = True
        Me.lblWD173.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD173.Location = New System.Drawing.Point(597, 56)
        Me.lblWD173.Name = "lblWD173"
        Me.lblWD173.Size = New System.Drawing.Size(57, 22)
        Me.lblWD173.TabIndex = 149
        Me.lblWD173.Tag = "173"
        Me.lblWD173.Text = "Label"
        '
        'lblWD172
        '
        Me.lblWD172.AutoSize = True
        Me.lblWD172.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD172.Location = New System.Drawing.Point(359, 275)
        Me.lblWD172.Name = "lblWD172"
        Me.lblWD172.Size = New System.Drawing.Size(57, 22)
        Me.lblWD172.TabIndex = 148
        Me.lblWD172.Tag = "172"
        Me.lblWD172.Text = "Label"
        '
        'lblWD171
        '
        Me.lblWD171.AutoSize = True
        Me.lblWD171.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD171.Location = New System.Drawing.Point(359, 235)
        Me.lblWD171.Name = "lblWD171"
        Me.lblWD171.Size = New System.Drawing.Size(57, 22)
        Me.lblWD171.TabIndex = 147
        Me.lblWD171.Tag = "171"
        Me.lblWD171.Text = "Label"
        '
        'lblWD170
        '
        Me.lblWD170.AutoSize = True
        Me.lblWD170.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD170.Location = New System.Drawing.Point(359, 195)
        Me.lblWD170.Name = "lblWD170"
        Me.lblWD170.Size = New System.Drawing.Size(57, 22)
        Me.lblWD170.TabIndex = 146
        Me.lblWD170.Tag = "170"
        Me.lblWD170.Text = "Label"
        '
        'lblWD169
        '
        Me.lblWD169.AutoSize = True
        Me.lblWD169.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD169.Location = New System.Drawing.Point(359, 136)
        Me.lblWD169.Name = "lblWD169"
        Me.lblWD169.Size = New System.Drawing.Size(57, 22)
        Me.lblWD169.TabIndex = 145
        Me.lblWD169.Tag = "169"
        Me.lblWD169.Text = "Label"
        '
        'lblWD168
        '
        Me.lblWD168.AutoSize = True
        Me.lblWD168.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD168.Location = New System.Drawing.Point(359, 96)
        Me.lblWD168.Name = "lblWD168"
        Me.lblWD168.Size = New System.Drawing.Size(57, 22)
        Me.lblWD168.TabIndex = 144
        Me.lblWD168.Tag = "168"
        Me.lblWD168.Text = "Label"
        '
        'lblWD167
        '
        Me.lblWD167.AutoSize = True
        Me.lblWD167.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD167.Location = New System.Drawing.Point(359, 56)
        Me.lblWD167.Name = "lblWD167"
        Me.lblWD167.Size = New System.Drawing.Size(57, 22)
        Me.lblWD167.TabIndex = 143
        Me.lblWD167.Tag = "167"
        Me.lblWD167.Text = "Label"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(45, 33)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 15)
        Me.Label90.TabIndex = 142
        Me.Label90.Text = "単数"
        '
        'lblWD166
        '
        Me.lblWD166.AutoSize = True
        Me.lblWD166.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD166.Location = New System.Drawing.Point(121, 275)
        Me.lblWD166.Name = "lblWD166"
        Me.lblWD166.Size = New System.Drawing.Size(57, 22)
        Me.lblWD166.TabIndex = 141
        Me.lblWD166.Tag = "166"
        Me.lblWD166.Text = "Label"
        '
        'lblWD165
        '
        Me.lblWD165.AutoSize = True
        Me.lblWD165.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD165.Location = New System.Drawing.Point(121, 235)
        Me.lblWD165.Name = "lblWD165"
        Me.lblWD165.Size = New System.Drawing.Size(57, 22)
        Me.lblWD165.TabIndex = 140
        Me.lblWD165.Tag = "165"
        Me.lblWD165.Text = "Label"
        '
        'lblWD164
        '
        Me.lblWD164.AutoSize = True
        Me.lblWD164.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD164.Location = New System.Drawing.Point(121, 195)
        Me.lblWD164.Name = "lblWD164"
        Me.lblWD164.Size = New System.Drawing.Size(57, 22)
        Me.lblWD164.TabIndex = 139
        Me.lblWD164.Tag = "164"
        Me.lblWD164.Text = "Label"
        '
        'lblWD163
        '
        Me.lblWD163.AutoSize = True
        Me.lblWD163.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD163.Location = New System.Drawing.Point(121, 136)
        Me.lblWD163.Name = "lblWD163"
        Me.lblWD163.Size = New System.Drawing.Size(57, 22)
        Me.lblWD163.TabIndex = 138
        Me.lblWD163.Tag = "163"
        Me.lblWD163.Text = "Label"
        '
        'lblWD162
        '
        Me.lblWD162.AutoSize = True
        Me.lblWD162.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD162.Location = New System.Drawing.Point(121, 96)
        Me.lblWD162.Name = "lblWD162"
        Me.lblWD162.Size = New System.Drawing.Size(57, 22)
        Me.lblWD162.TabIndex = 137
        Me.lblWD162.Tag = "162"
        Me.lblWD162.Text = "Label"
        '
        'lblWD161
        '
        Me.lblWD161.AutoSize = True
        Me.lblWD161.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD161.Location = New System.Drawing.Point(121, 56)
        Me.lblWD161.Name = "lblWD161"
        Me.lblWD161.Size = New System.Drawing.Size(57, 22)
        Me.lblWD161.TabIndex = 136
        Me.lblWD161.Tag = "161"
        Me.lblWD161.Text = "Label"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(66, 141)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(50, 15)
        Me.Label113.TabIndex = 135
        Me.Label113.Text = "3人称"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(66, 101)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(50, 15)
        Me.Label114.TabIndex = 134
        Me.Label114.Text = "2人称"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(66, 61)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(50, 15)
        Me.Label115.TabIndex = 133
        Me.Label115.Text = "1人称"
        '
        'TabPage9
        '
        TabPage9.Controls.Add(Me.Label116)
        TabPage9.Controls.Add(Me.Label119)
        TabPage9.Controls.Add(Me.Label120)
        TabPage9.Controls.Add(Me.Label122)
        TabPage9.Controls.Add(Me.Label124)
        TabPage9.Controls.Add(Me.Label131)
        TabPage9.Controls.Add(Me.Label132)
        TabPage9.Controls.Add(Me.lblWD214)
        TabPage9.Controls.Add(Me.lblWD213)
        TabPage9.Controls.Add(Me.lblWD212)
        TabPage9.Controls.Add(Me.lblWD211)
        TabPage9.Controls.Add(Me.lblWD210)
        TabPage9.Controls.Add(Me.lblWD209)
        TabPage9.Controls.Add(Me.lblWD208)
        TabPage9.Controls.Add(Me.lblWD207)
        TabPage9.Controls.Add(Me.lblWD206)
        TabPage9.Controls.Add(Me.lblWD205)
        TabPage9.Controls.Add(Me.lblWD204)
        TabPage9.Controls.Add(Me.lblWD203)
        TabPage9.Controls.Add(Me.Label153)
        TabPage9.Controls.Add(Me.lblWD202)
        TabPage9.Controls.Add(Me.lblWD201)
        TabPage9.Controls.Add(Me.lblWD200)
        TabPage9.Controls.Add(Me.lblWD199)
        TabPage9.Controls.Add(Me.lblWD198)
        TabPage9.Controls.Add(Me.lblWD197)
        TabPage9.Controls.Add(Me.Label165)
        TabPage9.Controls.Add(Me.Label166)
        TabPage9.Controls.Add(Me.Label167)
        TabPage9.Location = New System.Drawing.Point(4, 85)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New System.Drawing.Size(804, 311)
        TabPage9.TabIndex = 8
        TabPage9.Text = "受・未来完了・直"
        TabPage9.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(45, 172)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(41, 15)
        Me.Label116.TabIndex = 161
        Me.Label116.Text = "複数"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(66, 280)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(50, 15)
        Me.Label119.TabIndex = 160
        Me.Label119.Text = "3人称"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(66, 240)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(50, 15)
        Me.Label120.TabIndex = 159
        Me.Label120.Text = "2人称"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(66, 200)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(50, 15)
        Me.Label122.TabIndex = 158
        Me.Label122.Text = "1人称"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label124.Location = New System.Drawing.Point(612, 16)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(21, 23)
        Me.Label124.TabIndex = 157
        Me.Label124.Text = "n"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label131.Location = New System.Drawing.Point(380, 16)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(16, 23)
        Me.Label131.TabIndex = 156
        Me.Label131.Text = "f"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label132.Location = New System.Drawing.Point(137, 16)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(26, 23)
        Me.Label132.TabIndex = 155
        Me.Label132.Text = "m"
        '
        'lblWD214
        '
        Me.lblWD214.AutoSize = True
        Me.lblWD214.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD214.Location = New System.Drawing.Point(597, 275)
        Me.lblWD214.Name = "lblWD214"
        Me.lblWD214.Size = New System.Drawing.Size(57, 22)
        Me.lblWD214.TabIndex = 154
        Me.lblWD214.Tag = "214"
        Me.lblWD214.Text = "Label"
        '
        'lblWD213
        '
        Me.lblWD213.AutoSize = True
        Me.lblWD213.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD213.Location = New System.Drawing.Point(597, 235)
        Me.lblWD213.Name = "lblWD213"
        Me.lblWD213.Size = New System.Drawing.Size(57, 22)
        Me.lblWD213.TabIndex = 153
        Me.lblWD213.Tag = "213"
        Me.lblWD213.Text = "Label"
        '
        'lblWD212
        '
        Me.lblWD212.AutoSize = True
        Me.lblWD212.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD212.Location = New System.Drawing.Point(597, 195)
        Me.lblWD212.Name = "lblWD212"
        Me.lblWD212.Size = New System.Drawing.Size(57, 22)
        Me.lblWD212.TabIndex = 152
        Me.lblWD212.Tag = "212"
        Me.lblWD212.Text = "Label"
        '
        'lblWD211
        '
        Me.lblWD211.AutoSize = True
        Me.lblWD211.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD211.Location = New System.Drawing.Point(597, 136)
        Me.lblWD211.Name = "lblWD211"
        Me.lblWD211.Size = New System.Drawing.Size(57, 22)
        Me.lblWD211.TabIndex = 151
        Me.lblWD211.Tag = "211"
        Me.lblWD211.Text = "Label"
        '
        'lblWD210
        '
        Me.lblWD210.AutoSize = True
        Me.lblWD210.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD210.Location = New System.Drawing.Point(597, 96)
        Me.lblWD210.Name = "lblWD210"
        Me.lblWD210.Size = New System.Drawing.Size(57, 22)
        Me.lblWD210.TabIndex = 150
        Me.lblWD210.Tag = "210"
        Me.lblWD210.Text = "Label"
        '
        'lblWD209
        '
        Me.lblWD209.AutoSize = True
        Me.lblWD209.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD209.Location = New System.Drawing.Point(597, 56)
        Me.lblWD209.Name = "lblWD209"
        Me.lblWD209.Size = New System.Drawing.Size(57, 22)
        Me.lblWD209.TabIndex = 149
        Me.lblWD209.Tag = "209"
        Me.lblWD209.Text = "Label"
        '
        'lblWD208
        '
        Me.lblWD208.AutoSize = True
        Me.lblWD208.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD208.Location = New System.Drawing.Point(359, 275)
        Me.lblWD208.Name = "lblWD208"
        Me.lblWD208.Size = New System.Drawing.Size(57, 22)
        Me.lblWD208.TabIndex = 148
        Me.lblWD208.Tag = "208"
        Me.lblWD208.Text = "Label"
        '
        'lblWD207
        '
        Me.lblWD207.AutoSize = True
        Me.lblWD207.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD207.Location = New System.Drawing.Point(359, 235)
        Me.lblWD207.Name = "lblWD207"
        Me.lblWD207.Size = New System.Drawing.Size(57, 22)
        Me.lblWD207.TabIndex = 147
        Me.lblWD207.Tag = "207"
        Me.lblWD207.Text = "Label"
        '
        'lblWD206
        '
        Me.lblWD206.AutoSize = True
        Me.lblWD206.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD206.Location = New System.Drawing.Point(359, 195)
        Me.lblWD206.Name = "lblWD206"
        Me.lblWD206.Size = New System.Drawing.Size(57, 22)
        Me.lblWD206.TabIndex = 146
        Me.lblWD206.Tag = "206"
        Me.lblWD206.Text = "Label"
        '
        'lblWD205
        '
        Me.lblWD205.AutoSize = True
        Me.lblWD205.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD205.Location = New System.Drawing.Point(359, 136)
        Me.lblWD205.Name = "lblWD205"
        Me.lblWD205.Size = New System.Drawing.Size(57, 22)
        Me.lblWD205.TabIndex = 145
        Me.lblWD205.Tag = "205"
        Me.lblWD205.Text = "Label"
        '
        'lblWD204
        '
        Me.lblWD204.AutoSize = True
        Me.lblWD204.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD204.Location = New System.Drawing.Point(359, 96)
        Me.lblWD204.Name = "lblWD204"
        Me.lblWD204.Size = New System.Drawing.Size(57, 22)
        Me.lblWD204.TabIndex = 144
        Me.lblWD204.Tag = "204"
        Me.lblWD204.Text = "Label"
        '
        'lblWD203
        '
        Me.lblWD203.AutoSize = True
        Me.lblWD203.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD203.Location = New System.Drawing.Point(359, 56)
        Me.lblWD203.Name = "lblWD203"
        Me.lblWD203.Size = New System.Drawing.Size(57, 22)
        Me.lblWD203.TabIndex = 143
        Me.lblWD203.Tag = "203"
        Me.lblWD203.Text = "Label"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(45, 33)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(41, 15)
        Me.Label153.TabIndex = 142
        Me.Label153.Text = "単数"
        '
        'lblWD202
        '
        Me.lblWD202.AutoSize = True
        Me.lblWD202.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD202.Location = New System.Drawing.Point(121, 275)
        Me.lblWD202.Name = "lblWD202"
        Me.lblWD202.Size = New System.Drawing.Size(57, 22)
        Me.lblWD202.TabIndex = 141
        Me.lblWD202.Tag = "202"
        Me.lblWD202.Text = "Label"
        '
        'lblWD201
        '
        Me.lblWD201.AutoSize = True
        Me.lblWD201.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD201.Location = New System.Drawing.Point(121, 235)
        Me.lblWD201.Name = "lblWD201"
        Me.lblWD201.Size = New System.Drawing.Size(57, 22)
        Me.lblWD201.TabIndex = 140
        Me.lblWD201.Tag = "201"
        Me.lblWD201.Text = "Label"
        '
        'lblWD200
        '
        Me.lblWD200.AutoSize = True
        Me.lblWD200.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD200.Location = New System.Drawing.Point(121, 195)
        Me.lblWD200.Name = "lblWD200"
        Me.lblWD200.Size = New System.Drawing.Size(57, 22)
        Me.lblWD200.TabIndex = 139
        Me.lblWD200.Tag = "200"
        Me.lblWD200.Text = "Label"
        '
        'lblWD199
        '
        Me.lblWD199.AutoSize = True
        Me.lblWD199.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD199.Location = New System.Drawing.Point(121, 136)
        Me.lblWD199.Name = "lblWD199"
        Me.lblWD199.Size = New System.Drawing.Size(57, 22)
        Me.lblWD199.TabIndex = 138
        Me.lblWD199.Tag = "199"
        Me.lblWD199.Text = "Label"
        '
        'lblWD198
        '
        Me.lblWD198.AutoSize = True
        Me.lblWD198.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD198.Location = New System.Drawing.Point(121, 96)
        Me.lblWD198.Name = "lblWD198"
        Me.lblWD198.Size = New System.Drawing.Size(57, 22)
        Me.lblWD198.TabIndex = 137
        Me.lblWD198.Tag = "198"
        Me.lblWD198.Text = "Label"
        '
        'lblWD197
        '
        Me.lblWD197.AutoSize = True
        Me.lblWD197.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD197.Location = New System.Drawing.Point(121, 56)
        Me.lblWD197.Name = "lblWD197"
        Me.lblWD197.Size = New System.Drawing.Size(57, 22)
        Me.lblWD197.TabIndex = 136
        Me.lblWD197.Tag = "197"
        Me.lblWD197.Text = "Label"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(66, 141)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(50, 15)
        Me.Label165.TabIndex = 135
        Me.Label165.Text = "3人称"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.Location = New System.Drawing.Point(66, 101)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(50, 15)
        Me.Label166.TabIndex = 134
        Me.Label166.Text = "2人称"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.Location = New System.Drawing.Point(66, 61)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(50, 15)
        Me.Label167.TabIndex = 133
        Me.Label167.Text = "1人称"
        '
        'TabPage10
        '
        TabPage10.Controls.Add(Me.Label69)
        TabPage10.Controls.Add(Me.Label70)
        TabPage10.Controls.Add(Me.lblWD139)
        TabPage10.Controls.Add(Me.lblWD138)
        TabPage10.Controls.Add(Me.lblWD137)
        TabPage10.Controls.Add(Me.lblWD136)
        TabPage10.Controls.Add(Me.lblWD135)
        TabPage10.Controls.Add(Me.lblWD134)
        TabPage10.Controls.Add(Me.lblWD133)
        TabPage10.Controls.Add(Me.lblWD132)
        TabPage10.Controls.Add(Me.lblWD131)
        TabPage10.Controls.Add(Me.lblWD130)
        TabPage10.Controls.Add(Me.Label141)
        TabPage10.Controls.Add(Me.Label142)
        TabPage10.Controls.Add(Me.lblWD129)
        TabPage10.Controls.Add(Me.lblWD128)
        TabPage10.Controls.Add(Me.lblWD127)
        TabPage10.Controls.Add(Me.lblWD126)
        TabPage10.Controls.Add(Me.Label149)
        TabPage10.Controls.Add(Me.Label150)
        TabPage10.Controls.Add(Me.Label154)
        TabPage10.Controls.Add(Me.Label155)
        TabPage10.Controls.Add(Me.Label160)
        TabPage10.Controls.Add(Me.Label162)
        TabPage10.Location = New System.Drawing.Point(4, 85)
        TabPage10.Name = "TabPage10"
        TabPage10.Size = New System.Drawing.Size(804, 311)
        TabPage10.TabIndex = 9
        TabPage10.Text = "受・未完了過去"
        TabPage10.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(623, 53)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 15)
        Me.Label69.TabIndex = 91
        Me.Label69.Text = "複数"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(451, 53)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(41, 15)
        Me.Label70.TabIndex = 90
        Me.Label70.Text = "単数"
        '
        'lblWD139
        '
        Me.lblWD139.AutoSize = True
        Me.lblWD139.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD139.Location = New System.Drawing.Point(616, 227)
        Me.lblWD139.Name = "lblWD139"
        Me.lblWD139.Size = New System.Drawing.Size(57, 22)
        Me.lblWD139.TabIndex = 88
        Me.lblWD139.Tag = "139"
        Me.lblWD139.Text = "Label"
        '
        'lblWD138
        '
        Me.lblWD138.AutoSize = True
        Me.lblWD138.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD138.Location = New System.Drawing.Point(616, 151)
        Me.lblWD138.Name = "lblWD138"
        Me.lblWD138.Size = New System.Drawing.Size(57, 22)
        Me.lblWD138.TabIndex = 86
        Me.lblWD138.Tag = "138"
        Me.lblWD138.Text = "Label"
        '
        'lblWD137
        '
        Me.lblWD137.AutoSize = True
        Me.lblWD137.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD137.Location = New System.Drawing.Point(616, 75)
        Me.lblWD137.Name = "lblWD137"
        Me.lblWD137.Size = New System.Drawing.Size(57, 22)
        Me.lblWD137.TabIndex = 84
        Me.lblWD137.Tag = "137"
        Me.lblWD137.Text = "Label"
        '
        'lblWD136
        '
        Me.lblWD136.AutoSize = True
        Me.lblWD136.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD136.Location = New System.Drawing.Point(445, 227)
        Me.lblWD136.Name = "lblWD136"
        Me.lblWD136.Size = New System.Drawing.Size(57, 22)
        Me.lblWD136.TabIndex = 82
        Me.lblWD136.Tag = "136"
        Me.lblWD136.Text = "Label"
        '
        'lblWD135
        '
        Me.lblWD135.AutoSize = True
        Me.lblWD135.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD135.Location = New System.Drawing.Point(445, 189)
        Me.lblWD135.Name = "lblWD135"
        Me.lblWD135.Size = New System.Drawing.Size(57, 22)
        Me.lblWD135.TabIndex = 81
        Me.lblWD135.Tag = "135"
        Me.lblWD135.Text = "Label"
        '
        'lblWD134
        '
        Me.lblWD134.AutoSize = True
        Me.lblWD134.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD134.Location = New System.Drawing.Point(445, 151)
        Me.lblWD134.Name = "lblWD134"
        Me.lblWD134.Size = New System.Drawing.Size(57, 22)
        Me.lblWD134.TabIndex = 80
        Me.lblWD134.Tag = "134"
        Me.lblWD134.Text = "Label"
        '
        'lblWD133
        '
        Me.lblWD133.AutoSize = True
    End Sub
End Class
