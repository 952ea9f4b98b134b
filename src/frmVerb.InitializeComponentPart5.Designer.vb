Partial Class frmVerb
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblWD227
        '
        Me.lblWD227.Name = "lblWD227"
        Me.lblWD227.Size = New System.Drawing.Size(57, 22)
        Me.lblWD227.TabIndex = 149
        Me.lblWD227.Tag = "227"
        Me.lblWD227.Text = "Label"
        '
        'lblWD226
        '
        Me.lblWD226.AutoSize = True
        Me.lblWD226.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD226.Location = New System.Drawing.Point(359, 275)
        Me.lblWD226.Name = "lblWD226"
        Me.lblWD226.Size = New System.Drawing.Size(57, 22)
        Me.lblWD226.TabIndex = 148
        Me.lblWD226.Tag = "226"
        Me.lblWD226.Text = "Label"
        '
        'lblWD225
        '
        Me.lblWD225.AutoSize = True
        Me.lblWD225.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD225.Location = New System.Drawing.Point(359, 235)
        Me.lblWD225.Name = "lblWD225"
        Me.lblWD225.Size = New System.Drawing.Size(57, 22)
        Me.lblWD225.TabIndex = 147
        Me.lblWD225.Tag = "225"
        Me.lblWD225.Text = "Label"
        '
        'lblWD224
        '
        Me.lblWD224.AutoSize = True
        Me.lblWD224.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD224.Location = New System.Drawing.Point(359, 195)
        Me.lblWD224.Name = "lblWD224"
        Me.lblWD224.Size = New System.Drawing.Size(57, 22)
        Me.lblWD224.TabIndex = 146
        Me.lblWD224.Tag = "224"
        Me.lblWD224.Text = "Label"
        '
        'lblWD223
        '
        Me.lblWD223.AutoSize = True
        Me.lblWD223.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD223.Location = New System.Drawing.Point(359, 136)
        Me.lblWD223.Name = "lblWD223"
        Me.lblWD223.Size = New System.Drawing.Size(57, 22)
        Me.lblWD223.TabIndex = 145
        Me.lblWD223.Tag = "223"
        Me.lblWD223.Text = "Label"
        '
        'lblWD222
        '
        Me.lblWD222.AutoSize = True
        Me.lblWD222.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD222.Location = New System.Drawing.Point(359, 96)
        Me.lblWD222.Name = "lblWD222"
        Me.lblWD222.Size = New System.Drawing.Size(57, 22)
        Me.lblWD222.TabIndex = 144
        Me.lblWD222.Tag = "222"
        Me.lblWD222.Text = "Label"
        '
        'lblWD221
        '
        Me.lblWD221.AutoSize = True
        Me.lblWD221.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD221.Location = New System.Drawing.Point(359, 56)
        Me.lblWD221.Name = "lblWD221"
        Me.lblWD221.Size = New System.Drawing.Size(57, 22)
        Me.lblWD221.TabIndex = 143
        Me.lblWD221.Tag = "221"
        Me.lblWD221.Text = "Label"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(45, 33)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(41, 15)
        Me.Label223.TabIndex = 142
        Me.Label223.Text = "単数"
        '
        'lblWD220
        '
        Me.lblWD220.AutoSize = True
        Me.lblWD220.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD220.Location = New System.Drawing.Point(121, 275)
        Me.lblWD220.Name = "lblWD220"
        Me.lblWD220.Size = New System.Drawing.Size(57, 22)
        Me.lblWD220.TabIndex = 141
        Me.lblWD220.Tag = "220"
        Me.lblWD220.Text = "Label"
        '
        'lblWD219
        '
        Me.lblWD219.AutoSize = True
        Me.lblWD219.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD219.Location = New System.Drawing.Point(121, 235)
        Me.lblWD219.Name = "lblWD219"
        Me.lblWD219.Size = New System.Drawing.Size(57, 22)
        Me.lblWD219.TabIndex = 140
        Me.lblWD219.Tag = "219"
        Me.lblWD219.Text = "Label"
        '
        'lblWD218
        '
        Me.lblWD218.AutoSize = True
        Me.lblWD218.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD218.Location = New System.Drawing.Point(121, 195)
        Me.lblWD218.Name = "lblWD218"
        Me.lblWD218.Size = New System.Drawing.Size(57, 22)
        Me.lblWD218.TabIndex = 139
        Me.lblWD218.Tag = "218"
        Me.lblWD218.Text = "Label"
        '
        'lblWD217
        '
        Me.lblWD217.AutoSize = True
        Me.lblWD217.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD217.Location = New System.Drawing.Point(121, 136)
        Me.lblWD217.Name = "lblWD217"
        Me.lblWD217.Size = New System.Drawing.Size(57, 22)
        Me.lblWD217.TabIndex = 138
        Me.lblWD217.Tag = "217"
        Me.lblWD217.Text = "Label"
        '
        'lblWD216
        '
        Me.lblWD216.AutoSize = True
        Me.lblWD216.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD216.Location = New System.Drawing.Point(121, 96)
        Me.lblWD216.Name = "lblWD216"
        Me.lblWD216.Size = New System.Drawing.Size(57, 22)
        Me.lblWD216.TabIndex = 137
        Me.lblWD216.Tag = "216"
        Me.lblWD216.Text = "Label"
        '
        'lblWD215
        '
        Me.lblWD215.AutoSize = True
        Me.lblWD215.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD215.Location = New System.Drawing.Point(121, 56)
        Me.lblWD215.Name = "lblWD215"
        Me.lblWD215.Size = New System.Drawing.Size(57, 22)
        Me.lblWD215.TabIndex = 136
        Me.lblWD215.Tag = "215"
        Me.lblWD215.Text = "Label"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(66, 141)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(50, 15)
        Me.Label230.TabIndex = 135
        Me.Label230.Text = "3人称"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(66, 101)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(50, 15)
        Me.Label231.TabIndex = 134
        Me.Label231.Text = "2人称"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(66, 61)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(50, 15)
        Me.Label232.TabIndex = 133
        Me.Label232.Text = "1人称"
        '
        'lblWord2
        '
        Me.lblWord2.AutoSize = True
        Me.lblWord2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord2.Location = New System.Drawing.Point(188, 41)
        Me.lblWord2.Name = "lblWord2"
        Me.lblWord2.Size = New System.Drawing.Size(68, 22)
        Me.lblWord2.TabIndex = 3
        Me.lblWord2.Text = "Label2"
        '
        'lblWord3
        '
        Me.lblWord3.AutoSize = True
        Me.lblWord3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord3.Location = New System.Drawing.Point(188, 81)
        Me.lblWord3.Name = "lblWord3"
        Me.lblWord3.Size = New System.Drawing.Size(68, 22)
        Me.lblWord3.TabIndex = 4
        Me.lblWord3.Text = "Label3"
        '
        'lblWord4
        '
        Me.lblWord4.AutoSize = True
        Me.lblWord4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord4.Location = New System.Drawing.Point(188, 120)
        Me.lblWord4.Name = "lblWord4"
        Me.lblWord4.Size = New System.Drawing.Size(68, 22)
        Me.lblWord4.TabIndex = 5
        Me.lblWord4.Text = "Label4"
        '
        'lblMeaning
        '
        Me.lblMeaning.AutoSize = True
        Me.lblMeaning.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeaning.Location = New System.Drawing.Point(188, 159)
        Me.lblMeaning.Name = "lblMeaning"
        Me.lblMeaning.Size = New System.Drawing.Size(68, 22)
        Me.lblMeaning.TabIndex = 6
        Me.lblMeaning.Text = "Label5"
        '
        'lblWord1M
        '
        Me.lblWord1M.AutoSize = True
        Me.lblWord1M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord1M.Location = New System.Drawing.Point(1, 6)
        Me.lblWord1M.Name = "lblWord1M"
        Me.lblWord1M.Size = New System.Drawing.Size(140, 18)
        Me.lblWord1M.TabIndex = 7
        Me.lblWord1M.Text = "能・直・現・１人称・単"
        '
        'lblWord2M
        '
        Me.lblWord2M.AutoSize = True
        Me.lblWord2M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord2M.Location = New System.Drawing.Point(1, 45)
        Me.lblWord2M.Name = "lblWord2M"
        Me.lblWord2M.Size = New System.Drawing.Size(69, 18)
        Me.lblWord2M.TabIndex = 8
        Me.lblWord2M.Text = "能・不・現"
        '
        'lblWord3M
        '
        Me.lblWord3M.AutoSize = True
        Me.lblWord3M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord3M.Location = New System.Drawing.Point(1, 84)
        Me.lblWord3M.Name = "lblWord3M"
        Me.lblWord3M.Size = New System.Drawing.Size(140, 18)
        Me.lblWord3M.TabIndex = 9
        Me.lblWord3M.Text = "能・直・完・１人称・単"
        '
        'lblWord4M
        '
        Me.lblWord4M.AutoSize = True
        Me.lblWord4M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord4M.Location = New System.Drawing.Point(1, 123)
        Me.lblWord4M.Name = "lblWord4M"
        Me.lblWord4M.Size = New System.Drawing.Size(106, 18)
        Me.lblWord4M.TabIndex = 10
        Me.lblWord4M.Text = "目的分詞・対格"
        '
        'lblVariation
        '
        Me.lblVariation.AutoSize = True
        Me.lblVariation.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lblVariation.ForeColor = System.Drawing.Color.Red
        Me.lblVariation.Location = New System.Drawing.Point(1, 162)
        Me.lblVariation.Name = "lblVariation"
        Me.lblVariation.Size = New System.Drawing.Size(56, 18)
        Me.lblVariation.TabIndex = 11
        Me.lblVariation.Text = "Label5"
        '
        'tbcSmall
        '
        Me.tbcSmall.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbcSmall.Controls.Add(Me.TabPage15)
        Me.tbcSmall.Controls.Add(Me.TabPage16)
        Me.tbcSmall.Controls.Add(Me.TabPage17)
        Me.tbcSmall.Controls.Add(Me.TabPage18)
        Me.tbcSmall.Controls.Add(Me.TabPage19)
        Me.tbcSmall.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbcSmall.Location = New System.Drawing.Point(421, 0)
        Me.tbcSmall.Multiline = True
        Me.tbcSmall.Name = "tbcSmall"
        Me.tbcSmall.SelectedIndex = 0
        Me.tbcSmall.Size = New System.Drawing.Size(553, 254)
        Me.tbcSmall.TabIndex = 5
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.lblWD5)
        Me.TabPage15.Controls.Add(Me.lblWD4)
        Me.TabPage15.Controls.Add(Me.lblWD3)
        Me.TabPage15.Controls.Add(Me.lblWD2)
        Me.TabPage15.Controls.Add(Me.lblWD1)
        Me.TabPage15.Controls.Add(Me.lblWD0)
        Me.TabPage15.Controls.Add(Me.Label7)
        Me.TabPage15.Controls.Add(Me.Label6)
        Me.TabPage15.Controls.Add(Me.Label5)
        Me.TabPage15.Controls.Add(Me.Label4)
        Me.TabPage15.Controls.Add(Me.Label3)
        Me.TabPage15.Controls.Add(Me.Label2)
        Me.TabPage15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage15.Location = New System.Drawing.Point(4, 55)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(545, 195)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "　　 　 不定法 　　　"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'lblWD5
        '
        Me.lblWD5.AutoSize = True
        Me.lblWD5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD5.Location = New System.Drawing.Point(285, 141)
        Me.lblWD5.Name = "lblWD5"
        Me.lblWD5.Size = New System.Drawing.Size(57, 22)
        Me.lblWD5.TabIndex = 11
        Me.lblWD5.Tag = "5"
        Me.lblWD5.Text = "Label"
        '
        'lblWD4
        '
        Me.lblWD4.AutoSize = True
        Me.lblWD4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD4.Location = New System.Drawing.Point(285, 92)
        Me.lblWD4.Name = "lblWD4"
        Me.lblWD4.Size = New System.Drawing.Size(57, 22)
        Me.lblWD4.TabIndex = 10
        Me.lblWD4.Tag = "4"
        Me.lblWD4.Text = "Label"
        '
        'lblWD3
        '
        Me.lblWD3.AutoSize = True
        Me.lblWD3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD3.Location = New System.Drawing.Point(285, 43)
        Me.lblWD3.Name = "lblWD3"
        Me.lblWD3.Size = New System.Drawing.Size(57, 22)
        Me.lblWD3.TabIndex = 9
        Me.lblWD3.Tag = "3"
        Me.lblWD3.Text = "Label"
        '
        'lblWD2
        '
        Me.lblWD2.AutoSize = True
        Me.lblWD2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD2.Location = New System.Drawing.Point(70, 141)
        Me.lblWD2.Name = "lblWD2"
        Me.lblWD2.Size = New System.Drawing.Size(57, 22)
        Me.lblWD2.TabIndex = 8
        Me.lblWD2.Tag = "2"
        Me.lblWD2.Text = "Label"
        '
        'lblWD1
        '
        Me.lblWD1.AutoSize = True
        Me.lblWD1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD1.Location = New System.Drawing.Point(70, 92)
        Me.lblWD1.Name = "lblWD1"
        Me.lblWD1.Size = New System.Drawing.Size(57, 22)
        Me.lblWD1.TabIndex = 7
        Me.lblWD1.Tag = "1"
        Me.lblWD1.Text = "Label"
        '
        'lblWD0
        '
        Me.lblWD0.AutoSize = True
        Me.lblWD0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD0.Location = New System.Drawing.Point(70, 43)
        Me.lblWD0.Name = "lblWD0"
        Me.lblWD0.Size = New System.Drawing.Size(57, 22)
        Me.lblWD0.TabIndex = 6
        Me.lblWD0.Tag = "0"
        Me.lblWD0.Text = "Label"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "未来"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "完了"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "現在"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(533, 1)
        Me.Label4.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(285, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "受動相"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "能動相"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Label24)
        Me.TabPage16.Controls.Add(Me.Label23)
        Me.TabPage16.Controls.Add(Me.lblWD13)
        Me.TabPage16.Controls.Add(Me.lblWD12)
        Me.TabPage16.Controls.Add(Me.lblWD7)
        Me.TabPage16.Controls.Add(Me.lblWD6)
        Me.TabPage16.Controls.Add(Me.Label27)
        Me.TabPage16.Controls.Add(Me.Label28)
        Me.TabPage16.Controls.Add(Me.Label20)
        Me.TabPage16.Controls.Add(Me.Label21)
        Me.TabPage16.Controls.Add(Me.Label22)
        Me.TabPage16.Location = New System.Drawing.Point(4, 55)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(545, 195)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "　    命令法・現在   　"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(15, 139)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 15)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "2人称"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(15, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 15)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "2人称"
        '
        'lblWD13
        '
        Me.lblWD13.AutoSize = True
        Me.lblWD13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD13.Location = New System.Drawing.Point(286, 132)
        Me.lblWD13.Name = "lblWD13"
        Me.lblWD13.Size = New System.Drawing.Size(57, 22)
        Me.lblWD13.TabIndex = 16
        Me.lblWD13.Tag = "13"
        Me.lblWD13.Text = "Label"
        '
        'lblWD12
        '
        Me.lblWD12.AutoSize = True
        Me.lblWD12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD12.Location = New System.Drawing.Point(286, 61)
        Me.lblWD12.Name = "lblWD12"
        Me.lblWD12.Size = New System.Drawing.Size(57, 22)
        Me.lblWD12.TabIndex = 15
        Me.lblWD12.Tag = "12"
        Me.lblWD12.Text = "Label"
        '
        'lblWD7
        '
        Me.lblWD7.AutoSize = True
        Me.lblWD7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD7.Location = New System.Drawing.Point(70, 134)
        Me.lblWD7.Name = "lblWD7"
        Me.lblWD7.Size = New System.Drawing.Size(57, 22)
        Me.lblWD7.TabIndex = 14
        Me.lblWD7.Tag = "7"
        Me.lblWD7.Text = "Label"
        '
        'lblWD6
        '
        Me.lblWD6.AutoSize = True
        Me.lblWD6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD6.Location = New System.Drawing.Point(70, 63)
        Me.lblWD6.Name = "lblWD6"
        Me.lblWD6.Size = New System.Drawing.Size(57, 22)
        Me.lblWD6.TabIndex = 13
        Me.lblWD6.Tag = "6"
        Me.lblWD6.Text = "Label"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 114)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 15)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "複数"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 15)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "単数"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(0, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(533, 1)
        Me.Label20.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(285, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 15)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "受動相"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(70, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 15)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "能動相"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.lblWD15)
        Me.TabPage17.Controls.Add(Me.lblWD11)
        Me.TabPage17.Controls.Add(Me.lblWD9)
        Me.TabPage17.Controls.Add(Me.Label38)
        Me.TabPage17.Controls.Add(Me.Label32)
        Me.TabPage17.Controls.Add(Me.Label25)
        Me.TabPage17.Controls.Add(Me.Label26)
        Me.TabPage17.Controls.Add(Me.lblWD16)
        Me.TabPage17.Controls.Add(Me.lblWD14)
        Me.TabPage17.Controls.Add(Me.lblWD10)
        Me.TabPage17.Controls.Add(Me.lblWD8)
        Me.TabPage17.Controls.Add(Me.Label33)
        Me.TabPage17.Controls.Add(Me.Label34)
        Me.TabPage17.Controls.Add(Me.Label35)
        Me.TabPage17.Controls.Add(Me.Label36)
        Me.TabPage17.Controls.Add(Me.Label37)
        Me.TabPage17.Location = New System.Drawing.Point(4, 55)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(545, 195)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "   命令法・未来    "
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'lblWD15
        '
        Me.lblWD15.AutoSize = True
        Me.lblWD15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD15.Location = New System.Drawing.Point(286, 89)
        Me.lblWD15.Name = "lblWD15"
        Me.lblWD15.Size = New System.Drawing.Size(57, 22)
        Me.lblWD15.TabIndex = 34
        Me.lblWD15.Tag = "15"
        Me.lblWD15.Text = "Label"
        '
        'lblWD11
        '
        Me.lblWD11.AutoSize = True
        Me.lblWD11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD11.Location = New System.Drawing.Point(70, 161)
        Me.lblWD11.Name = "lblWD11"
        Me.lblWD11.Size = New System.Drawing.Size(57, 22)
        Me.lblWD11.TabIndex = 33
        Me.lblWD11.Tag = "11"
        Me.lblWD11.Text = "Label"
        '
        'lblWD9
        '
        Me.lblWD9.AutoSize = True
        Me.lblWD9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD9.Location = New System.Drawing.Point(70, 89)
        Me.lblWD9.Name = "lblWD9"
        Me.lblWD9.Size = New System.Drawing.Size(57, 22)
        Me.lblWD9.TabIndex = 32
        Me.lblWD9.Tag = "9"
        Me.lblWD9.Text = "Label"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(15, 165)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 15)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "3人称"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(15, 93)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 15)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "3人称"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 139)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 15)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "2人称"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 15)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "2人称"
        '
        'lblWD16
        '
        Me.lblWD16.AutoSize = True
        Me.lblWD16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD16.Location = New System.Drawing.Point(286, 161)
        Me.lblWD16.Name = "lblWD16"
        Me.lblWD16.Size = New System.Drawing.Size(57, 22)
        Me.lblWD16.TabIndex = 27
        Me.lblWD16.Tag = "16"
        Me.lblWD16.Text = "Label"
        '
        'lblWD14
        '
        Me.lblWD14.AutoSize = True
        Me.lblWD14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD14.Location = New System.Drawing.Point(286, 61)
        Me.lblWD14.Name = "lblWD14"
        Me.lblWD14.Size = New System.Drawing.Size(57, 22)
        Me.lblWD14.TabIndex = 26
        Me.lblWD14.Tag = "14"
        Me.lblWD14.Text = "Label"
        '
        'lblWD10
        '
        Me.lblWD10.AutoSize = True
        Me.lblWD10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD10.Location = New System.Drawing.Point(70, 134)
        Me.lblWD10.Name = "lblWD10"
        Me.lblWD10.Size = New System.Drawing.Size(57, 22)
        Me.lblWD10.TabIndex = 25
        Me.lblWD10.Tag = "10"
        Me.lblWD10.Text = "Label"
        '
        'lblWD8
        '
        Me.lblWD8.AutoSize = True
        Me.lblWD8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD8.Location = New System.Drawing.Point(70, 63)
        Me.lblWD8.Name = "lblWD8"
        Me.lblWD8.Size = New System.Drawing.Size(57, 22)
        Me.lblWD8.TabIndex = 24
        Me.lblWD8.Tag = "8"
        Me.lblWD8.Text = "Label"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 15)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "複数"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 15)
        Me.Label34.TabIndex = 22
        Me.Label34.Text = "単数"
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(0, 33)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(533, 1)
        Me.Label35.TabIndex = 21
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(285, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(58, 15)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "受動相"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(70, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(58, 15)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "能動相"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.lblWD35)
        Me.TabPage18.Controls.Add(Me.lblWD34)
        Me.TabPage18.Controls.Add(Me.lblWD33)
        Me.TabPage18.Controls.Add(Me.lblWD32)
        Me.TabPage18.Controls.Add(Me.lblWD28)
        Me.TabPage18.Controls.Add(Me.lblWD27)
        Me.TabPage18.Controls.Add(Me.lblWD17)
        Me.TabPage18.Controls.Add(Me.Label43)
        Me.TabPage18.Controls.Add(Me.Label44)
        Me.TabPage18.Controls.Add(Me.Label42)
        Me.TabPage18.Controls.Add(Me.Label41)
        Me.TabPage18.Controls.Add(Me.Label40)
        Me.TabPage18.Controls.Add(Me.Label39)
        Me.TabPage18.Controls.Add(Me.Label31)
        Me.TabPage18.Controls.Add(Me.Label29)
        Me.TabPage18.Controls.Add(Me.Label30)
        Me.TabPage18.Location = New System.Drawing.Point(4, 55)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(545, 195)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.Text = "現在/目的分詞・動名詞"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'lblWD35
        '
        Me.lblWD35.AutoSize = True
        Me.lblWD35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD35.Location = New System.Drawing.Point(329, 151)
        Me.lblWD35.Name = "lblWD35"
        Me.lblWD35.Size = New System.Drawing.Size(57, 22)
        Me.lblWD35.TabIndex = 20
        Me.lblWD35.Tag = "35"
        Me.lblWD35.Text = "Label"
        '
        'lblWD34
        '
        Me.lblWD34.AutoSize = True
        Me.lblWD34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD34.Location = New System.Drawing.Point(329, 110)
        Me.lblWD34.Name = "lblWD34"
        Me.lblWD34.Size = New System.Drawing.Size(57, 22)
        Me.lblWD34.TabIndex = 19
        Me.lblWD34.Tag = "34"
        Me.lblWD34.Text = "Label"
        '
        'lblWD33
        '
        Me.lblWD33.AutoSize = True
        Me.lblWD33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD33.Location = New System.Drawing.Point(329, 69)
        Me.lblWD33.Name = "lblWD33"
        Me.lblWD33.Size = New System.Drawing.Size(57, 22)
        Me.lblWD33.TabIndex = 18
        Me.lblWD33.Tag = "33"
        Me.lblWD33.Text = "Label"
        '
        'lblWD32
        '
        Me.lblWD32.AutoSize = True
        Me.lblWD32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD32.Location = New System.Drawing.Point(329, 26)
        Me.lblWD32.Name = "lblWD32"
        Me.lblWD32.Size = New System.Drawing.Size(57, 22)
        Me.lblWD32.TabIndex = 17
        Me.lblWD32.Tag = "32"
        Me.lblWD32.Text = "Label"
        '
        'lblWD28
        '
        Me.lblWD28.AutoSize = True
        Me.lblWD28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD28.Location = New System.Drawing.Point(100, 151)
        Me.lblWD28.Name = "lblWD28"
        Me.lblWD28.Size = New System.Drawing.Size(57, 22)
        Me.lblWD28.TabIndex = 16
        Me.lblWD28.Tag = "28"
        Me.lblWD28.Text = "Label"
        '
        'lblWD27
        '
        Me.lblWD27.AutoSize = True
        Me.lblWD27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD27.Location = New System.Drawing.Point(100, 110)
        Me.lblWD27.Name = "lblWD27"
        Me.lblWD27.Size = New System.Drawing.Size(57, 22)
        Me.lblWD27.TabIndex = 15
        Me.lblWD27.Tag = "27"
        Me.lblWD27.Text = "Label"
        '
        'lblWD17
        '
        Me.lblWD17.AutoSize = True
        Me.lblWD17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD17.Location = New System.Drawing.Point(100, 28)
        Me.lblWD17.Name = "lblWD17"
        Me.lblWD17.Size = New System.Drawing.Size(57, 22)
        Me.lblWD17.TabIndex = 14
        Me.lblWD17.Tag = "17"
        Me.lblWD17.Text = "Label"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(60, 156)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 15)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "奪格"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(60, 115)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 15)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "対格"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(282, 156)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 15)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "奪格"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(282, 115)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 15)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "対格"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(282, 74)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 15)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "与格"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(282, 33)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 15)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "属格"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(26, 95)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 15)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "目的分詞"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(265, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 15)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "動名詞"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(26, 12)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 15)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "現在分詞"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.lblWD23)
        Me.TabPage19.Controls.Add(Me.lblWD31)
        Me.TabPage19.Controls.Add(Me.lblWD26)
        Me.TabPage19.Controls.Add(Me.lblWD20)
        Me.TabPage19.Controls.Add(Me.lblWD22)
        Me.TabPage19.Controls.Add(Me.lblWD30)
        Me.TabPage19.Controls.Add(Me.lblWD25)
        Me.TabPage19.Controls.Add(Me.lblWD19)
        Me.TabPage19.Controls.Add(Me.Label45)
        Me.TabPage19.Controls.Add(Me.Label62)
        Me.TabPage19.Controls.Add(Me.lblWD21)
        Me.TabPage19.Controls.Add(Me.lblWD29)
        Me.TabPage19.Controls.Add(Me.lblWD24)
        Me.TabPage19.Controls.Add(Me.lblWD18)
        Me.TabPage19.Controls.Add(Me.Label52)
        Me.TabPage19.Controls.Add(Me.Label53)
        Me.TabPage19.Controls.Add(Me.Label56)
        Me.TabPage19.Controls.Add(Me.Label57)
        Me.TabPage19.Controls.Add(Me.Label58)
        Me.TabPage19.Controls.Add(Me.Label60)
        Me.TabPage19.Location = New System.Drawing.Point(4, 55)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(545, 195)
        Me.TabPage19.TabIndex = 4
        Me.TabPage19.Text = "完了/未来分詞・動形容詞"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'lblWD23
        '
        Me.lblWD23.AutoSize = True
        Me.lblWD23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD23.Location = New System.Drawing.Point(390, 55)
        Me.lblWD23.Name = "lblWD23"
        Me.lblWD23.Size = New System.Drawing.Size(57, 22)
        Me.lblWD23.TabIndex = 47
        Me.lblWD23.Tag = "23"
        Me.lblWD23.Text = "Label"
        '
        'lblWD31
        '
        Me.lblWD31.AutoSize = True
        Me.lblWD31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD31.Location = New System.Drawing.Point(390, 159)
        Me.lblWD31.Name = "lblWD31"
        Me.lblWD31.Size = New System.Drawing.Size(57, 22)
        Me.lblWD31.TabIndex = 46
        Me.lblWD31.Tag = "31"
        Me.lblWD31.Text = "Label"
        '
        'lblWD26
        '
        Me.lblWD26.AutoSize = True
        Me.lblWD26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD26.Location = New System.Drawing.Point(390, 110)
        Me.lblWD26.Name = "lblWD26"
        Me.lblWD26.Size = New System.Drawing.Size(57, 22)
        Me.lblWD26.TabIndex = 45
        Me.lblWD26.Tag = "26"
        Me.lblWD26.Text = "Label"
        '
        'lblWD20
        '
        Me.lblWD20.AutoSize = True
        Me.lblWD20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD20.Location = New System.Drawing.Point(390, 28)
        Me.lblWD20.Name = "lblWD20"
        Me.lblWD20.Size = New System.Drawing.Size(57, 22)
        Me.lblWD20.TabIndex = 44
        Me.lblWD20.Tag = "20"
        Me.lblWD20.Text = "Label"
        '
        'lblWD22
        '
        Me.lblWD22.AutoSize = True
        Me.lblWD22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD22.Location = New System.Drawing.Point(234, 54)
        Me.lblWD22.Name = "lblWD22"
        Me.lblWD22.Size = New System.Drawing.Size(57, 22)
        Me.lblWD22.TabIndex = 43
        Me.lblWD22.Tag = "22"
        Me.lblWD22.Text = "Label"
        '
        'lblWD30
        '
        Me.lblWD30.AutoSize = True
        Me.lblWD30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD30.Location = New System.Drawing.Point(234, 158)
        Me.lblWD30.Name = "lblWD30"
        Me.lblWD30.Size = New System.Drawing.Size(57, 22)
        Me.lblWD30.TabIndex = 42
        Me.lblWD30.Tag = "30"
        Me.lblWD30.Text = "Label"
        '
        'lblWD25
        '
        Me.lblWD25.AutoSize = True
        Me.lblWD25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD25.Location = New System.Drawing.Point(234, 109)
        Me.lblWD25.Name = "lblWD25"
        Me.lblWD25.Size = New System.Drawing.Size(57, 22)
        Me.lblWD25.TabIndex = 41
        Me.lblWD25.Tag = "25"
        Me.lblWD25.Text = "Label"
        '
        'lblWD19
        '
        Me.lblWD19.AutoSize = True
        Me.lblWD19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD19.Location = New System.Drawing.Point(234, 27)
        Me.lblWD19.Name = "lblWD19"
        Me.lblWD19.Size = New System.Drawing.Size(57, 22)
        Me.lblWD19.TabIndex = 40
        Me.lblWD19.Tag = "19"
        Me.lblWD19.Text = "Label"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label45.Location = New System.Drawing.Point(409, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 23)
        Me.Label45.TabIndex = 39
        Me.Label45.Text = "n"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label62.Location = New System.Drawing.Point(256, 6)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 23)
        Me.Label62.TabIndex = 38
        Me.Label62.Text = "f"
        '
        'lblWD21
        '
        Me.lblWD21.AutoSize = True
        Me.lblWD21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD21.Location = New System.Drawing.Point(77, 54)
        Me.lblWD21.Name = "lblWD21"
        Me.lblWD21.Size = New System.Drawing.Size(57, 22)
        Me.lblWD21.TabIndex = 37
        Me.lblWD21.Tag = "21"
        Me.lblWD21.Text = "Label"
        '
        'lblWD29
        '
        Me.lblWD29.AutoSize = True
        Me.lblWD29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD29.Location = New System.Drawing.Point(77, 158)
        Me.lblWD29.Name = "lblWD29"
        Me.lblWD29.Size = New System.Drawing.Size(57, 22)
        Me.lblWD29.TabIndex = 32
        Me.lblWD29.Tag = "29"
        Me.lblWD29.Text = "Label"
        '
        'lblWD24
        '
        Me.lblWD24.AutoSize = True
        Me.lblWD24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD24.Location = New System.Drawing.Point(77, 109)
        Me.lblWD24.Name = "lblWD24"
        Me.lblWD24.Size = New System.Drawing.Size(57, 22)
        Me.lblWD24.TabIndex = 31
        Me.lblWD24.Tag = "24"
        Me.lblWD24.Text = "Label"
        '
        'lblWD18
        '
        Me.lblWD18.AutoSize = True
        Me.lblWD18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD18.Location = New System.Drawing.Point(77, 27)
        Me.lblWD18.Name = "lblWD18"
        Me.lblWD18.Size = New System.Drawing.Size(57, 22)
        Me.lblWD18.TabIndex = 30
        Me.lblWD18.Tag = "18"
        Me.lblWD18.Text = "Label"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label52.Location = New System.Drawing.Point(92, 4)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(26, 23)
        Me.Label52.TabIndex = 29
        Me.Label52.Text = "m"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 143)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 15)
        Me.Label53.TabIndex = 28
        Me.Label53.Text = "動形容詞"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
    End Sub
End Class
