Partial Class frmNounAdjective
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNounAdjective))
        Me.spcNounAdjective = New System.Windows.Forms.SplitContainer
        Me.btnSentenseNounDisp = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblWDNoun14 = New System.Windows.Forms.Label
        Me.lblWDNoun13 = New System.Windows.Forms.Label
        Me.lblWDNoun12 = New System.Windows.Forms.Label
        Me.lblWDNoun11 = New System.Windows.Forms.Label
        Me.lblWDNoun10 = New System.Windows.Forms.Label
        Me.lblWDNoun9 = New System.Windows.Forms.Label
        Me.lblWDNoun8 = New System.Windows.Forms.Label
        Me.lblWDNoun7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblNounGender = New System.Windows.Forms.Label
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnFirst = New System.Windows.Forms.Button
        Me.btnLast = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.lblNounType = New System.Windows.Forms.Label
        Me.lblNounMeaning = New System.Windows.Forms.Label
        Me.lblWDNoun6 = New System.Windows.Forms.Label
        Me.lblWDNoun5 = New System.Windows.Forms.Label
        Me.lblWDNoun4 = New System.Windows.Forms.Label
        Me.lblWDNoun3 = New System.Windows.Forms.Label
        Me.cboNounList = New System.Windows.Forms.ComboBox
        Me.mnuNoun = New System.Windows.Forms.MenuStrip
        Me.mnuNounフィルタ = New System.Windows.Forms.ToolStripMenuItem
        Me.No1NounMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No2NounMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No3NounMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No4NounMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No5NounMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ReleaseNounMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnSentenseAdjectiveDisp = New System.Windows.Forms.Button
        Me.lblAdjType = New System.Windows.Forms.Label
        Me.lblAdjMeaning = New System.Windows.Forms.Label
        Me.btnAPevious = New System.Windows.Forms.Button
        Me.btnAFirst = New System.Windows.Forms.Button
        Me.btnALast = New System.Windows.Forms.Button
        Me.btnANext = New System.Windows.Forms.Button
        Me.cboAdjectiveList = New System.Windows.Forms.ComboBox
        Me.tbcAdjective = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblWDAdj35 = New System.Windows.Forms.Label
        Me.lblWDAdj34 = New System.Windows.Forms.Label
        Me.lblWDAdj33 = New System.Windows.Forms.Label
        Me.lblWDAdj32 = New System.Windows.Forms.Label
        Me.lblWDAdj31 = New System.Windows.Forms.Label
        Me.lblWDAdj30 = New System.Windows.Forms.Label
        Me.lblWDAdj29 = New System.Windows.Forms.Label
        Me.lblWDAdj28 = New System.Windows.Forms.Label
        Me.lblWDAdj27 = New System.Windows.Forms.Label
        Me.lblWDAdj26 = New System.Windows.Forms.Label
        Me.lblWDAdj25 = New System.Windows.Forms.Label
        Me.lblWDAdj24 = New System.Windows.Forms.Label
        Me.lblWDAdj23 = New System.Windows.Forms.Label
        Me.lblWDAdj22 = New System.Windows.Forms.Label
        Me.lblWDAdj21 = New System.Windows.Forms.Label
        Me.lblWDAdj20 = New System.Windows.Forms.Label
        Me.lblWDAdj19 = New System.Windows.Forms.Label
        Me.lblWDAdj18 = New System.Windows.Forms.Label
        Me.lblWDAdj17 = New System.Windows.Forms.Label
        Me.lblWDAdj16 = New System.Windows.Forms.Label
        Me.lblWDAdj15 = New System.Windows.Forms.Label
        Me.lblWDAdj14 = New System.Windows.Forms.Label
        Me.lblWDAdj13 = New System.Windows.Forms.Label
        Me.lblWDAdj12 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.lblWDAdj11 = New System.Windows.Forms.Label
        Me.lblWDAdj10 = New System.Windows.Forms.Label
        Me.lblWDAdj9 = New System.Windows.Forms.Label
        Me.lblWDAdj8 = New System.Windows.Forms.Label
        Me.lblWDAdj7 = New System.Windows.Forms.Label
        Me.lblWDAdj6 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.lblWDAdj5 = New System.Windows.Forms.Label
        Me.lblWDAdj4 = New System.Windows.Forms.Label
        Me.lblWDAdj3 = New System.Windows.Forms.Label
        Me.lblWDAdj2 = New System.Windows.Forms.Label
        Me.lblWDAdj1 = New System.Windows.Forms.Label
        Me.lblWDAdj0 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lblWDAdj70 = New System.Windows.Forms.Label
        Me.lblWDAdj69 = New System.Windows.Forms.Label
        Me.lblWDAdj68 = New System.Windows.Forms.Label
        Me.lblWDAdj67 = New System.Windows.Forms.Label
        Me.lblWDAdj66 = New System.Windows.Forms.Label
        Me.lblWDAdj65 = New System.Windows.Forms.Label
        Me.lblWDAdj64 = New System.Windows.Forms.Label
        Me.lblWDAdj63 = New System.Windows.Forms.Label
        Me.lblWDAdj62 = New System.Windows.Forms.Label
        Me.lblWDAdj61 = New System.Windows.Forms.Label
        Me.lblWDAdj60 = New System.Windows.Forms.Label
        Me.lblWDAdj59 = New System.Windows.Forms.Label
        Me.lblWDAdj58 = New System.Windows.Forms.Label
        Me.lblWDAdj57 = New System.Windows.Forms.Label
        Me.lblWDAdj56 = New System.Windows.Forms.Label
        Me.lblWDAdj55 = New System.Windows.Forms.Label
        Me.lblWDAdj54 = New System.Windows.Forms.Label
        Me.lblWDAdj53 = New System.Windows.Forms.Label
        Me.lblWDAdj52 = New System.Windows.Forms.Label
        Me.lblWDAdj51 = New System.Windows.Forms.Label
        Me.lblWDAdj50 = New System.Windows.Forms.Label
        Me.lblWDAdj49 = New System.Windows.Forms.Label
        Me.lblWDAdj48 = New System.Windows.Forms.Label
        Me.lblWDAdj47 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.lblWDAdj71 = New System.Windows.Forms.Label
        Me.lblWDAdj46 = New System.Windows.Forms.Label
        Me.lblWDAdj45 = New System.Windows.Forms.Label
        Me.lblWDAdj44 = New System.Windows.Forms.Label
        Me.lblWDAdj43 = New System.Windows.Forms.Label
        Me.lblWDAdj42 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.lblWDAdj41 = New System.Windows.Forms.Label
        Me.lblWDAdj40 = New System.Windows.Forms.Label
        Me.lblWDAdj39 = New System.Windows.Forms.Label
        Me.lblWDAdj38 = New System.Windows.Forms.Label
        Me.lblWDAdj37 = New System.Windows.Forms.Label
        Me.lblWDAdj36 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lblWDAdj107 = New System.Windows.Forms.Label
        Me.lblWDAdj106 = New System.Windows.Forms.Label
        Me.lblWDAdj105 = New System.Windows.Forms.Label
        Me.lblWDAdj104 = New System.Windows.Forms.Label
        Me.lblWDAdj103 = New System.Windows.Forms.Label
        Me.lblWDAdj102 = New System.Windows.Forms.Label
        Me.lblWDAdj101 = New System.Windows.Forms.Label
        Me.lblWDAdj100 = New System.Windows.Forms.Label
        Me.lblWDAdj99 = New System.Windows.Forms.Label
        Me.lblWDAdj98 = New System.Windows.Forms.Label
        Me.lblWDAdj97 = New System.Windows.Forms.Label
        Me.lblWDAdj96 = New System.Windows.Forms.Label
        Me.lblWDAdj95 = New System.Windows.Forms.Label
        Me.lblWDAdj94 = New System.Windows.Forms.Label
        Me.lblWDAdj93 = New System.Windows.Forms.Label
        Me.lblWDAdj92 = New System.Windows.Forms.Label
        Me.lblWDAdj91 = New System.Windows.Forms.Label
        Me.lblWDAdj90 = New System.Windows.Forms.Label
        Me.lblWDAdj89 = New System.Windows.Forms.Label
        Me.lblWDAdj88 = New System.Windows.Forms.Label
        Me.lblWDAdj87 = New System.Windows.Forms.Label
        Me.lblWDAdj86 = New System.Windows.Forms.Label
        Me.lblWDAdj85 = New System.Windows.Forms.Label
        Me.lblWDAdj84 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.lblWDAdj83 = New System.Windows.Forms.Label
        Me.lblWDAdj82 = New System.Windows.Forms.Label
        Me.lblWDAdj81 = New System.Windows.Forms.Label
        Me.lblWDAdj80 = New System.Windows.Forms.Label
        Me.lblWDAdj79 = New System.Windows.Forms.Label
        Me.lblWDAdj78 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.lblWDAdj77 = New System.Windows.Forms.Label
        Me.lblWDAdj76 = New System.Windows.Forms.Label
        Me.lblWDAdj75 = New System.Windows.Forms.Label
        Me.lblWDAdj74 = New System.Windows.Forms.Label
        Me.lblWDAdj73 = New System.Windows.Forms.Label
        Me.lblWDAdj72 = New System.Windows.Forms.Label
        Me.btnMainPanel = New System.Windows.Forms.Button
        Me.mnuAdjective = New System.Windows.Forms.MenuStrip
        Me.mnuAdjectiveフィルタ = New System.Windows.Forms.ToolStripMenuItem
        Me.No12AdjectiveMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No3AdjectiveMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IregAdjectiveMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ReleaseAdjectiveMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.spcNounAdjective.Panel1.SuspendLayout()
        Me.spcNounAdjective.Panel2.SuspendLayout()
        Me.spcNounAdjective.SuspendLayout()
        Me.mnuNoun.SuspendLayout()
        Me.tbcAdjective.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.mnuAdjective.SuspendLayout()
        Me.SuspendLayout()
        '
        'spcNounAdjective
        '
        Me.spcNounAdjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spcNounAdjective.Location = New System.Drawing.Point(0, 0)
        Me.spcNounAdjective.Name = "spcNounAdjective"
        '
        'spcNounAdjective.Panel1
        '
        Me.spcNounAdjective.Panel1.Controls.Add(Me.btnSentenseNounDisp)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label8)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label22)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label23)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label24)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label25)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label26)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label7)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label21)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun14)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun13)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun12)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun11)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun10)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun9)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun8)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun7)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label6)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label5)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label4)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label3)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label2)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.Label1)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblNounGender)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.btnPrevious)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.btnFirst)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.btnLast)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.btnNext)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblNounType)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblNounMeaning)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun6)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun5)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun4)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.lblWDNoun3)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.cboNounList)
        Me.spcNounAdjective.Panel1.Controls.Add(Me.mnuNoun)
        '
        'spcNounAdjective.Panel2
        '
        Me.spcNounAdjective.Panel2.Controls.Add(Me.btnSentenseAdjectiveDisp)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.lblAdjType)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.lblAdjMeaning)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.btnAPevious)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.btnAFirst)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.btnALast)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.btnANext)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.cboAdjectiveList)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.tbcAdjective)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.btnMainPanel)
        Me.spcNounAdjective.Panel2.Controls.Add(Me.mnuAdjective)
        Me.spcNounAdjective.Size = New System.Drawing.Size(1016, 734)
        Me.spcNounAdjective.SplitterDistance = 329
        Me.spcNounAdjective.TabIndex = 0
        Me.spcNounAdjective.Visible = False
        '
        'btnSentenseNounDisp
        '
        Me.btnSentenseNounDisp.Font = New System.Drawing.Font("Arial Black", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSentenseNounDisp.Location = New System.Drawing.Point(13, 666)
        Me.btnSentenseNounDisp.Name = "btnSentenseNounDisp"
        Me.btnSentenseNounDisp.Size = New System.Drawing.Size(69, 30)
        Me.btnSentenseNounDisp.TabIndex = 198
        Me.btnSentenseNounDisp.Tag = "Noun"
        Me.btnSentenseNounDisp.Text = "e.g."
        Me.btnSentenseNounDisp.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(44, 634)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 18)
        Me.Label8.TabIndex = 197
        Me.Label8.Text = "呼格"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label22.Location = New System.Drawing.Point(43, 593)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 18)
        Me.Label22.TabIndex = 196
        Me.Label22.Text = "奪格"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label23.Location = New System.Drawing.Point(43, 552)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 18)
        Me.Label23.TabIndex = 195
        Me.Label23.Text = "対格"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label24.Location = New System.Drawing.Point(43, 511)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 18)
        Me.Label24.TabIndex = 194
        Me.Label24.Text = "与格"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label25.Location = New System.Drawing.Point(43, 470)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 18)
        Me.Label25.TabIndex = 193
        Me.Label25.Text = "属格"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(44, 429)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 18)
        Me.Label26.TabIndex = 192
        Me.Label26.Text = "主格"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 15)
        Me.Label7.TabIndex = 191
        Me.Label7.Text = "複数"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(29, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 15)
        Me.Label21.TabIndex = 172
        Me.Label21.Text = "単数"
        '
        'lblWDNoun14
        '
        Me.lblWDNoun14.AutoSize = True
        Me.lblWDNoun14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun14.Location = New System.Drawing.Point(87, 631)
        Me.lblWDNoun14.Name = "lblWDNoun14"
        Me.lblWDNoun14.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun14.TabIndex = 77
        Me.lblWDNoun14.Tag = "14"
        Me.lblWDNoun14.Text = "Label5"
        '
        'lblWDNoun13
        '
        Me.lblWDNoun13.AutoSize = True
        Me.lblWDNoun13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun13.Location = New System.Drawing.Point(87, 590)
        Me.lblWDNoun13.Name = "lblWDNoun13"
        Me.lblWDNoun13.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun13.TabIndex = 76
        Me.lblWDNoun13.Tag = "13"
        Me.lblWDNoun13.Text = "Label4"
        '
        'lblWDNoun12
        '
        Me.lblWDNoun12.AutoSize = True
        Me.lblWDNoun12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun12.Location = New System.Drawing.Point(88, 549)
        Me.lblWDNoun12.Name = "lblWDNoun12"
        Me.lblWDNoun12.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun12.TabIndex = 75
        Me.lblWDNoun12.Tag = "12"
        Me.lblWDNoun12.Text = "Label3"
        '
        'lblWDNoun11
        '
        Me.lblWDNoun11.AutoSize = True
        Me.lblWDNoun11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun11.Location = New System.Drawing.Point(88, 508)
        Me.lblWDNoun11.Name = "lblWDNoun11"
        Me.lblWDNoun11.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun11.TabIndex = 74
        Me.lblWDNoun11.Tag = "11"
        Me.lblWDNoun11.Text = "Label2"
        '
        'lblWDNoun10
        '
        Me.lblWDNoun10.AutoSize = True
        Me.lblWDNoun10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun10.Location = New System.Drawing.Point(88, 467)
        Me.lblWDNoun10.Name = "lblWDNoun10"
        Me.lblWDNoun10.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun10.TabIndex = 73
        Me.lblWDNoun10.Tag = "10"
        Me.lblWDNoun10.Text = "Label5"
        '
        'lblWDNoun9
        '
        Me.lblWDNoun9.AutoSize = True
        Me.lblWDNoun9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun9.Location = New System.Drawing.Point(88, 426)
        Me.lblWDNoun9.Name = "lblWDNoun9"
        Me.lblWDNoun9.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun9.TabIndex = 72
        Me.lblWDNoun9.Tag = "9"
        Me.lblWDNoun9.Text = "Label4"
        '
        'lblWDNoun8
        '
        Me.lblWDNoun8.AutoSize = True
        Me.lblWDNoun8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun8.Location = New System.Drawing.Point(87, 375)
        Me.lblWDNoun8.Name = "lblWDNoun8"
        Me.lblWDNoun8.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun8.TabIndex = 71
        Me.lblWDNoun8.Tag = "8"
        Me.lblWDNoun8.Text = "Label3"
        '
        'lblWDNoun7
        '
        Me.lblWDNoun7.AutoSize = True
        Me.lblWDNoun7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun7.Location = New System.Drawing.Point(87, 334)
        Me.lblWDNoun7.Name = "lblWDNoun7"
        Me.lblWDNoun7.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun7.TabIndex = 70
        Me.lblWDNoun7.Tag = "7"
        Me.lblWDNoun7.Text = "Label2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(44, 378)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 18)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "呼格"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(43, 337)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 18)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "奪格"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(43, 296)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 18)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "対格"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(43, 255)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "与格"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(43, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 18)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "属格"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(43, 173)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 18)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "主格"
        '
        'lblNounGender
        '
        Me.lblNounGender.AutoSize = True
        Me.lblNounGender.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lblNounGender.ForeColor = System.Drawing.Color.Red
        Me.lblNounGender.Location = New System.Drawing.Point(121, 93)
        Me.lblNounGender.Name = "lblNounGender"
        Me.lblNounGender.Size = New System.Drawing.Size(56, 18)
        Me.lblNounGender.TabIndex = 61
        Me.lblNounGender.Tag = "2"
        Me.lblNounGender.Text = "Label5"
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(36, 27)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(25, 32)
        Me.btnPrevious.TabIndex = 52
        Me.btnPrevious.Tag = "previous"
        Me.btnPrevious.Text = "<"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(12, 27)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(25, 32)
        Me.btnFirst.TabIndex = 56
        Me.btnFirst.Tag = "first"
        Me.btnFirst.Text = "<<"
        Me.btnFirst.UseVisualStyleBackColor = True
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(279, 27)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(25, 32)
        Me.btnLast.TabIndex = 54
        Me.btnLast.Tag = "last"
        Me.btnLast.Text = ">>"
        Me.btnLast.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(255, 27)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(25, 32)
        Me.btnNext.TabIndex = 51
        Me.btnNext.Tag = "next"
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblNounType
        '
        Me.lblNounType.AutoSize = True
        Me.lblNounType.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lblNounType.ForeColor = System.Drawing.Color.Red
        Me.lblNounType.Location = New System.Drawing.Point(14, 93)
        Me.lblNounType.Name = "lblNounType"
        Me.lblNounType.Size = New System.Drawing.Size(56, 18)
        Me.lblNounType.TabIndex = 60
        Me.lblNounType.Tag = "1"
        Me.lblNounType.Text = "Label5"
        '
        'lblNounMeaning
        '
        Me.lblNounMeaning.AutoSize = True
        Me.lblNounMeaning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNounMeaning.Location = New System.Drawing.Point(14, 62)
        Me.lblNounMeaning.Name = "lblNounMeaning"
        Me.lblNounMeaning.Size = New System.Drawing.Size(47, 18)
        Me.lblNounMeaning.TabIndex = 59
        Me.lblNounMeaning.Tag = "15"
        Me.lblNounMeaning.Text = "Label"
        '
        'lblWDNoun6
        '
        Me.lblWDNoun6.AutoSize = True
        Me.lblWDNoun6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun6.Location = New System.Drawing.Point(88, 293)
        Me.lblWDNoun6.Name = "lblWDNoun6"
        Me.lblWDNoun6.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun6.TabIndex = 58
        Me.lblWDNoun6.Tag = "6"
        Me.lblWDNoun6.Text = "Label5"
        '
        'lblWDNoun5
        '
        Me.lblWDNoun5.AutoSize = True
        Me.lblWDNoun5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun5.Location = New System.Drawing.Point(88, 252)
        Me.lblWDNoun5.Name = "lblWDNoun5"
        Me.lblWDNoun5.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun5.TabIndex = 57
        Me.lblWDNoun5.Tag = "5"
        Me.lblWDNoun5.Text = "Label4"
        '
        'lblWDNoun4
        '
        Me.lblWDNoun4.AutoSize = True
        Me.lblWDNoun4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun4.Location = New System.Drawing.Point(88, 211)
        Me.lblWDNoun4.Name = "lblWDNoun4"
        Me.lblWDNoun4.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun4.TabIndex = 55
        Me.lblWDNoun4.Tag = "4"
        Me.lblWDNoun4.Text = "Label3"
        '
        'lblWDNoun3
        '
        Me.lblWDNoun3.AutoSize = True
        Me.lblWDNoun3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDNoun3.Location = New System.Drawing.Point(88, 170)
        Me.lblWDNoun3.Name = "lblWDNoun3"
        Me.lblWDNoun3.Size = New System.Drawing.Size(68, 22)
        Me.lblWDNoun3.TabIndex = 53
        Me.lblWDNoun3.Tag = "3"
        Me.lblWDNoun3.Text = "Label2"
        '
        'cboNounList
        '
        Me.cboNounList.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboNounList.FormattingEnabled = True
        Me.cboNounList.Location = New System.Drawing.Point(61, 27)
        Me.cboNounList.MaxDropDownItems = 12
        Me.cboNounList.Name = "cboNounList"
        Me.cboNounList.Size = New System.Drawing.Size(195, 32)
        Me.cboNounList.TabIndex = 50
        '
        'mnuNoun
        '
        Me.mnuNoun.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNounフィルタ})
        Me.mnuNoun.Location = New System.Drawing.Point(0, 0)
        Me.mnuNoun.Name = "mnuNoun"
        Me.mnuNoun.Size = New System.Drawing.Size(329, 26)
        Me.mnuNoun.TabIndex = 0
        Me.mnuNoun.Text = "MenuStrip1"
        '
        'mnuNounフィルタ
        '
        Me.mnuNounフィルタ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.No1NounMenuItem, Me.No2NounMenuItem, Me.No3NounMenuItem, Me.No4NounMenuItem, Me.No5NounMenuItem, Me.ToolStripSeparator1, Me.ReleaseNounMenuItem})
        Me.mnuNounフィルタ.Name = "mnuNounフィルタ"
        Me.mnuNounフィルタ.Size = New System.Drawing.Size(139, 22)
        Me.mnuNounフィルタ.Text = "Noun変化フィルタ(&F)"
        '
        'No1NounMenuItem
        '
        Me.No1NounMenuItem.Name = "No1NounMenuItem"
        Me.No1NounMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.No1NounMenuItem.Tag = "1"
        Me.No1NounMenuItem.Text = "第１変化"
        '
        'No2NounMenuItem
        '
        Me.No2NounMenuItem.Name = "No2NounMenuItem"
        Me.No2NounMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.No2NounMenuItem.Tag = "2"
        Me.No2NounMenuItem.Text = "第２変化"
        '
        'No3NounMenuItem
        '
        Me.No3NounMenuItem.Name = "No3NounMenuItem"
        Me.No3NounMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.No3NounMenuItem.Tag = "3"
        Me.No3NounMenuItem.Text = "第３変化"
        '
        'No4NounMenuItem
        '
        Me.No4NounMenuItem.Name = "No4NounMenuItem"
        Me.No4NounMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.No4NounMenuItem.Tag = "4"
        Me.No4NounMenuItem.Text = "第４変化"
        '
        'No5NounMenuItem
        '
        Me.No5NounMenuItem.Name = "No5NounMenuItem"
        Me.No5NounMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.No5NounMenuItem.Tag = "5"
        Me.No5NounMenuItem.Text = "第５変化"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(121, 6)
        '
        'ReleaseNounMenuItem
        '
        Me.ReleaseNounMenuItem.Name = "ReleaseNounMenuItem"
        Me.ReleaseNounMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ReleaseNounMenuItem.Tag = "release"
        Me.ReleaseNounMenuItem.Text = "解除"
        '
        'btnSentenseAdjectiveDisp
        '
        Me.btnSentenseAdjectiveDisp.Font = New System.Drawing.Font("Arial Black", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSentenseAdjectiveDisp.Location = New System.Drawing.Point(10, 665)
        Me.btnSentenseAdjectiveDisp.Name = "btnSentenseAdjectiveDisp"
        Me.btnSentenseAdjectiveDisp.Size = New System.Drawing.Size(69, 30)
        Me.btnSentenseAdjectiveDisp.TabIndex = 65
        Me.btnSentenseAdjectiveDisp.Tag = "Adjective"
        Me.btnSentenseAdjectiveDisp.Text = "e.g."
        Me.btnSentenseAdjectiveDisp.UseVisualStyleBackColor = True
        '
        'lblAdjType
        '
        Me.lblAdjType.AutoSize = True
        Me.lblAdjType.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lblAdjType.ForeColor = System.Drawing.Color.Red
        Me.lblAdjType.Location = New System.Drawing.Point(15, 93)
        Me.lblAdjType.Name = "lblAdjType"
        Me.lblAdjType.Size = New System.Drawing.Size(56, 18)
        Me.lblAdjType.TabIndex = 64
        Me.lblAdjType.Tag = "2"
        Me.lblAdjType.Text = "Label5"
        '
        'lblAdjMeaning
        '
        Me.lblAdjMeaning.AutoSize = True
        Me.lblAdjMeaning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjMeaning.Location = New System.Drawing.Point(15, 62)
        Me.lblAdjMeaning.Name = "lblAdjMeaning"
        Me.lblAdjMeaning.Size = New System.Drawing.Size(47, 18)
        Me.lblAdjMeaning.TabIndex = 62
        Me.lblAdjMeaning.Tag = ""
        Me.lblAdjMeaning.Text = "Label"
        '
        'btnAPevious
        '
        Me.btnAPevious.Location = New System.Drawing.Point(37, 27)
        Me.btnAPevious.Name = "btnAPevious"
        Me.btnAPevious.Size = New System.Drawing.Size(25, 32)
        Me.btnAPevious.TabIndex = 59
        Me.btnAPevious.Tag = "previous"
        Me.btnAPevious.Text = "<"
        Me.btnAPevious.UseVisualStyleBackColor = True
        '
        'btnAFirst
        '
        Me.btnAFirst.Location = New System.Drawing.Point(13, 27)
        Me.btnAFirst.Name = "btnAFirst"
        Me.btnAFirst.Size = New System.Drawing.Size(25, 32)
        Me.btnAFirst.TabIndex = 61
        Me.btnAFirst.Tag = "first"
        Me.btnAFirst.Text = "<<"
        Me.btnAFirst.UseVisualStyleBackColor = True
        '
        'btnALast
        '
        Me.btnALast.Location = New System.Drawing.Point(280, 27)
        Me.btnALast.Name = "btnALast"
        Me.btnALast.Size = New System.Drawing.Size(25, 32)
        Me.btnALast.TabIndex = 60
        Me.btnALast.Tag = "last"
        Me.btnALast.Text = ">>"
        Me.btnALast.UseVisualStyleBackColor = True
        '
        'btnANext
        '
        Me.btnANext.Location = New System.Drawing.Point(256, 27)
        Me.btnANext.Name = "btnANext"
        Me.btnANext.Size = New System.Drawing.Size(25, 32)
        Me.btnANext.TabIndex = 58
        Me.btnANext.Tag = "next"
        Me.btnANext.Text = ">"
        Me.btnANext.UseVisualStyleBackColor = True
        '
        'cboAdjectiveList
        '
        Me.cboAdjectiveList.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAdjectiveList.FormattingEnabled = True
        Me.cboAdjectiveList.Location = New System.Drawing.Point(62, 27)
        Me.cboAdjectiveList.MaxDropDownItems = 12
        Me.cboAdjectiveList.Name = "cboAdjectiveList"
        Me.cboAdjectiveList.Size = New System.Drawing.Size(195, 32)
        Me.cboAdjectiveList.TabIndex = 57
        '
        'tbcAdjective
        '
        Me.tbcAdjective.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbcAdjective.Controls.Add(Me.TabPage1)
        Me.tbcAdjective.Controls.Add(Me.TabPage2)
        Me.tbcAdjective.Controls.Add(Me.TabPage3)
        Me.tbcAdjective.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbcAdjective.Location = New System.Drawing.Point(3, 114)
        Me.tbcAdjective.Name = "tbcAdjective"
        Me.tbcAdjective.SelectedIndex = 0
        Me.tbcAdjective.Size = New System.Drawing.Size(658, 550)
        Me.tbcAdjective.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblWDAdj35)
        Me.TabPage1.Controls.Add(Me.lblWDAdj34)
        Me.TabPage1.Controls.Add(Me.lblWDAdj33)
        Me.TabPage1.Controls.Add(Me.lblWDAdj32)
        Me.TabPage1.Controls.Add(Me.lblWDAdj31)
        Me.TabPage1.Controls.Add(Me.lblWDAdj30)
        Me.TabPage1.Controls.Add(Me.lblWDAdj29)
        Me.TabPage1.Controls.Add(Me.lblWDAdj28)
        Me.TabPage1.Controls.Add(Me.lblWDAdj27)
        Me.TabPage1.Controls.Add(Me.lblWDAdj26)
        Me.TabPage1.Controls.Add(Me.lblWDAdj25)
        Me.TabPage1.Controls.Add(Me.lblWDAdj24)
        Me.TabPage1.Controls.Add(Me.lblWDAdj23)
        Me.TabPage1.Controls.Add(Me.lblWDAdj22)
        Me.TabPage1.Controls.Add(Me.lblWDAdj21)
        Me.TabPage1.Controls.Add(Me.lblWDAdj20)
        Me.TabPage1.Controls.Add(Me.lblWDAdj19)
        Me.TabPage1.Controls.Add(Me.lblWDAdj18)
        Me.TabPage1.Controls.Add(Me.lblWDAdj17)
        Me.TabPage1.Controls.Add(Me.lblWDAdj16)
        Me.TabPage1.Controls.Add(Me.lblWDAdj15)
        Me.TabPage1.Controls.Add(Me.lblWDAdj14)
        Me.TabPage1.Controls.Add(Me.lblWDAdj13)
        Me.TabPage1.Controls.Add(Me.lblWDAdj12)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.Label104)
        Me.TabPage1.Controls.Add(Me.Label105)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.lblWDAdj11)
        Me.TabPage1.Controls.Add(Me.lblWDAdj10)
        Me.TabPage1.Controls.Add(Me.lblWDAdj9)
        Me.TabPage1.Controls.Add(Me.lblWDAdj8)
        Me.TabPage1.Controls.Add(Me.lblWDAdj7)
        Me.TabPage1.Controls.Add(Me.lblWDAdj6)
        Me.TabPage1.Controls.Add(Me.Label114)
        Me.TabPage1.Controls.Add(Me.lblWDAdj5)
        Me.TabPage1.Controls.Add(Me.lblWDAdj4)
        Me.TabPage1.Controls.Add(Me.lblWDAdj3)
        Me.TabPage1.Controls.Add(Me.lblWDAdj2)
        Me.TabPage1.Controls.Add(Me.lblWDAdj1)
        Me.TabPage1.Controls.Add(Me.lblWDAdj0)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(650, 517)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "原級"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblWDAdj35
        '
        Me.lblWDAdj35.AutoSize = True
        Me.lblWDAdj35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj35.Location = New System.Drawing.Point(452, 489)
        Me.lblWDAdj35.Name = "lblWDAdj35"
        Me.lblWDAdj35.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj35.TabIndex = 332
        Me.lblWDAdj35.Tag = "35"
        Me.lblWDAdj35.Text = "Label"
        '
        'lblWDAdj34
        '
        Me.lblWDAdj34.AutoSize = True
        Me.lblWDAdj34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj34.Location = New System.Drawing.Point(452, 448)
        Me.lblWDAdj34.Name = "lblWDAdj34"
        Me.lblWDAdj34.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj34.TabIndex = 331
        Me.lblWDAdj34.Tag = "34"
        Me.lblWDAdj34.Text = "Label"
        '
        'lblWDAdj33
        '
        Me.lblWDAdj33.AutoSize = True
        Me.lblWDAdj33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj33.Location = New System.Drawing.Point(452, 407)
        Me.lblWDAdj33.Name = "lblWDAdj33"
        Me.lblWDAdj33.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj33.TabIndex = 330
        Me.lblWDAdj33.Tag = "33"
        Me.lblWDAdj33.Text = "Label"
        '
        'lblWDAdj32
        '
        Me.lblWDAdj32.AutoSize = True
        Me.lblWDAdj32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj32.Location = New System.Drawing.Point(452, 366)
        Me.lblWDAdj32.Name = "lblWDAdj32"
        Me.lblWDAdj32.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj32.TabIndex = 329
        Me.lblWDAdj32.Tag = "32"
        Me.lblWDAdj32.Text = "Label"
        '
        'lblWDAdj31
        '
        Me.lblWDAdj31.AutoSize = True
        Me.lblWDAdj31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj31.Location = New System.Drawing.Point(452, 325)
        Me.lblWDAdj31.Name = "lblWDAdj31"
        Me.lblWDAdj31.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj31.TabIndex = 328
        Me.lblWDAdj31.Tag = "31"
        Me.lblWDAdj31.Text = "Label"
        '
        'lblWDAdj30
        '
        Me.lblWDAdj30.AutoSize = True
        Me.lblWDAdj30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj30.Location = New System.Drawing.Point(452, 284)
        Me.lblWDAdj30.Name = "lblWDAdj30"
        Me.lblWDAdj30.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj30.TabIndex = 327
        Me.lblWDAdj30.Tag = "30"
        Me.lblWDAdj30.Text = "Label"
        '
        'lblWDAdj29
        '
        Me.lblWDAdj29.AutoSize = True
        Me.lblWDAdj29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj29.Location = New System.Drawing.Point(256, 489)
        Me.lblWDAdj29.Name = "lblWDAdj29"
        Me.lblWDAdj29.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj29.TabIndex = 326
        Me.lblWDAdj29.Tag = "29"
        Me.lblWDAdj29.Text = "Label"
        '
        'lblWDAdj28
        '
        Me.lblWDAdj28.AutoSize = True
        Me.lblWDAdj28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj28.Location = New System.Drawing.Point(256, 448)
        Me.lblWDAdj28.Name = "lblWDAdj28"
        Me.lblWDAdj28.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj28.TabIndex = 325
        Me.lblWDAdj28.Tag = "28"
        Me.lblWDAdj28.Text = "Label"
        '
        'lblWDAdj27
        '
        Me.lblWDAdj27.AutoSize = True
        Me.lblWDAdj27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj27.Location = New System.Drawing.Point(256, 407)
        Me.lblWDAdj27.Name = "lblWDAdj27"
        Me.lblWDAdj27.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj27.TabIndex = 324
        Me.lblWDAdj27.Tag = "27"
        Me.lblWDAdj27.Text = "Label"
        '
        'lblWDAdj26
        '
        Me.lblWDAdj26.AutoSize = True
        Me.lblWDAdj26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj26.Location = New System.Drawing.Point(256, 366)
        Me.lblWDAdj26.Name = "lblWDAdj26"
        Me.lblWDAdj26.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj26.TabIndex = 323
        Me.lblWDAdj26.Tag = "26"
        Me.lblWDAdj26.Text = "Label"
        '
        'lblWDAdj25
        '
        Me.lblWDAdj25.AutoSize = True
        Me.lblWDAdj25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj25.Location = New System.Drawing.Point(256, 325)
        Me.lblWDAdj25.Name = "lblWDAdj25"
        Me.lblWDAdj25.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj25.TabIndex = 322
        Me.lblWDAdj25.Tag = "25"
        Me.lblWDAdj25.Text = "Label"
        '
        'lblWDAdj24
        '
        Me.lblWDAdj24.AutoSize = True
        Me.lblWDAdj24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj24.Location = New System.Drawing.Point(256, 284)
        Me.lblWDAdj24.Name = "lblWDAdj24"
        Me.lblWDAdj24.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj24.TabIndex = 321
        Me.lblWDAdj24.Tag = "24"
        Me.lblWDAdj24.Text = "Label"
        '
        'lblWDAdj23
        '
        Me.lblWDAdj23.AutoSize = True
        Me.lblWDAdj23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj23.Location = New System.Drawing.Point(62, 489)
        Me.lblWDAdj23.Name = "lblWDAdj23"
        Me.lblWDAdj23.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj23.TabIndex = 320
        Me.lblWDAdj23.Tag = "23"
        Me.lblWDAdj23.Text = "Label"
        '
        'lblWDAdj22
        '
        Me.lblWDAdj22.AutoSize = True
        Me.lblWDAdj22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj22.Location = New System.Drawing.Point(62, 448)
        Me.lblWDAdj22.Name = "lblWDAdj22"
        Me.lblWDAdj22.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj22.TabIndex = 319
        Me.lblWDAdj22.Tag = "22"
        Me.lblWDAdj22.Text = "Label"
        '
        'lblWDAdj21
        '
        Me.lblWDAdj21.AutoSize = True
        Me.lblWDAdj21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj21.Location = New System.Drawing.Point(62, 407)
        Me.lblWDAdj21.Name = "lblWDAdj21"
        Me.lblWDAdj21.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj21.TabIndex = 318
        Me.lblWDAdj21.Tag = "21"
        Me.lblWDAdj21.Text = "Label"
        '
        'lblWDAdj20
        '
        Me.lblWDAdj20.AutoSize = True
        Me.lblWDAdj20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj20.Location = New System.Drawing.Point(62, 366)
        Me.lblWDAdj20.Name = "lblWDAdj20"
        Me.lblWDAdj20.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj20.TabIndex = 317
        Me.lblWDAdj20.Tag = "20"
        Me.lblWDAdj20.Text = "Label"
        '
        'lblWDAdj19
        '
        Me.lblWDAdj19.AutoSize = True
        Me.lblWDAdj19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj19.Location = New System.Drawing.Point(62, 325)
        Me.lblWDAdj19.Name = "lblWDAdj19"
        Me.lblWDAdj19.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj19.TabIndex = 316
        Me.lblWDAdj19.Tag = "19"
        Me.lblWDAdj19.Text = "Label"
        '
        'lblWDAdj18
        '
        Me.lblWDAdj18.AutoSize = True
        Me.lblWDAdj18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj18.Location = New System.Drawing.Point(62, 284)
        Me.lblWDAdj18.Name = "lblWDAdj18"
        Me.lblWDAdj18.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj18.TabIndex = 315
        Me.lblWDAdj18.Tag = "18"
        Me.lblWDAdj18.Text = "Label"
        '
        'lblWDAdj17
        '
        Me.lblWDAdj17.AutoSize = True
        Me.lblWDAdj17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj17.Location = New System.Drawing.Point(452, 233)
        Me.lblWDAdj17.Name = "lblWDAdj17"
        Me.lblWDAdj17.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj17.TabIndex = 314
        Me.lblWDAdj17.Tag = "17"
        Me.lblWDAdj17.Text = "Label"
        '
        'lblWDAdj16
        '
        Me.lblWDAdj16.AutoSize = True
        Me.lblWDAdj16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj16.Location = New System.Drawing.Point(452, 192)
        Me.lblWDAdj16.Name = "lblWDAdj16"
        Me.lblWDAdj16.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj16.TabIndex = 313
        Me.lblWDAdj16.Tag = "16"
        Me.lblWDAdj16.Text = "Label"
        '
        'lblWDAdj15
        '
        Me.lblWDAdj15.AutoSize = True
        Me.lblWDAdj15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj15.Location = New System.Drawing.Point(452, 151)
        Me.lblWDAdj15.Name = "lblWDAdj15"
        Me.lblWDAdj15.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj15.TabIndex = 312
        Me.lblWDAdj15.Tag = "15"
        Me.lblWDAdj15.Text = "Label"
        '
        'lblWDAdj14
        '
        Me.lblWDAdj14.AutoSize = True
        Me.lblWDAdj14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj14.Location = New System.Drawing.Point(452, 110)
        Me.lblWDAdj14.Name = "lblWDAdj14"
        Me.lblWDAdj14.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj14.TabIndex = 311
        Me.lblWDAdj14.Tag = "14"
        Me.lblWDAdj14.Text = "Label"
        '
        'lblWDAdj13
        '
        Me.lblWDAdj13.AutoSize = True
        Me.lblWDAdj13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj13.Location = New System.Drawing.Point(452, 69)
        Me.lblWDAdj13.Name = "lblWDAdj13"
        Me.lblWDAdj13.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj13.TabIndex = 310
        Me.lblWDAdj13.Tag = "13"
        Me.lblWDAdj13.Text = "Label"
        '
        'lblWDAdj12
        '
        Me.lblWDAdj12.AutoSize = True
        Me.lblWDAdj12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj12.Location = New System.Drawing.Point(452, 28)
        Me.lblWDAdj12.Name = "lblWDAdj12"
        Me.lblWDAdj12.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj12.TabIndex = 309
        Me.lblWDAdj12.Tag = "12"
        Me.lblWDAdj12.Text = "Label"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label39.Location = New System.Drawing.Point(14, 236)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 18)
        Me.Label39.TabIndex = 308
        Me.Label39.Text = "呼格"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label40.Location = New System.Drawing.Point(14, 195)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 18)
        Me.Label40.TabIndex = 307
        Me.Label40.Text = "奪格"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label41.Location = New System.Drawing.Point(14, 154)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 18)
        Me.Label41.TabIndex = 306
        Me.Label41.Text = "対格"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label42.Location = New System.Drawing.Point(14, 113)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 18)
        Me.Label42.TabIndex = 305
        Me.Label42.Text = "与格"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label43.Location = New System.Drawing.Point(14, 72)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 18)
        Me.Label43.TabIndex = 304
        Me.Label43.Text = "属格"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label44.Location = New System.Drawing.Point(14, 31)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 18)
        Me.Label44.TabIndex = 303
        Me.Label44.Text = "主格"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label45.Location = New System.Drawing.Point(14, 492)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 18)
        Me.Label45.TabIndex = 302
        Me.Label45.Text = "呼格"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label46.Location = New System.Drawing.Point(14, 451)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 18)
        Me.Label46.TabIndex = 301
        Me.Label46.Text = "奪格"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label47.Location = New System.Drawing.Point(14, 410)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 18)
        Me.Label47.TabIndex = 300
        Me.Label47.Text = "対格"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label48.Location = New System.Drawing.Point(14, 369)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 18)
        Me.Label48.TabIndex = 299
        Me.Label48.Text = "与格"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label49.Location = New System.Drawing.Point(14, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(38, 18)
        Me.Label49.TabIndex = 298
        Me.Label49.Text = "属格"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label50.Location = New System.Drawing.Point(14, 287)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(38, 18)
        Me.Label50.TabIndex = 297
        Me.Label50.Text = "主格"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(0, 266)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(41, 15)
        Me.Label104.TabIndex = 296
        Me.Label104.Text = "複数"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label105.Location = New System.Drawing.Point(459, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 23)
        Me.Label105.TabIndex = 295
        Me.Label105.Text = "n"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label106.Location = New System.Drawing.Point(272, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 23)
        Me.Label106.TabIndex = 294
        Me.Label106.Text = "f"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label107.Location = New System.Drawing.Point(75, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(26, 23)
        Me.Label107.TabIndex = 293
        Me.Label107.Text = "m"
        '
        'lblWDAdj11
        '
        Me.lblWDAdj11.AutoSize = True
        Me.lblWDAdj11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj11.Location = New System.Drawing.Point(256, 233)
        Me.lblWDAdj11.Name = "lblWDAdj11"
        Me.lblWDAdj11.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj11.TabIndex = 292
        Me.lblWDAdj11.Tag = "11"
        Me.lblWDAdj11.Text = "Label"
        '
        'lblWDAdj10
        '
        Me.lblWDAdj10.AutoSize = True
        Me.lblWDAdj10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj10.Location = New System.Drawing.Point(256, 192)
        Me.lblWDAdj10.Name = "lblWDAdj10"
        Me.lblWDAdj10.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj10.TabIndex = 291
        Me.lblWDAdj10.Tag = "10"
        Me.lblWDAdj10.Text = "Label"
        '
        'lblWDAdj9
        '
        Me.lblWDAdj9.AutoSize = True
        Me.lblWDAdj9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj9.Location = New System.Drawing.Point(256, 151)
        Me.lblWDAdj9.Name = "lblWDAdj9"
        Me.lblWDAdj9.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj9.TabIndex = 290
        Me.lblWDAdj9.Tag = "9"
        Me.lblWDAdj9.Text = "Label"
        '
        'lblWDAdj8
        '
        Me.lblWDAdj8.AutoSize = True
        Me.lblWDAdj8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj8.Location = New System.Drawing.Point(256, 110)
        Me.lblWDAdj8.Name = "lblWDAdj8"
        Me.lblWDAdj8.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj8.TabIndex = 289
        Me.lblWDAdj8.Tag = "8"
        Me.lblWDAdj8.Text = "Label"
        '
        'lblWDAdj7
        '
        Me.lblWDAdj7.AutoSize = True
        Me.lblWDAdj7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj7.Location = New System.Drawing.Point(256, 69)
        Me.lblWDAdj7.Name = "lblWDAdj7"
        Me.lblWDAdj7.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj7.TabIndex = 288
        Me.lblWDAdj7.Tag = "7"
        Me.lblWDAdj7.Text = "Label"
        '
        'lblWDAdj6
        '
        Me.lblWDAdj6.AutoSize = True
        Me.lblWDAdj6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj6.Location = New System.Drawing.Point(256, 28)
        Me.lblWDAdj6.Name = "lblWDAdj6"
        Me.lblWDAdj6.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj6.TabIndex = 287
        Me.lblWDAdj6.Tag = "6"
        Me.lblWDAdj6.Text = "Label"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(0, 10)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 15)
        Me.Label114.TabIndex = 286
        Me.Label114.Text = "単数"
        '
        'lblWDAdj5
        '
        Me.lblWDAdj5.AutoSize = True
        Me.lblWDAdj5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj5.Location = New System.Drawing.Point(62, 233)
        Me.lblWDAdj5.Name = "lblWDAdj5"
        Me.lblWDAdj5.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj5.TabIndex = 285
        Me.lblWDAdj5.Tag = "5"
        Me.lblWDAdj5.Text = "Label"
        '
        'lblWDAdj4
        '
        Me.lblWDAdj4.AutoSize = True
        Me.lblWDAdj4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj4.Location = New System.Drawing.Point(62, 192)
        Me.lblWDAdj4.Name = "lblWDAdj4"
        Me.lblWDAdj4.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj4.TabIndex = 284
        Me.lblWDAdj4.Tag = "4"
        Me.lblWDAdj4.Text = "Label"
        '
        'lblWDAdj3
        '
        Me.lblWDAdj3.AutoSize = True
        Me.lblWDAdj3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj3.Location = New System.Drawing.Point(62, 151)
        Me.lblWDAdj3.Name = "lblWDAdj3"
        Me.lblWDAdj3.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj3.TabIndex = 283
        Me.lblWDAdj3.Tag = "3"
        Me.lblWDAdj3.Text = "Label"
        '
        'lblWDAdj2
        '
        Me.lblWDAdj2.AutoSize = True
        Me.lblWDAdj2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj2.Location = New System.Drawing.Point(62, 110)
        Me.lblWDAdj2.Name = "lblWDAdj2"
        Me.lblWDAdj2.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj2.TabIndex = 282
        Me.lblWDAdj2.Tag = "2"
        Me.lblWDAdj2.Text = "Label"
        '
        'lblWDAdj1
        '
        Me.lblWDAdj1.AutoSize = True
        Me.lblWDAdj1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj1.Location = New System.Drawing.Point(62, 69)
        Me.lblWDAdj1.Name = "lblWDAdj1"
        Me.lblWDAdj1.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj1.TabIndex = 281
        Me.lblWDAdj1.Tag = "1"
        Me.lblWDAdj1.Text = "Label"
        '
        'lblWDAdj0
        '
        Me.lblWDAdj0.AutoSize = True
        Me.lblWDAdj0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj0.Location = New System.Drawing.Point(62, 28)
        Me.lblWDAdj0.Name = "lblWDAdj0"
        Me.lblWDAdj0.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj0.TabIndex = 280
        Me.lblWDAdj0.Tag = "0"
        Me.lblWDAdj0.Text = "Label"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblWDAdj70)
        Me.TabPage2.Controls.Add(Me.lblWDAdj69)
        Me.TabPage2.Controls.Add(Me.lblWDAdj68)
        Me.TabPage2.Controls.Add(Me.lblWDAdj67)
        Me.TabPage2.Controls.Add(Me.lblWDAdj66)
        Me.TabPage2.Controls.Add(Me.lblWDAdj65)
        Me.TabPage2.Controls.Add(Me.lblWDAdj64)
        Me.TabPage2.Controls.Add(Me.lblWDAdj63)
        Me.TabPage2.Controls.Add(Me.lblWDAdj62)
        Me.TabPage2.Controls.Add(Me.lblWDAdj61)
        Me.TabPage2.Controls.Add(Me.lblWDAdj60)
        Me.TabPage2.Controls.Add(Me.lblWDAdj59)
        Me.TabPage2.Controls.Add(Me.lblWDAdj58)
        Me.TabPage2.Controls.Add(Me.lblWDAdj57)
        Me.TabPage2.Controls.Add(Me.lblWDAdj56)
        Me.TabPage2.Controls.Add(Me.lblWDAdj55)
        Me.TabPage2.Controls.Add(Me.lblWDAdj54)
        Me.TabPage2.Controls.Add(Me.lblWDAdj53)
        Me.TabPage2.Controls.Add(Me.lblWDAdj52)
        Me.TabPage2.Controls.Add(Me.lblWDAdj51)
        Me.TabPage2.Controls.Add(Me.lblWDAdj50)
        Me.TabPage2.Controls.Add(Me.lblWDAdj49)
        Me.TabPage2.Controls.Add(Me.lblWDAdj48)
        Me.TabPage2.Controls.Add(Me.lblWDAdj47)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.Label80)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.Label86)
        Me.TabPage2.Controls.Add(Me.Label87)
        Me.TabPage2.Controls.Add(Me.Label88)
        Me.TabPage2.Controls.Add(Me.Label89)
        Me.TabPage2.Controls.Add(Me.Label90)
        Me.TabPage2.Controls.Add(Me.lblWDAdj71)
        Me.TabPage2.Controls.Add(Me.lblWDAdj46)
        Me.TabPage2.Controls.Add(Me.lblWDAdj45)
        Me.TabPage2.Controls.Add(Me.lblWDAdj44)
        Me.TabPage2.Controls.Add(Me.lblWDAdj43)
        Me.TabPage2.Controls.Add(Me.lblWDAdj42)
        Me.TabPage2.Controls.Add(Me.Label97)
        Me.TabPage2.Controls.Add(Me.lblWDAdj41)
        Me.TabPage2.Controls.Add(Me.lblWDAdj40)
        Me.TabPage2.Controls.Add(Me.lblWDAdj39)
        Me.TabPage2.Controls.Add(Me.lblWDAdj38)
        Me.TabPage2.Controls.Add(Me.lblWDAdj37)
        Me.TabPage2.Controls.Add(Me.lblWDAdj36)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(650, 517)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "比較級"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblWDAdj70
        '
        Me.lblWDAdj70.AutoSize = True
        Me.lblWDAdj70.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj70.Location = New System.Drawing.Point(452, 448)
        Me.lblWDAdj70.Name = "lblWDAdj70"
        Me.lblWDAdj70.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj70.TabIndex = 279
        Me.lblWDAdj70.Tag = "70"
        Me.lblWDAdj70.Text = "Label"
        '
        'lblWDAdj69
        '
        Me.lblWDAdj69.AutoSize = True
        Me.lblWDAdj69.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj69.Location = New System.Drawing.Point(452, 407)
        Me.lblWDAdj69.Name = "lblWDAdj69"
        Me.lblWDAdj69.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj69.TabIndex = 278
        Me.lblWDAdj69.Tag = "69"
        Me.lblWDAdj69.Text = "Label"
        '
        'lblWDAdj68
        '
        Me.lblWDAdj68.AutoSize = True
        Me.lblWDAdj68.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj68.Location = New System.Drawing.Point(452, 366)
        Me.lblWDAdj68.Name = "lblWDAdj68"
        Me.lblWDAdj68.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj68.TabIndex = 277
        Me.lblWDAdj68.Tag = "68"
        Me.lblWDAdj68.Text = "Label"
        '
        'lblWDAdj67
        '
        Me.lblWDAdj67.AutoSize = True
        Me.lblWDAdj67.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj67.Location = New System.Drawing.Point(452, 325)
        Me.lblWDAdj67.Name = "lblWDAdj67"
        Me.lblWDAdj67.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj67.TabIndex = 276
        Me.lblWDAdj67.Tag = "67"
        Me.lblWDAdj67.Text = "Label"
        '
        'lblWDAdj66
        '
        Me.lblWDAdj66.AutoSize = True
        Me.lblWDAdj66.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj66.Location = New System.Drawing.Point(452, 284)
        Me.lblWDAdj66.Name = "lblWDAdj66"
        Me.lblWDAdj66.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj66.TabIndex = 275
        Me.lblWDAdj66.Tag = "66"
        Me.lblWDAdj66.Text = "Label"
        '
        'lblWDAdj65
        '
        Me.lblWDAdj65.AutoSize = True
        Me.lblWDAdj65.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj65.Location = New System.Drawing.Point(256, 489)
        Me.lblWDAdj65.Name = "lblWDAdj65"
        Me.lblWDAdj65.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj65.TabIndex = 274
        Me.lblWDAdj65.Tag = "65"
        Me.lblWDAdj65.Text = "Label"
        '
        'lblWDAdj64
        '
        Me.lblWDAdj64.AutoSize = True
        Me.lblWDAdj64.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj64.Location = New System.Drawing.Point(256, 448)
        Me.lblWDAdj64.Name = "lblWDAdj64"
        Me.lblWDAdj64.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj64.TabIndex = 273
        Me.lblWDAdj64.Tag = "64"
        Me.lblWDAdj64.Text = "Label"
        '
        'lblWDAdj63
        '
        Me.lblWDAdj63.AutoSize = True
        Me.lblWDAdj63.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj63.Location = New System.Drawing.Point(256, 407)
        Me.lblWDAdj63.Name = "lblWDAdj63"
        Me.lblWDAdj63.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj63.TabIndex = 272
        Me.lblWDAdj63.Tag = "63"
        Me.lblWDAdj63.Text = "Label"
        '
        'lblWDAdj62
        '
        Me.lblWDAdj62.AutoSize = True
        Me.lblWDAdj62.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj62.Location = New System.Drawing.Point(256, 366)
        Me.lblWDAdj62.Name = "lblWDAdj62"
        Me.lblWDAdj62.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj62.TabIndex = 271
        Me.lblWDAdj62.Tag = "62"
        Me.lblWDAdj62.Text = "Label"
        '
        'lblWDAdj61
        '
        Me.lblWDAdj61.AutoSize = True
        Me.lblWDAdj61.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj61.Location = New System.Drawing.Point(256, 325)
        Me.lblWDAdj61.Name = "lblWDAdj61"
        Me.lblWDAdj61.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj61.TabIndex = 270
        Me.lblWDAdj61.Tag = "61"
        Me.lblWDAdj61.Text = "Label"
        '
        'lblWDAdj60
        '
        Me.lblWDAdj60.AutoSize = True
        Me.lblWDAdj60.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj60.Location = New System.Drawing.Point(256, 284)
        Me.lblWDAdj60.Name = "lblWDAdj60"
        Me.lblWDAdj60.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj60.TabIndex = 269
        Me.lblWDAdj60.Tag = "60"
        Me.lblWDAdj60.Text = "Label"
        '
        'lblWDAdj59
        '
        Me.lblWDAdj59.AutoSize = True
        Me.lblWDAdj59.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj59.Location = New System.Drawing.Point(62, 489)
        Me.lblWDAdj59.Name = "lblWDAdj59"
        Me.lblWDAdj59.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj59.TabIndex = 268
        Me.lblWDAdj59.Tag = "59"
        Me.lblWDAdj59.Text = "Label"
        '
        'lblWDAdj58
        '
        Me.lblWDAdj58.AutoSize = True
        Me.lblWDAdj58.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj58.Location = New System.Drawing.Point(62, 448)
        Me.lblWDAdj58.Name = "lblWDAdj58"
        Me.lblWDAdj58.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj58.TabIndex = 267
        Me.lblWDAdj58.Tag = "58"
        Me.lblWDAdj58.Text = "Label"
        '
        'lblWDAdj57
        '
        Me.lblWDAdj57.AutoSize = True
        Me.lblWDAdj57.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj57.Location = New System.Drawing.Point(62, 407)
        Me.lblWDAdj57.Name = "lblWDAdj57"
        Me.lblWDAdj57.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj57.TabIndex = 266
        Me.lblWDAdj57.Tag = "57"
        Me.lblWDAdj57.Text = "Label"
        '
        'lblWDAdj56
        '
        Me.lblWDAdj56.AutoSize = True
        Me.lblWDAdj56.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj56.Location = New System.Drawing.Point(62, 366)
        Me.lblWDAdj56.Name = "lblWDAdj56"
        Me.lblWDAdj56.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj56.TabIndex = 265
        Me.lblWDAdj56.Tag = "56"
        Me.lblWDAdj56.Text = "Label"
        '
        'lblWDAdj55
        '
        Me.lblWDAdj55.AutoSize = True
        Me.lblWDAdj55.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj55.Location = New System.Drawing.Point(62, 325)
        Me.lblWDAdj55.Name = "lblWDAdj55"
        Me.lblWDAdj55.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj55.TabIndex = 264
        Me.lblWDAdj55.Tag = "55"
        Me.lblWDAdj55.Text = "Label"
        '
        'lblWDAdj54
        '
        Me.lblWDAdj54.AutoSize = True
        Me.lblWDAdj54.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj54.Location = New System.Drawing.Point(62, 284)
        Me.lblWDAdj54.Name = "lblWDAdj54"
        Me.lblWDAdj54.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj54.TabIndex = 263
        Me.lblWDAdj54.Tag = "54"
        Me.lblWDAdj54.Text = "Label"
        '
        'lblWDAdj53
        '
        Me.lblWDAdj53.AutoSize = True
        Me.lblWDAdj53.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj53.Location = New System.Drawing.Point(452, 233)
        Me.lblWDAdj53.Name = "lblWDAdj53"
        Me.lblWDAdj53.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj53.TabIndex = 262
        Me.lblWDAdj53.Tag = "53"
        Me.lblWDAdj53.Text = "Label"
        '
        'lblWDAdj52
        '
        Me.lblWDAdj52.AutoSize = True
        Me.lblWDAdj52.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj52.Location = New System.Drawing.Point(452, 192)
        Me.lblWDAdj52.Name = "lblWDAdj52"
        Me.lblWDAdj52.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj52.TabIndex = 261
        Me.lblWDAdj52.Tag = "52"
        Me.lblWDAdj52.Text = "Label"
        '
        'lblWDAdj51
        '
        Me.lblWDAdj51.AutoSize = True
        Me.lblWDAdj51.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj51.Location = New System.Drawing.Point(452, 151)
        Me.lblWDAdj51.Name = "lblWDAdj51"
        Me.lblWDAdj51.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj51.TabIndex = 260
        Me.lblWDAdj51.Tag = "51"
        Me.lblWDAdj51.Text = "Label"
        '
        'lblWDAdj50
        '
        Me.lblWDAdj50.AutoSize = True
        Me.lblWDAdj50.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj50.Location = New System.Drawing.Point(452, 110)
        Me.lblWDAdj50.Name = "lblWDAdj50"
        Me.lblWDAdj50.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj50.TabIndex = 259
        Me.lblWDAdj50.Tag = "50"
        Me.lblWDAdj50.Text = "Label"
        '
        'lblWDAdj49
        '
        Me.lblWDAdj49.AutoSize = True
        Me.lblWDAdj49.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj49.Location = New System.Drawing.Point(452, 69)
        Me.lblWDAdj49.Name = "lblWDAdj49"
        Me.lblWDAdj49.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj49.TabIndex = 258
        Me.lblWDAdj49.Tag = "49"
        Me.lblWDAdj49.Text = "Label"
        '
        'lblWDAdj48
        '
        Me.lblWDAdj48.AutoSize = True
        Me.lblWDAdj48.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj48.Location = New System.Drawing.Point(452, 28)
        Me.lblWDAdj48.Name = "lblWDAdj48"
        Me.lblWDAdj48.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj48.TabIndex = 257
        Me.lblWDAdj48.Tag = "48"
        Me.lblWDAdj48.Text = "Label"
        '
        'lblWDAdj47
        '
        Me.lblWDAdj47.AutoSize = True
        Me.lblWDAdj47.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj47.Location = New System.Drawing.Point(256, 233)
        Me.lblWDAdj47.Name = "lblWDAdj47"
        Me.lblWDAdj47.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj47.TabIndex = 256
        Me.lblWDAdj47.Tag = "47"
        Me.lblWDAdj47.Text = "Label"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label75.Location = New System.Drawing.Point(14, 236)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(38, 18)
        Me.Label75.TabIndex = 255
        Me.Label75.Text = "呼格"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label76.Location = New System.Drawing.Point(14, 195)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(38, 18)
        Me.Label76.TabIndex = 254
        Me.Label76.Text = "奪格"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label77.Location = New System.Drawing.Point(14, 154)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 18)
        Me.Label77.TabIndex = 253
        Me.Label77.Text = "対格"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label78.Location = New System.Drawing.Point(14, 113)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(38, 18)
        Me.Label78.TabIndex = 252
        Me.Label78.Text = "与格"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label79.Location = New System.Drawing.Point(14, 72)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(38, 18)
        Me.Label79.TabIndex = 251
        Me.Label79.Text = "属格"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label80.Location = New System.Drawing.Point(14, 31)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(38, 18)
        Me.Label80.TabIndex = 250
        Me.Label80.Text = "主格"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label81.Location = New System.Drawing.Point(14, 492)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 18)
        Me.Label81.TabIndex = 249
        Me.Label81.Text = "呼格"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label82.Location = New System.Drawing.Point(14, 451)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(38, 18)
        Me.Label82.TabIndex = 248
        Me.Label82.Text = "奪格"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label83.Location = New System.Drawing.Point(14, 410)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(38, 18)
        Me.Label83.TabIndex = 247
        Me.Label83.Text = "対格"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label84.Location = New System.Drawing.Point(14, 369)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 18)
        Me.Label84.TabIndex = 246
        Me.Label84.Text = "与格"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label85.Location = New System.Drawing.Point(14, 328)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(38, 18)
        Me.Label85.TabIndex = 245
        Me.Label85.Text = "属格"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label86.Location = New System.Drawing.Point(14, 287)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(38, 18)
        Me.Label86.TabIndex = 244
        Me.Label86.Text = "主格"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(0, 266)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 15)
        Me.Label87.TabIndex = 243
        Me.Label87.Text = "複数"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label88.Location = New System.Drawing.Point(459, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(21, 23)
        Me.Label88.TabIndex = 242
        Me.Label88.Text = "n"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label89.Location = New System.Drawing.Point(272, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 23)
        Me.Label89.TabIndex = 241
        Me.Label89.Text = "f"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label90.Location = New System.Drawing.Point(75, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(26, 23)
        Me.Label90.TabIndex = 240
        Me.Label90.Text = "m"
        '
        'lblWDAdj71
        '
        Me.lblWDAdj71.AutoSize = True
        Me.lblWDAdj71.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj71.Location = New System.Drawing.Point(452, 489)
        Me.lblWDAdj71.Name = "lblWDAdj71"
        Me.lblWDAdj71.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj71.TabIndex = 239
        Me.lblWDAdj71.Tag = "71"
        Me.lblWDAdj71.Text = "Label"
        '
        'lblWDAdj46
        '
        Me.lblWDAdj46.AutoSize = True
        Me.lblWDAdj46.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj46.Location = New System.Drawing.Point(256, 192)
        Me.lblWDAdj46.Name = "lblWDAdj46"
        Me.lblWDAdj46.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj46.TabIndex = 238
        Me.lblWDAdj46.Tag = "46"
        Me.lblWDAdj46.Text = "Label"
        '
        'lblWDAdj45
        '
        Me.lblWDAdj45.AutoSize = True
        Me.lblWDAdj45.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj45.Location = New System.Drawing.Point(256, 151)
        Me.lblWDAdj45.Name = "lblWDAdj45"
        Me.lblWDAdj45.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj45.TabIndex = 237
        Me.lblWDAdj45.Tag = "45"
        Me.lblWDAdj45.Text = "Label"
        '
        'lblWDAdj44
        '
        Me.lblWDAdj44.AutoSize = True
        Me.lblWDAdj44.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj44.Location = New System.Drawing.Point(256, 110)
        Me.lblWDAdj44.Name = "lblWDAdj44"
        Me.lblWDAdj44.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj44.TabIndex = 236
        Me.lblWDAdj44.Tag = "44"
        Me.lblWDAdj44.Text = "Label"
        '
        'lblWDAdj43
        '
        Me.lblWDAdj43.AutoSize = True
        Me.lblWDAdj43.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj43.Location = New System.Drawing.Point(256, 69)
        Me.lblWDAdj43.Name = "lblWDAdj43"
        Me.lblWDAdj43.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj43.TabIndex = 235
        Me.lblWDAdj43.Tag = "43"
        Me.lblWDAdj43.Text = "Label"
        '
        'lblWDAdj42
        '
        Me.lblWDAdj42.AutoSize = True
        Me.lblWDAdj42.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj42.Location = New System.Drawing.Point(256, 28)
        Me.lblWDAdj42.Name = "lblWDAdj42"
        Me.lblWDAdj42.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj42.TabIndex = 234
        Me.lblWDAdj42.Tag = "42"
        Me.lblWDAdj42.Text = "Label"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(0, 10)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(41, 15)
        Me.Label97.TabIndex = 233
        Me.Label97.Text = "単数"
        '
        'lblWDAdj41
        '
        Me.lblWDAdj41.AutoSize = True
        Me.lblWDAdj41.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj41.Location = New System.Drawing.Point(62, 233)
        Me.lblWDAdj41.Name = "lblWDAdj41"
        Me.lblWDAdj41.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj41.TabIndex = 232
        Me.lblWDAdj41.Tag = "41"
        Me.lblWDAdj41.Text = "Label"
        '
        'lblWDAdj40
        '
        Me.lblWDAdj40.AutoSize = True
        Me.lblWDAdj40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj40.Location = New System.Drawing.Point(62, 192)
        Me.lblWDAdj40.Name = "lblWDAdj40"
        Me.lblWDAdj40.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj40.TabIndex = 231
        Me.lblWDAdj40.Tag = "40"
        Me.lblWDAdj40.Text = "Label"
        '
        'lblWDAdj39
        '
        Me.lblWDAdj39.AutoSize = True
        Me.lblWDAdj39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj39.Location = New System.Drawing.Point(62, 151)
        Me.lblWDAdj39.Name = "lblWDAdj39"
        Me.lblWDAdj39.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj39.TabIndex = 230
        Me.lblWDAdj39.Tag = "39"
        Me.lblWDAdj39.Text = "Label"
        '
        'lblWDAdj38
        '
        Me.lblWDAdj38.AutoSize = True
        Me.lblWDAdj38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj38.Location = New System.Drawing.Point(62, 110)
        Me.lblWDAdj38.Name = "lblWDAdj38"
        Me.lblWDAdj38.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj38.TabIndex = 229
        Me.lblWDAdj38.Tag = "38"
        Me.lblWDAdj38.Text = "Label"
        '
        'lblWDAdj37
        '
        Me.lblWDAdj37.AutoSize = True
        Me.lblWDAdj37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj37.Location = New System.Drawing.Point(62, 69)
        Me.lblWDAdj37.Name = "lblWDAdj37"
        Me.lblWDAdj37.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj37.TabIndex = 228
        Me.lblWDAdj37.Tag = "37"
        Me.lblWDAdj37.Text = "Label"
        '
        'lblWDAdj36
        '
        Me.lblWDAdj36.AutoSize = True
        Me.lblWDAdj36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj36.Location = New System.Drawing.Point(62, 28)
        Me.lblWDAdj36.Name = "lblWDAdj36"
        Me.lblWDAdj36.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj36.TabIndex = 227
        Me.lblWDAdj36.Tag = "36"
        Me.lblWDAdj36.Text = "Label"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblWDAdj107)
        Me.TabPage3.Controls.Add(Me.lblWDAdj106)
        Me.TabPage3.Controls.Add(Me.lblWDAdj105)
        Me.TabPage3.Controls.Add(Me.lblWDAdj104)
        Me.TabPage3.Controls.Add(Me.lblWDAdj103)
        Me.TabPage3.Controls.Add(Me.lblWDAdj102)
        Me.TabPage3.Controls.Add(Me.lblWDAdj101)
        Me.TabPage3.Controls.Add(Me.lblWDAdj100)
        Me.TabPage3.Controls.Add(Me.lblWDAdj99)
        Me.TabPage3.Controls.Add(Me.lblWDAdj98)
        Me.TabPage3.Controls.Add(Me.lblWDAdj97)
        Me.TabPage3.Controls.Add(Me.lblWDAdj96)
        Me.TabPage3.Controls.Add(Me.lblWDAdj95)
        Me.TabPage3.Controls.Add(Me.lblWDAdj94)
        Me.TabPage3.Controls.Add(Me.lblWDAdj93)
        Me.TabPage3.Controls.Add(Me.lblWDAdj92)
        Me.TabPage3.Controls.Add(Me.lblWDAdj91)
        Me.TabPage3.Controls.Add(Me.lblWDAdj90)
        Me.TabPage3.Controls.Add(Me.lblWDAdj89)
        Me.TabPage3.Controls.Add(Me.lblWDAdj88)
        Me.TabPage3.Controls.Add(Me.lblWDAdj87)
        Me.TabPage3.Controls.Add(Me.lblWDAdj86)
        Me.TabPage3.Controls.Add(Me.lblWDAdj85)
        Me.TabPage3.Controls.Add(Me.lblWDAdj84)
        Me.TabPage3.Controls.Add(Me.Label145)
        Me.TabPage3.Controls.Add(Me.Label146)
        Me.TabPage3.Controls.Add(Me.Label147)
        Me.TabPage3.Controls.Add(Me.Label148)
        Me.TabPage3.Controls.Add(Me.Label149)
        Me.TabPage3.Controls.Add(Me.Label150)
        Me.TabPage3.Controls.Add(Me.Label151)
        Me.TabPage3.Controls.Add(Me.Label152)
        Me.TabPage3.Controls.Add(Me.Label153)
        Me.TabPage3.Controls.Add(Me.Label154)
        Me.TabPage3.Controls.Add(Me.Label155)
        Me.TabPage3.Controls.Add(Me.Label156)
        Me.TabPage3.Controls.Add(Me.Label157)
        Me.TabPage3.Controls.Add(Me.Label158)
        Me.TabPage3.Controls.Add(Me.Label159)
        Me.TabPage3.Controls.Add(Me.Label160)
        Me.TabPage3.Controls.Add(Me.lblWDAdj83)
        Me.TabPage3.Controls.Add(Me.lblWDAdj82)
        Me.TabPage3.Controls.Add(Me.lblWDAdj81)
        Me.TabPage3.Controls.Add(Me.lblWDAdj80)
        Me.TabPage3.Controls.Add(Me.lblWDAdj79)
        Me.TabPage3.Controls.Add(Me.lblWDAdj78)
        Me.TabPage3.Controls.Add(Me.Label167)
        Me.TabPage3.Controls.Add(Me.lblWDAdj77)
        Me.TabPage3.Controls.Add(Me.lblWDAdj76)
        Me.TabPage3.Controls.Add(Me.lblWDAdj75)
        Me.TabPage3.Controls.Add(Me.lblWDAdj74)
        Me.TabPage3.Controls.Add(Me.lblWDAdj73)
        Me.TabPage3.Controls.Add(Me.lblWDAdj72)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(650, 517)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "最上級"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lblWDAdj107
        '
        Me.lblWDAdj107.AutoSize = True
        Me.lblWDAdj107.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj107.Location = New System.Drawing.Point(452, 489)
        Me.lblWDAdj107.Name = "lblWDAdj107"
        Me.lblWDAdj107.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj107.TabIndex = 332
        Me.lblWDAdj107.Tag = "107"
        Me.lblWDAdj107.Text = "Label"
        '
        'lblWDAdj106
        '
        Me.lblWDAdj106.AutoSize = True
        Me.lblWDAdj106.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj106.Location = New System.Drawing.Point(452, 448)
        Me.lblWDAdj106.Name = "lblWDAdj106"
        Me.lblWDAdj106.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj106.TabIndex = 331
        Me.lblWDAdj106.Tag = "106"
        Me.lblWDAdj106.Text = "Label"
        '
        'lblWDAdj105
        '
        Me.lblWDAdj105.AutoSize = True
        Me.lblWDAdj105.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj105.Location = New System.Drawing.Point(452, 407)
        Me.lblWDAdj105.Name = "lblWDAdj105"
        Me.lblWDAdj105.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj105.TabIndex = 330
        Me.lblWDAdj105.Tag = "105"
        Me.lblWDAdj105.Text = "Label"
        '
        'lblWDAdj104
        '
        Me.lblWDAdj104.AutoSize = True
        Me.lblWDAdj104.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj104.Location = New System.Drawing.Point(452, 366)
        Me.lblWDAdj104.Name = "lblWDAdj104"
        Me.lblWDAdj104.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj104.TabIndex = 329
        Me.lblWDAdj104.Tag = "104"
        Me.lblWDAdj104.Text = "Label"
        '
        'lblWDAdj103
        '
        Me.lblWDAdj103.AutoSize = True
        Me.lblWDAdj103.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj103.Location = New System.Drawing.Point(452, 325)
        Me.lblWDAdj103.Name = "lblWDAdj103"
        Me.lblWDAdj103.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj103.TabIndex = 328
        Me.lblWDAdj103.Tag = "103"
        Me.lblWDAdj103.Text = "Label"
        '
        'lblWDAdj102
        '
        Me.lblWDAdj102.AutoSize = True
        Me.lblWDAdj102.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj102.Location = New System.Drawing.Point(452, 284)
        Me.lblWDAdj102.Name = "lblWDAdj102"
        Me.lblWDAdj102.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj102.TabIndex = 327
        Me.lblWDAdj102.Tag = "102"
        Me.lblWDAdj102.Text = "Label"
        '
        'lblWDAdj101
        '
        Me.lblWDAdj101.AutoSize = True
        Me.lblWDAdj101.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj101.Location = New System.Drawing.Point(256, 489)
        Me.lblWDAdj101.Name = "lblWDAdj101"
        Me.lblWDAdj101.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj101.TabIndex = 326
        Me.lblWDAdj101.Tag = "101"
        Me.lblWDAdj101.Text = "Label"
        '
        'lblWDAdj100
        '
        Me.lblWDAdj100.AutoSize = True
        Me.lblWDAdj100.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj100.Location = New System.Drawing.Point(256, 448)
        Me.lblWDAdj100.Name = "lblWDAdj100"
        Me.lblWDAdj100.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj100.TabIndex = 325
        Me.lblWDAdj100.Tag = "100"
        Me.lblWDAdj100.Text = "Label"
        '
        'lblWDAdj99
        '
        Me.lblWDAdj99.AutoSize = True
        Me.lblWDAdj99.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj99.Location = New System.Drawing.Point(256, 407)
        Me.lblWDAdj99.Name = "lblWDAdj99"
        Me.lblWDAdj99.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj99.TabIndex = 324
        Me.lblWDAdj99.Tag = "99"
        Me.lblWDAdj99.Text = "Label"
        '
        'lblWDAdj98
        '
        Me.lblWDAdj98.AutoSize = True
        Me.lblWDAdj98.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj98.Location = New System.Drawing.Point(256, 366)
        Me.lblWDAdj98.Name = "lblWDAdj98"
        Me.lblWDAdj98.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj98.TabIndex = 323
        Me.lblWDAdj98.Tag = "98"
        Me.lblWDAdj98.Text = "Label"
        '
        'lblWDAdj97
        '
        Me.lblWDAdj97.AutoSize = True
        Me.lblWDAdj97.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj97.Location = New System.Drawing.Point(256, 325)
        Me.lblWDAdj97.Name = "lblWDAdj97"
        Me.lblWDAdj97.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj97.TabIndex = 322
        Me.lblWDAdj97.Tag = "97"
        Me.lblWDAdj97.Text = "Label"
        '
        'lblWDAdj96
        '
        Me.lblWDAdj96.AutoSize = True
        Me.lblWDAdj96.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj96.Location = New System.Drawing.Point(256, 284)
        Me.lblWDAdj96.Name = "lblWDAdj96"
        Me.lblWDAdj96.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj96.TabIndex = 321
        Me.lblWDAdj96.Tag = "96"
        Me.lblWDAdj96.Text = "Label"
        '
        'lblWDAdj95
        '
        Me.lblWDAdj95.AutoSize = True
        Me.lblWDAdj95.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj95.Location = New System.Drawing.Point(62, 489)
        Me.lblWDAdj95.Name = "lblWDAdj95"
        Me.lblWDAdj95.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj95.TabIndex = 320
        Me.lblWDAdj95.Tag = "95"
        Me.lblWDAdj95.Text = "Label"
        '
        'lblWDAdj94
        '
        Me.lblWDAdj94.AutoSize = True
        Me.lblWDAdj94.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj94.Location = New System.Drawing.Point(62, 448)
        Me.lblWDAdj94.Name = "lblWDAdj94"
        Me.lblWDAdj94.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj94.TabIndex = 319
        Me.lblWDAdj94.Tag = "94"
        Me.lblWDAdj94.Text = "Label"
        '
        'lblWDAdj93
        '
        Me.lblWDAdj93.AutoSize = True
        Me.lblWDAdj93.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj93.Location = New System.Drawing.Point(62, 407)
        Me.lblWDAdj93.Name = "lblWDAdj93"
        Me.lblWDAdj93.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj93.TabIndex = 318
        Me.lblWDAdj93.Tag = "93"
        Me.lblWDAdj93.Text = "Label"
        '
        'lblWDAdj92
        '
        Me.lblWDAdj92.AutoSize = True
        Me.lblWDAdj92.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj92.Location = New System.Drawing.Point(62, 366)
        Me.lblWDAdj92.Name = "lblWDAdj92"
        Me.lblWDAdj92.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj92.TabIndex = 317
        Me.lblWDAdj92.Tag = "92"
        Me.lblWDAdj92.Text = "Label"
        '
        'lblWDAdj91
        '
        Me.lblWDAdj91.AutoSize = True
        Me.lblWDAdj91.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj91.Location = New System.Drawing.Point(62, 325)
        Me.lblWDAdj91.Name = "lblWDAdj91"
        Me.lblWDAdj91.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj91.TabIndex = 316
        Me.lblWDAdj91.Tag = "91"
        Me.lblWDAdj91.Text = "Label"
        '
        'lblWDAdj90
        '
        Me.lblWDAdj90.AutoSize = True
        Me.lblWDAdj90.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj90.Location = New System.Drawing.Point(62, 284)
        Me.lblWDAdj90.Name = "lblWDAdj90"
        Me.lblWDAdj90.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj90.TabIndex = 315
        Me.lblWDAdj90.Tag = "90"
        Me.lblWDAdj90.Text = "Label"
        '
        'lblWDAdj89
        '
        Me.lblWDAdj89.AutoSize = True
        Me.lblWDAdj89.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj89.Location = New System.Drawing.Point(452, 233)
        Me.lblWDAdj89.Name = "lblWDAdj89"
        Me.lblWDAdj89.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj89.TabIndex = 314
        Me.lblWDAdj89.Tag = "89"
        Me.lblWDAdj89.Text = "Label"
        '
        'lblWDAdj88
        '
        Me.lblWDAdj88.AutoSize = True
        Me.lblWDAdj88.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj88.Location = New System.Drawing.Point(452, 192)
        Me.lblWDAdj88.Name = "lblWDAdj88"
        Me.lblWDAdj88.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj88.TabIndex = 313
        Me.lblWDAdj88.Tag = "88"
        Me.lblWDAdj88.Text = "Label"
        '
        'lblWDAdj87
        '
        Me.lblWDAdj87.AutoSize = True
        Me.lblWDAdj87.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj87.Location = New System.Drawing.Point(452, 151)
        Me.lblWDAdj87.Name = "lblWDAdj87"
        Me.lblWDAdj87.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj87.TabIndex = 312
        Me.lblWDAdj87.Tag = "87"
        Me.lblWDAdj87.Text = "Label"
        '
        'lblWDAdj86
        '
        Me.lblWDAdj86.AutoSize = True
        Me.lblWDAdj86.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj86.Location = New System.Drawing.Point(452, 110)
        Me.lblWDAdj86.Name = "lblWDAdj86"
        Me.lblWDAdj86.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj86.TabIndex = 311
        Me.lblWDAdj86.Tag = "86"
        Me.lblWDAdj86.Text = "Label"
        '
        'lblWDAdj85
        '
        Me.lblWDAdj85.AutoSize = True
        Me.lblWDAdj85.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj85.Location = New System.Drawing.Point(452, 69)
        Me.lblWDAdj85.Name = "lblWDAdj85"
        Me.lblWDAdj85.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj85.TabIndex = 310
        Me.lblWDAdj85.Tag = "85"
        Me.lblWDAdj85.Text = "Label"
        '
        'lblWDAdj84
        '
        Me.lblWDAdj84.AutoSize = True
        Me.lblWDAdj84.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj84.Location = New System.Drawing.Point(452, 28)
        Me.lblWDAdj84.Name = "lblWDAdj84"
        Me.lblWDAdj84.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj84.TabIndex = 309
        Me.lblWDAdj84.Tag = "84"
        Me.lblWDAdj84.Text = "Label"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label145.Location = New System.Drawing.Point(14, 236)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(38, 18)
        Me.Label145.TabIndex = 308
        Me.Label145.Text = "呼格"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label146.Location = New System.Drawing.Point(14, 195)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(38, 18)
        Me.Label146.TabIndex = 307
        Me.Label146.Text = "奪格"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label147.Location = New System.Drawing.Point(14, 154)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(38, 18)
        Me.Label147.TabIndex = 306
        Me.Label147.Text = "対格"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label148.Location = New System.Drawing.Point(14, 113)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(38, 18)
        Me.Label148.TabIndex = 305
        Me.Label148.Text = "与格"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label149.Location = New System.Drawing.Point(14, 72)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(38, 18)
        Me.Label149.TabIndex = 304
        Me.Label149.Text = "属格"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label150.Location = New System.Drawing.Point(14, 31)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(38, 18)
        Me.Label150.TabIndex = 303
        Me.Label150.Text = "主格"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label151.Location = New System.Drawing.Point(14, 492)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(38, 18)
        Me.Label151.TabIndex = 302
        Me.Label151.Text = "呼格"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label152.Location = New System.Drawing.Point(14, 451)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(38, 18)
        Me.Label152.TabIndex = 301
        Me.Label152.Text = "奪格"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label153.Location = New System.Drawing.Point(14, 410)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(38, 18)
        Me.Label153.TabIndex = 300
        Me.Label153.Text = "対格"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label154.Location = New System.Drawing.Point(14, 369)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(38, 18)
        Me.Label154.TabIndex = 299
        Me.Label154.Text = "与格"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label155.Location = New System.Drawing.Point(14, 328)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(38, 18)
        Me.Label155.TabIndex = 298
        Me.Label155.Text = "属格"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label156.Location = New System.Drawing.Point(14, 287)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(38, 18)
        Me.Label156.TabIndex = 297
        Me.Label156.Text = "主格"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(0, 266)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(41, 15)
        Me.Label157.TabIndex = 296
        Me.Label157.Text = "複数"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label158.Location = New System.Drawing.Point(459, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(21, 23)
        Me.Label158.TabIndex = 295
        Me.Label158.Text = "n"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label159.Location = New System.Drawing.Point(272, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(16, 23)
        Me.Label159.TabIndex = 294
        Me.Label159.Text = "f"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label160.Location = New System.Drawing.Point(75, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(26, 23)
        Me.Label160.TabIndex = 293
        Me.Label160.Text = "m"
        '
        'lblWDAdj83
        '
        Me.lblWDAdj83.AutoSize = True
        Me.lblWDAdj83.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj83.Location = New System.Drawing.Point(256, 233)
        Me.lblWDAdj83.Name = "lblWDAdj83"
        Me.lblWDAdj83.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj83.TabIndex = 292
        Me.lblWDAdj83.Tag = "83"
        Me.lblWDAdj83.Text = "Label"
        '
        'lblWDAdj82
        '
        Me.lblWDAdj82.AutoSize = True
        Me.lblWDAdj82.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj82.Location = New System.Drawing.Point(256, 192)
        Me.lblWDAdj82.Name = "lblWDAdj82"
        Me.lblWDAdj82.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj82.TabIndex = 291
        Me.lblWDAdj82.Tag = "82"
        Me.lblWDAdj82.Text = "Label"
        '
        'lblWDAdj81
        '
        Me.lblWDAdj81.AutoSize = True
        Me.lblWDAdj81.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj81.Location = New System.Drawing.Point(256, 151)
        Me.lblWDAdj81.Name = "lblWDAdj81"
        Me.lblWDAdj81.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj81.TabIndex = 290
        Me.lblWDAdj81.Tag = "81"
        Me.lblWDAdj81.Text = "Label"
        '
        'lblWDAdj80
        '
        Me.lblWDAdj80.AutoSize = True
        Me.lblWDAdj80.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj80.Location = New System.Drawing.Point(256, 110)
        Me.lblWDAdj80.Name = "lblWDAdj80"
        Me.lblWDAdj80.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj80.TabIndex = 289
        Me.lblWDAdj80.Tag = "80"
        Me.lblWDAdj80.Text = "Label"
        '
        'lblWDAdj79
        '
        Me.lblWDAdj79.AutoSize = True
        Me.lblWDAdj79.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj79.Location = New System.Drawing.Point(256, 69)
        Me.lblWDAdj79.Name = "lblWDAdj79"
        Me.lblWDAdj79.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj79.TabIndex = 288
        Me.lblWDAdj79.Tag = "79"
        Me.lblWDAdj79.Text = "Label"
        '
        'lblWDAdj78
        '
        Me.lblWDAdj78.AutoSize = True
        Me.lblWDAdj78.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj78.Location = New System.Drawing.Point(256, 28)
        Me.lblWDAdj78.Name = "lblWDAdj78"
        Me.lblWDAdj78.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj78.TabIndex = 287
        Me.lblWDAdj78.Tag = "78"
        Me.lblWDAdj78.Text = "Label"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.Location = New System.Drawing.Point(0, 10)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(41, 15)
        Me.Label167.TabIndex = 286
        Me.Label167.Text = "単数"
        '
        'lblWDAdj77
        '
        Me.lblWDAdj77.AutoSize = True
        Me.lblWDAdj77.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj77.Location = New System.Drawing.Point(62, 233)
        Me.lblWDAdj77.Name = "lblWDAdj77"
        Me.lblWDAdj77.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj77.TabIndex = 285
        Me.lblWDAdj77.Tag = "77"
        Me.lblWDAdj77.Text = "Label"
        '
        'lblWDAdj76
        '
        Me.lblWDAdj76.AutoSize = True
        Me.lblWDAdj76.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj76.Location = New System.Drawing.Point(62, 192)
        Me.lblWDAdj76.Name = "lblWDAdj76"
        Me.lblWDAdj76.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj76.TabIndex = 284
        Me.lblWDAdj76.Tag = "76"
        Me.lblWDAdj76.Text = "Label"
        '
        'lblWDAdj75
        '
        Me.lblWDAdj75.AutoSize = True
        Me.lblWDAdj75.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj75.Location = New System.Drawing.Point(62, 151)
        Me.lblWDAdj75.Name = "lblWDAdj75"
        Me.lblWDAdj75.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj75.TabIndex = 283
        Me.lblWDAdj75.Tag = "75"
        Me.lblWDAdj75.Text = "Label"
        '
        'lblWDAdj74
        '
        Me.lblWDAdj74.AutoSize = True
        Me.lblWDAdj74.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj74.Location = New System.Drawing.Point(62, 110)
        Me.lblWDAdj74.Name = "lblWDAdj74"
        Me.lblWDAdj74.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj74.TabIndex = 282
        Me.lblWDAdj74.Tag = "74"
        Me.lblWDAdj74.Text = "Label"
        '
        'lblWDAdj73
        '
        Me.lblWDAdj73.AutoSize = True
        Me.lblWDAdj73.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj73.Location = New System.Drawing.Point(62, 69)
        Me.lblWDAdj73.Name = "lblWDAdj73"
        Me.lblWDAdj73.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj73.TabIndex = 281
        Me.lblWDAdj73.Tag = "73"
        Me.lblWDAdj73.Text = "Label"
        '
        'lblWDAdj72
        '
        Me.lblWDAdj72.AutoSize = True
        Me.lblWDAdj72.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWDAdj72.Location = New System.Drawing.Point(62, 28)
        Me.lblWDAdj72.Name = "lblWDAdj72"
        Me.lblWDAdj72.Size = New System.Drawing.Size(57, 22)
        Me.lblWDAdj72.TabIndex = 280
        Me.lblWDAdj72.Tag = "72"
        Me.lblWDAdj72.Text = "Label"
        '
        'btnMainPanel
        '
        Me.btnMainPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMainPanel.Location = New System.Drawing.Point(534, 665)
        Me.btnMainPanel.Name = "btnMainPanel"
        Me.btnMainPanel.Size = New System.Drawing.Size(115, 30)
        Me.btnMainPanel.TabIndex = 20
        Me.btnMainPanel.Text = "MainPanel"
        Me.btnMainPanel.UseVisualStyleBackColor = True
        '
        'mnuAdjective
        '
        Me.mnuAdjective.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAdjectiveフィルタ})
        Me.mnuAdjective.Location = New System.Drawing.Point(0, 0)
        Me.mnuAdjective.Name = "mnuAdjective"
        Me.mnuAdjective.Size = New System.Drawing.Size(683, 26)
        Me.mnuAdjective.TabIndex = 0
        Me.mnuAdjective.Text = "MenuStrip2"
        '
        'mnuAdjectiveフィルタ
        '
        Me.mnuAdjectiveフィルタ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.No12AdjectiveMenuItem, Me.No3AdjectiveMenuItem, Me.IregAdjectiveMenuItem, Me.ToolStripSeparator2, Me.ReleaseAdjectiveMenuItem})
        Me.mnuAdjectiveフィルタ.Name = "mnuAdjectiveフィルタ"
        Me.mnuAdjectiveフィルタ.Size = New System.Drawing.Size(163, 22)
        Me.mnuAdjectiveフィルタ.Text = "Adjective変化フィルタ(&F)"
        '
        'No12AdjectiveMenuItem
        '
        Me.No12AdjectiveMenuItem.Name = "No12AdjectiveMenuItem"
        Me.No12AdjectiveMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.No12AdjectiveMenuItem.Tag = "12"
        Me.No12AdjectiveMenuItem.Text = "第１・２変化"
        '
        'No3AdjectiveMenuItem
        '
        Me.No3AdjectiveMenuItem.Name = "No3AdjectiveMenuItem"
        Me.No3AdjectiveMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.No3AdjectiveMenuItem.Tag = "3"
        Me.No3AdjectiveMenuItem.Text = "第３変化"
        '
        'IregAdjectiveMenuItem
        '
        Me.IregAdjectiveMenuItem.Name = "IregAdjectiveMenuItem"
        Me.IregAdjectiveMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.IregAdjectiveMenuItem.Tag = "iregular"
        Me.IregAdjectiveMenuItem.Text = "不規則変化"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(145, 6)
        '
        'ReleaseAdjectiveMenuItem
        '
        Me.ReleaseAdjectiveMenuItem.Name = "ReleaseAdjectiveMenuItem"
        Me.ReleaseAdjectiveMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ReleaseAdjectiveMenuItem.Tag = "release"
        Me.ReleaseAdjectiveMenuItem.Text = "解除"
        '
        'frmNounAdjective
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.spcNounAdjective)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmNounAdjective"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Noun & Adjective"
        Me.spcNounAdjective.Panel1.ResumeLayout(False)
        Me.spcNounAdjective.Panel1.PerformLayout()
        Me.spcNounAdjective.Panel2.ResumeLayout(False)
        Me.spcNounAdjective.Panel2.PerformLayout()
        Me.spcNounAdjective.ResumeLayout(False)
        Me.mnuNoun.ResumeLayout(False)
        Me.mnuNoun.PerformLayout()
        Me.tbcAdjective.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.mnuAdjective.ResumeLayout(False)
        Me.mnuAdjective.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
