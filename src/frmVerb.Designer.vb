Partial Class frmVerb
    Inherits System.Windows.Forms.Form

    '注メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lblWD103.Size = New System.Drawing.Size(57, 22)
        Me.lblWD103.TabIndex = 45
        Me.lblWD103.Tag = "103"
        Me.lblWD103.Text = "Label"
        '
        'lblWD102
        '
        Me.lblWD102.AutoSize = True
        Me.lblWD102.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD102.Location = New System.Drawing.Point(445, 75)
        Me.lblWD102.Name = "lblWD102"
        Me.lblWD102.Size = New System.Drawing.Size(57, 22)
        Me.lblWD102.TabIndex = 44
        Me.lblWD102.Tag = "102"
        Me.lblWD102.Text = "Label"
        '
        'lblWD101
        '
        Me.lblWD101.AutoSize = True
        Me.lblWD101.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD101.Location = New System.Drawing.Point(225, 265)
        Me.lblWD101.Name = "lblWD101"
        Me.lblWD101.Size = New System.Drawing.Size(57, 22)
        Me.lblWD101.TabIndex = 43
        Me.lblWD101.Tag = "101"
        Me.lblWD101.Text = "Label"
        '
        'lblWD100
        '
        Me.lblWD100.AutoSize = True
        Me.lblWD100.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD100.Location = New System.Drawing.Point(225, 227)
        Me.lblWD100.Name = "lblWD100"
        Me.lblWD100.Size = New System.Drawing.Size(57, 22)
        Me.lblWD100.TabIndex = 42
        Me.lblWD100.Tag = "100"
        Me.lblWD100.Text = "Label"
        '
        'lblWD99
        '
        Me.lblWD99.AutoSize = True
        Me.lblWD99.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD99.Location = New System.Drawing.Point(225, 189)
        Me.lblWD99.Name = "lblWD99"
        Me.lblWD99.Size = New System.Drawing.Size(57, 22)
        Me.lblWD99.TabIndex = 41
        Me.lblWD99.Tag = "99"
        Me.lblWD99.Text = "Label"
        '
        'lblWD98
        '
        Me.lblWD98.AutoSize = True
        Me.lblWD98.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD98.Location = New System.Drawing.Point(225, 151)
        Me.lblWD98.Name = "lblWD98"
        Me.lblWD98.Size = New System.Drawing.Size(57, 22)
        Me.lblWD98.TabIndex = 40
        Me.lblWD98.Tag = "98"
        Me.lblWD98.Text = "Label"
        '
        'lblWD97
        '
        Me.lblWD97.AutoSize = True
        Me.lblWD97.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD97.Location = New System.Drawing.Point(225, 113)
        Me.lblWD97.Name = "lblWD97"
        Me.lblWD97.Size = New System.Drawing.Size(57, 22)
        Me.lblWD97.TabIndex = 39
        Me.lblWD97.Tag = "97"
        Me.lblWD97.Text = "Label"
        '
        'lblWD96
        '
        Me.lblWD96.AutoSize = True
        Me.lblWD96.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD96.Location = New System.Drawing.Point(225, 75)
        Me.lblWD96.Name = "lblWD96"
        Me.lblWD96.Size = New System.Drawing.Size(57, 22)
        Me.lblWD96.TabIndex = 38
        Me.lblWD96.Tag = "96"
        Me.lblWD96.Text = "Label"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(231, 53)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 15)
        Me.Label77.TabIndex = 37
        Me.Label77.Text = "複数"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(58, 53)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(41, 15)
        Me.Label78.TabIndex = 36
        Me.Label78.Text = "単数"
        '
        'lblWD95
        '
        Me.lblWD95.AutoSize = True
        Me.lblWD95.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD95.Location = New System.Drawing.Point(54, 265)
        Me.lblWD95.Name = "lblWD95"
        Me.lblWD95.Size = New System.Drawing.Size(57, 22)
        Me.lblWD95.TabIndex = 35
        Me.lblWD95.Tag = "95"
        Me.lblWD95.Text = "Label"
        '
        'lblWD94
        '
        Me.lblWD94.AutoSize = True
        Me.lblWD94.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD94.Location = New System.Drawing.Point(54, 227)
        Me.lblWD94.Name = "lblWD94"
        Me.lblWD94.Size = New System.Drawing.Size(57, 22)
        Me.lblWD94.TabIndex = 34
        Me.lblWD94.Tag = "94"
        Me.lblWD94.Text = "Label"
        '
        'lblWD93
        '
        Me.lblWD93.AutoSize = True
        Me.lblWD93.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD93.Location = New System.Drawing.Point(54, 189)
        Me.lblWD93.Name = "lblWD93"
        Me.lblWD93.Size = New System.Drawing.Size(57, 22)
        Me.lblWD93.TabIndex = 33
        Me.lblWD93.Tag = "93"
        Me.lblWD93.Text = "Label"
        '
        'lblWD92
        '
        Me.lblWD92.AutoSize = True
        Me.lblWD92.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD92.Location = New System.Drawing.Point(54, 151)
        Me.lblWD92.Name = "lblWD92"
        Me.lblWD92.Size = New System.Drawing.Size(57, 22)
        Me.lblWD92.TabIndex = 32
        Me.lblWD92.Tag = "92"
        Me.lblWD92.Text = "Label"
        '
        'lblWD91
        '
        Me.lblWD91.AutoSize = True
        Me.lblWD91.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD91.Location = New System.Drawing.Point(54, 113)
        Me.lblWD91.Name = "lblWD91"
        Me.lblWD91.Size = New System.Drawing.Size(57, 22)
        Me.lblWD91.TabIndex = 31
        Me.lblWD91.Tag = "91"
        Me.lblWD91.Text = "Label"
        '
        'lblWD90
        '
        Me.lblWD90.AutoSize = True
        Me.lblWD90.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD90.Location = New System.Drawing.Point(54, 75)
        Me.lblWD90.Name = "lblWD90"
        Me.lblWD90.Size = New System.Drawing.Size(57, 22)
        Me.lblWD90.TabIndex = 30
        Me.lblWD90.Tag = "90"
        Me.lblWD90.Text = "Label"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(6, 217)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(50, 15)
        Me.Label71.TabIndex = 29
        Me.Label71.Text = "3人称"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(6, 142)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 15)
        Me.Label72.TabIndex = 28
        Me.Label72.Text = "2人称"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(50, 15)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "1人称"
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(1, 38)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(804, 1)
        Me.Label74.TabIndex = 26
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(558, 10)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(58, 15)
        Me.Label75.TabIndex = 25
        Me.Label75.Text = "接続法"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(162, 10)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(58, 15)
        Me.Label76.TabIndex = 24
        Me.Label76.Text = "直説法"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblWD125)
        Me.TabPage3.Controls.Add(Me.lblWD124)
        Me.TabPage3.Controls.Add(Me.lblWD123)
        Me.TabPage3.Controls.Add(Me.lblWD122)
        Me.TabPage3.Controls.Add(Me.lblWD121)
        Me.TabPage3.Controls.Add(Me.lblWD120)
        Me.TabPage3.Controls.Add(Me.Label173)
        Me.TabPage3.Controls.Add(Me.Label174)
        Me.TabPage3.Controls.Add(Me.lblWD119)
        Me.TabPage3.Controls.Add(Me.lblWD118)
        Me.TabPage3.Controls.Add(Me.lblWD117)
        Me.TabPage3.Controls.Add(Me.lblWD116)
        Me.TabPage3.Controls.Add(Me.lblWD115)
        Me.TabPage3.Controls.Add(Me.lblWD114)
        Me.TabPage3.Controls.Add(Me.Label181)
        Me.TabPage3.Controls.Add(Me.Label182)
        Me.TabPage3.Controls.Add(Me.Label183)
        Me.TabPage3.Controls.Add(Me.Label184)
        Me.TabPage3.Controls.Add(Me.Label186)
        Me.TabPage3.Location = New System.Drawing.Point(4, 85)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(804, 311)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "能・未来完了　　"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lblWD125
        '
        Me.lblWD125.AutoSize = True
        Me.lblWD125.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD125.Location = New System.Drawing.Point(225, 265)
        Me.lblWD125.Name = "lblWD125"
        Me.lblWD125.Size = New System.Drawing.Size(57, 22)
        Me.lblWD125.TabIndex = 77
        Me.lblWD125.Tag = "125"
        Me.lblWD125.Text = "Label"
        '
        'lblWD124
        '
        Me.lblWD124.AutoSize = True
        Me.lblWD124.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD124.Location = New System.Drawing.Point(225, 227)
        Me.lblWD124.Name = "lblWD124"
        Me.lblWD124.Size = New System.Drawing.Size(57, 22)
        Me.lblWD124.TabIndex = 76
        Me.lblWD124.Tag = "124"
        Me.lblWD124.Text = "Label"
        '
        'lblWD123
        '
        Me.lblWD123.AutoSize = True
        Me.lblWD123.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD123.Location = New System.Drawing.Point(225, 189)
        Me.lblWD123.Name = "lblWD123"
        Me.lblWD123.Size = New System.Drawing.Size(57, 22)
        Me.lblWD123.TabIndex = 75
        Me.lblWD123.Tag = "123"
        Me.lblWD123.Text = "Label"
        '
        'lblWD122
        '
        Me.lblWD122.AutoSize = True
        Me.lblWD122.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD122.Location = New System.Drawing.Point(225, 151)
        Me.lblWD122.Name = "lblWD122"
        Me.lblWD122.Size = New System.Drawing.Size(57, 22)
        Me.lblWD122.TabIndex = 74
        Me.lblWD122.Tag = "122"
        Me.lblWD122.Text = "Label"
        '
        'lblWD121
        '
        Me.lblWD121.AutoSize = True
        Me.lblWD121.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD121.Location = New System.Drawing.Point(225, 113)
        Me.lblWD121.Name = "lblWD121"
        Me.lblWD121.Size = New System.Drawing.Size(57, 22)
        Me.lblWD121.TabIndex = 73
        Me.lblWD121.Tag = "121"
        Me.lblWD121.Text = "Label"
        '
        'lblWD120
        '
        Me.lblWD120.AutoSize = True
        Me.lblWD120.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD120.Location = New System.Drawing.Point(225, 75)
        Me.lblWD120.Name = "lblWD120"
        Me.lblWD120.Size = New System.Drawing.Size(57, 22)
        Me.lblWD120.TabIndex = 72
        Me.lblWD120.Tag = "120"
        Me.lblWD120.Text = "Label"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.Location = New System.Drawing.Point(231, 53)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(41, 15)
        Me.Label173.TabIndex = 71
        Me.Label173.Text = "複数"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(58, 53)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(41, 15)
        Me.Label174.TabIndex = 70
        Me.Label174.Text = "単数"
        '
        'lblWD119
        '
        Me.lblWD119.AutoSize = True
        Me.lblWD119.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD119.Location = New System.Drawing.Point(54, 265)
        Me.lblWD119.Name = "lblWD119"
        Me.lblWD119.Size = New System.Drawing.Size(57, 22)
        Me.lblWD119.TabIndex = 69
        Me.lblWD119.Tag = "119"
        Me.lblWD119.Text = "Label"
        '
        'lblWD118
        '
        Me.lblWD118.AutoSize = True
        Me.lblWD118.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD118.Location = New System.Drawing.Point(54, 227)
        Me.lblWD118.Name = "lblWD118"
        Me.lblWD118.Size = New System.Drawing.Size(57, 22)
        Me.lblWD118.TabIndex = 68
        Me.lblWD118.Tag = "118"
        Me.lblWD118.Text = "Label"
        '
        'lblWD117
        '
        Me.lblWD117.AutoSize = True
        Me.lblWD117.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD117.Location = New System.Drawing.Point(54, 189)
        Me.lblWD117.Name = "lblWD117"
        Me.lblWD117.Size = New System.Drawing.Size(57, 22)
        Me.lblWD117.TabIndex = 67
        Me.lblWD117.Tag = "117"
        Me.lblWD117.Text = "Label"
        '
        'lblWD116
        '
        Me.lblWD116.AutoSize = True
        Me.lblWD116.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD116.Location = New System.Drawing.Point(54, 151)
        Me.lblWD116.Name = "lblWD116"
        Me.lblWD116.Size = New System.Drawing.Size(57, 22)
        Me.lblWD116.TabIndex = 66
        Me.lblWD116.Tag = "116"
        Me.lblWD116.Text = "Label"
        '
        'lblWD115
        '
        Me.lblWD115.AutoSize = True
        Me.lblWD115.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD115.Location = New System.Drawing.Point(54, 113)
        Me.lblWD115.Name = "lblWD115"
        Me.lblWD115.Size = New System.Drawing.Size(57, 22)
        Me.lblWD115.TabIndex = 65
        Me.lblWD115.Tag = "115"
        Me.lblWD115.Text = "Label"
        '
        'lblWD114
        '
        Me.lblWD114.AutoSize = True
        Me.lblWD114.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD114.Location = New System.Drawing.Point(54, 75)
        Me.lblWD114.Name = "lblWD114"
        Me.lblWD114.Size = New System.Drawing.Size(57, 22)
        Me.lblWD114.TabIndex = 64
        Me.lblWD114.Tag = "114"
        Me.lblWD114.Text = "Label"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(6, 217)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(50, 15)
        Me.Label181.TabIndex = 63
        Me.Label181.Text = "3人称"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.Location = New System.Drawing.Point(6, 142)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(50, 15)
        Me.Label182.TabIndex = 62
        Me.Label182.Text = "2人称"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(6, 67)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(50, 15)
        Me.Label183.TabIndex = 61
        Me.Label183.Text = "1人称"
        '
        'Label184
        '
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.Location = New System.Drawing.Point(1, 38)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(804, 1)
        Me.Label184.TabIndex = 60
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.Location = New System.Drawing.Point(162, 10)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(58, 15)
        Me.Label186.TabIndex = 58
        Me.Label186.Text = "直説法"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.lblWD47)
        Me.TabPage4.Controls.Add(Me.lblWD46)
        Me.TabPage4.Controls.Add(Me.lblWD45)
        Me.TabPage4.Controls.Add(Me.lblWD44)
        Me.TabPage4.Controls.Add(Me.lblWD43)
        Me.TabPage4.Controls.Add(Me.lblWD42)
        Me.TabPage4.Controls.Add(Me.lblWD41)
        Me.TabPage4.Controls.Add(Me.lblWD40)
        Me.TabPage4.Controls.Add(Me.lblWD39)
        Me.TabPage4.Controls.Add(Me.Label117)
        Me.TabPage4.Controls.Add(Me.Label118)
        Me.TabPage4.Controls.Add(Me.lblWD38)
        Me.TabPage4.Controls.Add(Me.lblWD37)
        Me.TabPage4.Controls.Add(Me.lblWD36)
        Me.TabPage4.Controls.Add(Me.Label125)
        Me.TabPage4.Controls.Add(Me.Label126)
        Me.TabPage4.Controls.Add(Me.Label127)
        Me.TabPage4.Controls.Add(Me.Label128)
        Me.TabPage4.Controls.Add(Me.Label129)
        Me.TabPage4.Controls.Add(Me.Label130)
        Me.TabPage4.Location = New System.Drawing.Point(4, 85)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(804, 311)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "能・未完了過去"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(623, 53)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 15)
        Me.Label46.TabIndex = 91
        Me.Label46.Text = "複数"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(451, 53)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 15)
        Me.Label47.TabIndex = 90
        Me.Label47.Text = "単数"
        '
        'lblWD47
        '
        Me.lblWD47.AutoSize = True
        Me.lblWD47.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD47.Location = New System.Drawing.Point(616, 227)
        Me.lblWD47.Name = "lblWD47"
        Me.lblWD47.Size = New System.Drawing.Size(57, 22)
        Me.lblWD47.TabIndex = 88
        Me.lblWD47.Tag = "47"
        Me.lblWD47.Text = "Label"
        '
        'lblWD46
        '
        Me.lblWD46.AutoSize = True
        Me.lblWD46.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD46.Location = New System.Drawing.Point(616, 151)
        Me.lblWD46.Name = "lblWD46"
        Me.lblWD46.Size = New System.Drawing.Size(57, 22)
        Me.lblWD46.TabIndex = 86
        Me.lblWD46.Tag = "46"
        Me.lblWD46.Text = "Label"
        '
        'lblWD45
        '
        Me.lblWD45.AutoSize = True
        Me.lblWD45.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD45.Location = New System.Drawing.Point(616, 75)
        Me.lblWD45.Name = "lblWD45"
        Me.lblWD45.Size = New System.Drawing.Size(57, 22)
        Me.lblWD45.TabIndex = 84
        Me.lblWD45.Tag = "45"
        Me.lblWD45.Text = "Label"
        '
        'lblWD44
        '
        Me.lblWD44.AutoSize = True
        Me.lblWD44.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD44.Location = New System.Drawing.Point(445, 227)
        Me.lblWD44.Name = "lblWD44"
        Me.lblWD44.Size = New System.Drawing.Size(57, 22)
        Me.lblWD44.TabIndex = 82
        Me.lblWD44.Tag = "44"
        Me.lblWD44.Text = "Label"
        '
        'lblWD43
        '
        Me.lblWD43.AutoSize = True
        Me.lblWD43.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD43.Location = New System.Drawing.Point(445, 151)
        Me.lblWD43.Name = "lblWD43"
        Me.lblWD43.Size = New System.Drawing.Size(57, 22)
        Me.lblWD43.TabIndex = 80
        Me.lblWD43.Tag = "43"
        Me.lblWD43.Text = "Label"
        '
        'lblWD42
        '
        Me.lblWD42.AutoSize = True
        Me.lblWD42.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD42.Location = New System.Drawing.Point(445, 75)
        Me.lblWD42.Name = "lblWD42"
        Me.lblWD42.Size = New System.Drawing.Size(57, 22)
        Me.lblWD42.TabIndex = 78
        Me.lblWD42.Tag = "42"
        Me.lblWD42.Text = "Label"
        '
        'lblWD41
        '
        Me.lblWD41.AutoSize = True
        Me.lblWD41.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD41.Location = New System.Drawing.Point(225, 227)
        Me.lblWD41.Name = "lblWD41"
        Me.lblWD41.Size = New System.Drawing.Size(57, 22)
        Me.lblWD41.TabIndex = 76
        Me.lblWD41.Tag = "41"
        Me.lblWD41.Text = "Label"
        '
        'lblWD40
        '
        Me.lblWD40.AutoSize = True
        Me.lblWD40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD40.Location = New System.Drawing.Point(225, 151)
        Me.lblWD40.Name = "lblWD40"
        Me.lblWD40.Size = New System.Drawing.Size(57, 22)
        Me.lblWD40.TabIndex = 74
        Me.lblWD40.Tag = "40"
        Me.lblWD40.Text = "Label"
        '
        'lblWD39
        '
        Me.lblWD39.AutoSize = True
        Me.lblWD39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD39.Location = New System.Drawing.Point(225, 75)
        Me.lblWD39.Name = "lblWD39"
        Me.lblWD39.Size = New System.Drawing.Size(57, 22)
        Me.lblWD39.TabIndex = 72
        Me.lblWD39.Tag = "39"
        Me.lblWD39.Text = "Label"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(231, 53)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(41, 15)
        Me.Label117.TabIndex = 71
        Me.Label117.Text = "複数"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(58, 53)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(41, 15)
        Me.Label118.TabIndex = 70
        Me.Label118.Text = "単数"
        '
        'lblWD38
        '
        Me.lblWD38.AutoSize = True
        Me.lblWD38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD38.Location = New System.Drawing.Point(54, 227)
        Me.lblWD38.Name = "lblWD38"
        Me.lblWD38.Size = New System.Drawing.Size(57, 22)
        Me.lblWD38.TabIndex = 68
        Me.lblWD38.Tag = "38"
        Me.lblWD38.Text = "Label"
        '
        'lblWD37
        '
        Me.lblWD37.AutoSize = True
        Me.lblWD37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD37.Location = New System.Drawing.Point(54, 151)
        Me.lblWD37.Name = "lblWD37"
        Me.lblWD37.Size = New System.Drawing.Size(57, 22)
        Me.lblWD37.TabIndex = 66
        Me.lblWD37.Tag = "37"
        Me.lblWD37.Text = "Label"
        '
        'lblWD36
        '
        Me.lblWD36.AutoSize = True
        Me.lblWD36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD36.Location = New System.Drawing.Point(54, 75)
        Me.lblWD36.Name = "lblWD36"
        Me.lblWD36.Size = New System.Drawing.Size(57, 22)
        Me.lblWD36.TabIndex = 64
        Me.lblWD36.Tag = "36"
        Me.lblWD36.Text = "Label"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(6, 217)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(50, 15)
        Me.Label125.TabIndex = 63
        Me.Label125.Text = "3人称"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(6, 142)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(50, 15)
        Me.Label126.TabIndex = 62
        Me.Label126.Text = "2人称"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(6, 67)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(50, 15)
        Me.Label127.TabIndex = 61
        Me.Label127.Text = "1人称"
        '
        'Label128
        '
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Location = New System.Drawing.Point(1, 38)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(804, 1)
        Me.Label128.TabIndex = 60
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(558, 10)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(58, 15)
        Me.Label129.TabIndex = 59
        Me.Label129.Text = "接続法"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(162, 10)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(58, 15)
        Me.Label130.TabIndex = 58
        Me.Label130.Text = "直説法"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.lblWD59)
        Me.TabPage5.Controls.Add(Me.lblWD58)
        Me.TabPage5.Controls.Add(Me.lblWD57)
        Me.TabPage5.Controls.Add(Me.lblWD56)
        Me.TabPage5.Controls.Add(Me.lblWD55)
        Me.TabPage5.Controls.Add(Me.lblWD54)
        Me.TabPage5.Controls.Add(Me.lblWD53)
        Me.TabPage5.Controls.Add(Me.lblWD52)
        Me.TabPage5.Controls.Add(Me.lblWD51)
        Me.TabPage5.Controls.Add(Me.Label121)
        Me.TabPage5.Controls.Add(Me.Label123)
        Me.TabPage5.Controls.Add(Me.lblWD50)
        Me.TabPage5.Controls.Add(Me.lblWD49)
        Me.TabPage5.Controls.Add(Me.lblWD48)
        Me.TabPage5.Controls.Add(Me.Label134)
        Me.TabPage5.Controls.Add(Me.Label135)
        Me.TabPage5.Controls.Add(Me.Label136)
        Me.TabPage5.Controls.Add(Me.Label137)
        Me.TabPage5.Controls.Add(Me.Label138)
        Me.TabPage5.Controls.Add(Me.Label139)
        Me.TabPage5.Location = New System.Drawing.Point(4, 85)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(804, 311)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "　　能・現在　　"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(623, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "複数"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(451, 53)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 15)
        Me.Label48.TabIndex = 112
        Me.Label48.Text = "単数"
        '
        'lblWD59
        '
        Me.lblWD59.AutoSize = True
        Me.lblWD59.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD59.Location = New System.Drawing.Point(616, 227)
        Me.lblWD59.Name = "lblWD59"
        Me.lblWD59.Size = New System.Drawing.Size(57, 22)
        Me.lblWD59.TabIndex = 111
        Me.lblWD59.Tag = "59"
        Me.lblWD59.Text = "Label"
        '
        'lblWD58
        '
        Me.lblWD58.AutoSize = True
        Me.lblWD58.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD58.Location = New System.Drawing.Point(616, 151)
        Me.lblWD58.Name = "lblWD58"
        Me.lblWD58.Size = New System.Drawing.Size(57, 22)
        Me.lblWD58.TabIndex = 110
        Me.lblWD58.Tag = "58"
        Me.lblWD58.Text = "Label"
        '
        'lblWD57
        '
        Me.lblWD57.AutoSize = True
        Me.lblWD57.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD57.Location = New System.Drawing.Point(616, 75)
        Me.lblWD57.Name = "lblWD57"
        Me.lblWD57.Size = New System.Drawing.Size(57, 22)
        Me.lblWD57.TabIndex = 109
        Me.lblWD57.Tag = "57"
        Me.lblWD57.Text = "Label"
        '
        'lblWD56
        '
        Me.lblWD56.AutoSize = True
        Me.lblWD56.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD56.Location = New System.Drawing.Point(445, 227)
        Me.lblWD56.Name = "lblWD56"
        Me.lblWD56.Size = New System.Drawing.Size(57, 22)
        Me.lblWD56.TabIndex = 108
        Me.lblWD56.Tag = "56"
        Me.lblWD56.Text = "Label"
        '
        'lblWD55
        '
        Me.lblWD55.AutoSize = True
        Me.lblWD55.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD55.Location = New System.Drawing.Point(445, 151)
        Me.lblWD55.Name = "lblWD55"
        Me.lblWD55.Size = New System.Drawing.Size(57, 22)
        Me.lblWD55.TabIndex = 107
        Me.lblWD55.Tag = "55"
        Me.lblWD55.Text = "Label"
        '
        'lblWD54
        '
        Me.lblWD54.AutoSize = True
        Me.lblWD54.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD54.Location = New System.Drawing.Point(445, 75)
        Me.lblWD54.Name = "lblWD54"
        Me.lblWD54.Size = New System.Drawing.Size(57, 22)
        Me.lblWD54.TabIndex = 106
        Me.lblWD54.Tag = "54"
        Me.lblWD54.Text = "Label"
        '
        'lblWD53
        '
        Me.lblWD53.AutoSize = True
        Me.lblWD53.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD53.Location = New System.Drawing.Point(225, 227)
        Me.lblWD53.Name = "lblWD53"
        Me.lblWD53.Size = New System.Drawing.Size(57, 22)
        Me.lblWD53.TabIndex = 105
        Me.lblWD53.Tag = "53"
        Me.lblWD53.Text = "Label"
        '
        'lblWD52
        '
        Me.lblWD52.AutoSize = True
        Me.lblWD52.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD52.Location = New System.Drawing.Point(225, 151)
        Me.lblWD52.Name = "lblWD52"
        Me.lblWD52.Size = New System.Drawing.Size(57, 22)
        Me.lblWD52.TabIndex = 104
        Me.lblWD52.Tag = "52"
        Me.lblWD52.Text = "Label"
        '
        'lblWD51
        '
        Me.lblWD51.AutoSize = True
        Me.lblWD51.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD51.Location = New System.Drawing.Point(225, 75)
        Me.lblWD51.Name = "lblWD51"
        Me.lblWD51.Size = New System.Drawing.Size(57, 22)
        Me.lblWD51.TabIndex = 103
        Me.lblWD51.Tag = "51"
        Me.lblWD51.Text = "Label"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(231, 53)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(41, 15)
        Me.Label121.TabIndex = 102
        Me.Label121.Text = "複数"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(58, 53)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(41, 15)
        Me.Label123.TabIndex = 101
        Me.Label123.Text = "単数"
        '
        'lblWD50
        '
        Me.lblWD50.AutoSize = True
        Me.lblWD50.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD50.Location = New System.Drawing.Point(54, 227)
        Me.lblWD50.Name = "lblWD50"
        Me.lblWD50.Size = New System.Drawing.Size(57, 22)
        Me.lblWD50.TabIndex = 100
        Me.lblWD50.Tag = "50"
        Me.lblWD50.Text = "Label"
        '
        'lblWD49
        '
        Me.lblWD49.AutoSize = True
        Me.lblWD49.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD49.Location = New System.Drawing.Point(54, 151)
        Me.lblWD49.Name = "lblWD49"
        Me.lblWD49.Size = New System.Drawing.Size(57, 22)
        Me.lblWD49.TabIndex = 99
        Me.lblWD49.Tag = "49"
        Me.lblWD49.Text = "Label"
        '
        'lblWD48
        '
        Me.lblWD48.AutoSize = True
        Me.lblWD48.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD48.Location = New System.Drawing.Point(54, 75)
        Me.lblWD48.Name = "lblWD48"
        Me.lblWD48.Size = New System.Drawing.Size(57, 22)
        Me.lblWD48.TabIndex = 98
        Me.lblWD48.Tag = "48"
        Me.lblWD48.Text = "Label"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(6, 217)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(50, 15)
        Me.Label134.TabIndex = 97
        Me.Label134.Text = "3人称"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(6, 142)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(50, 15)
        Me.Label135.TabIndex = 96
        Me.Label135.Text = "2人称"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(6, 67)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(50, 15)
        Me.Label136.TabIndex = 95
        Me.Label136.Text = "1人称"
        '
        'Label137
        '
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Location = New System.Drawing.Point(1, 38)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(804, 1)
        Me.Label137.TabIndex = 94
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(558, 10)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(58, 15)
        Me.Label138.TabIndex = 93
        Me.Label138.Text = "接続法"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(162, 10)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(58, 15)
        Me.Label139.TabIndex = 92
        Me.Label139.Text = "直説法"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lblWD65)
        Me.TabPage6.Controls.Add(Me.lblWD64)
        Me.TabPage6.Controls.Add(Me.lblWD63)
        Me.TabPage6.Controls.Add(Me.Label151)
        Me.TabPage6.Controls.Add(Me.Label152)
        Me.TabPage6.Controls.Add(Me.lblWD62)
        Me.TabPage6.Controls.Add(Me.lblWD61)
        Me.TabPage6.Controls.Add(Me.lblWD60)
        Me.TabPage6.Controls.Add(Me.Label156)
        Me.TabPage6.Controls.Add(Me.Label157)
        Me.TabPage6.Controls.Add(Me.Label158)
        Me.TabPage6.Controls.Add(Me.Label159)
        Me.TabPage6.Controls.Add(Me.Label161)
        Me.TabPage6.Location = New System.Drawing.Point(4, 85)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(804, 311)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "　　能・未来　　"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'lblWD65
        '
        Me.lblWD65.AutoSize = True
        Me.lblWD65.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD65.Location = New System.Drawing.Point(225, 227)
        Me.lblWD65.Name = "lblWD65"
        Me.lblWD65.Size = New System.Drawing.Size(57, 22)
        Me.lblWD65.TabIndex = 127
        Me.lblWD65.Tag = "65"
        Me.lblWD65.Text = "Label"
        '
        'lblWD64
        '
        Me.lblWD64.AutoSize = True
        Me.lblWD64.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD64.Location = New System.Drawing.Point(225, 151)
        Me.lblWD64.Name = "lblWD64"
        Me.lblWD64.Size = New System.Drawing.Size(57, 22)
        Me.lblWD64.TabIndex = 126
        Me.lblWD64.Tag = "64"
        Me.lblWD64.Text = "Label"
        '
        'lblWD63
        '
        Me.lblWD63.AutoSize = True
        Me.lblWD63.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD63.Location = New System.Drawing.Point(225, 75)
        Me.lblWD63.Name = "lblWD63"
        Me.lblWD63.Size = New System.Drawing.Size(57, 22)
        Me.lblWD63.TabIndex = 125
        Me.lblWD63.Tag = "63"
        Me.lblWD63.Text = "Label"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(231, 53)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(41, 15)
        Me.Label151.TabIndex = 124
        Me.Label151.Text = "複数"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(58, 53)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(41, 15)
        Me.Label152.TabIndex = 123
        Me.Label152.Text = "単数"
        '
        'lblWD62
        '
        Me.lblWD62.AutoSize = True
        Me.lblWD62.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD62.Location = New System.Drawing.Point(54, 227)
        Me.lblWD62.Name = "lblWD62"
        Me.lblWD62.Size = New System.Drawing.Size(57, 22)
        Me.lblWD62.TabIndex = 122
        Me.lblWD62.Tag = "62"
        Me.lblWD62.Text = "Label"
        '
        'lblWD61
        '
        Me.lblWD61.AutoSize = True
        Me.lblWD61.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD61.Location = New System.Drawing.Point(54, 151)
        Me.lblWD61.Name = "lblWD61"
        Me.lblWD61.Size = New System.Drawing.Size(57, 22)
        Me.lblWD61.TabIndex = 121
        Me.lblWD61.Tag = "61"
        Me.lblWD61.Text = "Label"
        '
        'lblWD60
        '
        Me.lblWD60.AutoSize = True
        Me.lblWD60.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD60.Location = New System.Drawing.Point(54, 75)
        Me.lblWD60.Name = "lblWD60"
        Me.lblWD60.Size = New System.Drawing.Size(57, 22)
        Me.lblWD60.TabIndex = 120
        Me.lblWD60.Tag = "60"
        Me.lblWD60.Text = "Label"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(6, 217)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(50, 15)
        Me.Label156.TabIndex = 119
        Me.Label156.Text = "3人称"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(6, 142)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(50, 15)
        Me.Label157.TabIndex = 118
        Me.Label157.Text = "2人称"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(6, 67)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(50, 15)
        Me.Label158.TabIndex = 117
        Me.Label158.Text = "1人称"
        '
        'Label159
        '
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.Location = New System.Drawing.Point(1, 38)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(804, 1)
        Me.Label159.TabIndex = 116
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(162, 10)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(58, 15)
        Me.Label161.TabIndex = 114
        Me.Label161.Text = "直説法"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.lblWD179)
        Me.TabPage7.Controls.Add(Me.Label51)
        Me.TabPage7.Controls.Add(Me.Label54)
        Me.TabPage7.Controls.Add(Me.Label55)
        Me.TabPage7.Controls.Add(Me.Label59)
        Me.TabPage7.Controls.Add(Me.Label101)
        Me.TabPage7.Controls.Add(Me.Label102)
        Me.TabPage7.Controls.Add(Me.Label109)
        Me.TabPage7.Controls.Add(Me.lblWD196)
        Me.TabPage7.Controls.Add(Me.lblWD195)
        Me.TabPage7.Controls.Add(Me.lblWD194)
        Me.TabPage7.Controls.Add(Me.lblWD193)
        Me.TabPage7.Controls.Add(Me.lblWD192)
        Me.TabPage7.Controls.Add(Me.lblWD191)
        Me.TabPage7.Controls.Add(Me.lblWD190)
        Me.TabPage7.Controls.Add(Me.lblWD189)
        Me.TabPage7.Controls.Add(Me.lblWD188)
        Me.TabPage7.Controls.Add(Me.lblWD187)
        Me.TabPage7.Controls.Add(Me.lblWD186)
        Me.TabPage7.Controls.Add(Me.lblWD185)
        Me.TabPage7.Controls.Add(Me.Label87)
        Me.TabPage7.Controls.Add(Me.lblWD184)
    End Sub

End Class
