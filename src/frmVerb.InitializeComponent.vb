Partial Public Class frmVerb
    Inherits System.Windows.Forms.Form

    'メモリにコントロールの定義を割り当てる
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboVerbList = New System.Windows.Forms.ComboBox
        Me.tbcLarge = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label65 = New system.windows.forms.Label
        Me.Label66 = New system.windows.forms.Label
        Me.lblWD89 = New system.windows.forms.Label
        Me.lblWD88 = New system.windows.forms.Label
        Me.lblWD87 = New system.windows.forms.Label
        Me.lblWD86 = New system.windows.forms.Label
        Me.lblWD85 = New system.windows.forms.Label
        Me.lblWD84 = New system.windows.forms.Label
        Me.lblWD83 = New system.windows.forms.Label
        Me.lblWD82 = New system.windows.forms.Label
        Me.lblWD81 = New system.windows.forms.Label
        Me.lblWD80 = New system.windows.forms.Label
        Me.lblWD79 = New system.windows.forms.Label
        Me.lblWD78 = New system.windows.forms.Label
        Me.lblWD77 = New system.windows.forms.Label
        Me.lblWD76 = New system.windows.forms.Label
        Me.lblWD75 = New system.windows.forms.Label
        Me.lblWD74 = New system.windows.forms.Label
        Me.lblWD73 = New system.windows.forms.Label
        Me.lblWD72 = New system.windows.forms.Label
        Me.Label93 = New system.windows.forms.Label
        Me.Label94 = New system.windows.forms.Label
        Me.lblWD71 = New system.windows.forms.Label
        Me.lblWD70 = New system.windows.forms.Label
        Me.lblWD69 = New system.windows.forms.Label
        Me.lblWD68 = New system.windows.forms.Label
        Me.lblWD67 = New system.windows.forms.Label
        Me.lblWD66 = New system.windows.forms.Label
        Me.Label103 = New system.windows.forms.Label
        Me.Label104 = New system.windows.forms.Label
        Me.Label105 = New system.windows.forms.Label
        Me.Label106 = New system.windows.forms.Label
        Me.Label107 = New system.windows.forms.Label
        Me.Label108 = New system.windows.forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label97 = New system.windows.forms.Label
        Me.Label98 = New system.windows.forms.Label
        Me.lblWD113 = New system.windows.forms.Label
        Me.lblWD112 = New system.windows.forms.Label
        Me.lblWD111 = New system.windows.forms.Label
        Me.lblWD110 = New system.windows.forms.Label
        Me.lblWD109 = New system.windows.forms.Label
        Me.lblWD108 = New system.windows.forms.Label
        Me.lblWD107 = New system.windows.forms.Label
        Me.lblWD106 = New system.windows.forms.Label
        Me.lblWD105 = New system.windows.forms.Label
        Me.lblWD104 = New system.windows.forms.Label
        Me.lblWD103 = New system.windows.forms.Label
        Me.lblWD102 = New system.windows.forms.Label
        Me.lblWD101 = New system.windows.forms.Label
        Me.lblWD100 = New system.windows.forms.Label
        Me.lblWD99 = New system.windows.forms.Label
        Me.lblWD98 = New system.windows.forms.Label
        Me.lblWD97 = New system.windows.forms.Label
        Me.lblWD96 = New system.windows.forms.Label
        Me.Label77 = New system.windows.forms.Label
        Me.Label78 = New system.windows.forms.Label
        Me.lblWD95 = New system.windows.forms.Label
        Me.lblWD94 = New system.windows.forms.Label
        Me.lblWD93 = New system.windows.forms.Label
        Me.lblWD92 = New system.windows.forms.Label
        Me.lblWD91 = New system.windows.forms.Label
        Me.lblWD90 = New system.windows.forms.Label
        Me.Label71 = New system.windows.forms.Label
        Me.Label72 = New system.windows.forms.Label
        Me.Label73 = New system.windows.forms.Label
        Me.Label74 = New system.windows.forms.Label
        Me.Label75 = New system.windows.forms.Label
        Me.Label76 = New system.windows.forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lblWD125 = New system.windows.forms.Label
        Me.lblWD124 = New system.windows.forms.Label
        Me.lblWD123 = New system.windows.forms.Label
        Me.lblWD122 = New system.windows.forms.Label
        Me.lblWD121 = New system.windows.forms.Label
        Me.lblWD120 = New system.windows.forms.Label
        Me.Label173 = New system.windows.forms.Label
        Me.Label174 = New system.windows.forms.Label
        Me.lblWD119 = New system.windows.forms.Label
        Me.lblWD118 = New system.windows.forms.Label
        Me.lblWD117 = New system.windows.forms.Label
        Me.lblWD116 = New system.windows.forms.Label
        Me.lblWD115 = New system.windows.forms.Label
        Me.lblWD114 = New system.windows.forms.Label
        Me.Label181 = New system.windows.forms.Label
        Me.Label182 = New system.windows.forms.Label
        Me.Label183 = New system.windows.forms.Label
        Me.Label184 = New system.windows.forms.Label
        Me.Label186 = New system.windows.forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label46 = New system.windows.forms.Label
        Me.Label47 = New system.windows.forms.Label
        Me.lblWD47 = New system.windows.forms.Label
        Me.lblWD46 = New system.windows.forms.Label
        Me.lblWD45 = New system.windows.forms.Label
        Me.lblWD44 = New system.windows.forms.Label
        Me.lblWD43 = New system.windows.forms.Label
        Me.lblWD42 = New system.windows.forms.Label
        Me.lblWD41 = New system.windows.forms.Label
        Me.lblWD40 = New system.windows.forms.Label
        Me.lblWD39 = New system.windows.forms.Label
        Me.Label117 = New system.windows.forms.Label
        Me.Label118 = New system.windows.forms.Label
        Me.lblWD38 = New system.windows.forms.Label
        Me.lblWD37 = New system.windows.forms.Label
        Me.lblWD36 = New system.windows.forms.Label
        Me.Label125 = New system.windows.forms.Label
        Me.Label126 = New system.windows.forms.Label
        Me.Label127 = New system.windows.forms.Label
        Me.Label128 = New system.windows.forms.Label
        Me.Label129 = New system.windows.forms.Label
        Me.Label130 = New system.windows.forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label1 = New system.windows.forms.Label
        Me.Label48 = New system.windows.forms.Label
        Me.lblWD59 = New system.windows.forms.Label
        Me.lblWD58 = New system.windows.forms.Label
        Me.lblWD57 = New system.windows.forms.Label
        Me.lblWD56 = New system.windows.forms.Label
        Me.lblWD55 = New system.windows.forms.Label
        Me.lblWD54 = New system.windows.forms.Label
        Me.lblWD53 = New system.windows.forms.Label
        Me.lblWD52 = New system.windows.forms.Label
        Me.lblWD51 = New system.windows.forms.Label
        Me.Label121 = New system.windows.forms.Label
        Me.Label123 = New system.windows.forms.Label
        Me.lblWD50 = New system.windows.forms.Label
        Me.lblWD49 = New system.windows.forms.Label
        Me.lblWD48 = New system.windows.forms.Label
        Me.Label134 = New system.windows.forms.Label
        Me.Label135 = New system.windows.forms.Label
        Me.Label136 = New system.windows.forms.Label
        Me.Label137 = New system.windows.forms.Label
        Me.Label138 = New system.windows.forms.Label
        Me.Label139 = New system.windows.forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.lblWD65 = New system.windows.forms.Label
        Me.lblWD64 = New system.windows.forms.Label
        Me.lblWD63 = New system.windows.forms.Label
        Me.Label151 = New system.windows.forms.Label
        Me.Label152 = New system.windows.forms.Label
        Me.lblWD62 = New system.windows.forms.Label
        Me.lblWD61 = New system.windows.forms.Label
        Me.lblWD60 = New system.windows.forms.Label
        Me.Label156 = New system.windows.forms.Label
        Me.Label157 = New system.windows.forms.Label
        Me.Label158 = New system.windows.forms.Label
        Me.Label159 = New system.windows.forms.Label
        Me.Label161 = New system.windows.forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.lblWD179 = New system.windows.forms.Label
        Me.Label51 = New system.windows.forms.Label
        Me.Label54 = New system.windows.forms.Label
        Me.Label55 = New system.windows.forms.Label
        Me.Label59 = New system.windows.forms.Label
        Me.Label101 = New system.windows.forms.Label
        Me.Label102 = New system.windows.forms.Label
        Me.Label109 = New system.windows.forms.Label
        Me.lblWD196 = New system.windows.forms.Label
        Me.lblWD195 = New system.windows.forms.Label
        Me.lblWD194 = New system.windows.forms.Label
        Me.lblWD193 = New system.windows.forms.Label
        Me.lblWD192 = New system.windows.forms.Label
        Me.lblWD191 = New system.windows.forms.Label
        Me.lblWD190 = New system.windows.forms.Label
        Me.lblWD189 = New system.windows.forms.Label
        Me.lblWD188 = New system.windows.forms.Label
        Me.lblWD187 = New system.windows.forms.Label
        Me.lblWD186 = New system.windows.forms.Label
        Me.lblWD185 = New system.windows.forms.Label
        Me.Label87 = New system.windows.forms.Label
        Me.lblWD184 = New system.windows.forms.Label
        Me.lblWD183 = New system.windows.forms.Label
        Me.lblWD182 = New system.windows.forms.Label
        Me.lblWD181 = New system.windows.forms.Label
        Me.lblWD180 = New system.windows.forms.Label
        Me.Label96 = New system.windows.forms.Label
        Me.Label99 = New system.windows.forms.Label
        Me.Label100 = New system.windows.forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label49 = New system.windows.forms.Label
        Me.Label50 = New system.windows.forms.Label
        Me.Label61 = New system.windows.forms.Label
        Me.Label63 = New system.windows.forms.Label
        Me.Label64 = New system.windows.forms.Label
        Me.Label67 = New system.windows.forms.Label
        Me.Label68 = New system.windows.forms.Label
        Me.lblWD178 = New system.windows.forms.Label
        Me.lblWD177 = New system.windows.forms.Label
        Me.lblWD176 = New system.windows.forms.Label
        Me.lblWD175 = New system.windows.forms.Label
        Me.lblWD174 = New system.windows.forms.Label
        Me.lblWD173 = New system.windows.forms.Label
        Me.lblWD172 = New system.windows.forms.Label
        Me.lblWD171 = New system.windows.forms.Label
        Me.lblWD170 = New system.windows.forms.Label
        Me.lblWD169 = New system.windows.forms.Label
        Me.lblWD168 = New system.windows.forms.Label
        Me.lblWD167 = New system.windows.forms.Label
        Me.Label90 = New system.windows.forms.Label
        Me.lblWD166 = New system.windows.forms.Label
        Me.lblWD165 = New system.windows.forms.Label
        Me.lblWD164 = New system.windows.forms.Label
        Me.lblWD163 = New system.windows.forms.Label
        Me.lblWD162 = New system.windows.forms.Label
        Me.lblWD161 = New system.windows.forms.Label
        Me.Label113 = New system.windows.forms.Label
        Me.Label114 = New system.windows.forms.Label
        Me.Label115 = New system.windows.forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label116 = New system.windows.forms.Label
        Me.Label119 = New system.windows.forms.Label
        Me.Label120 = New system.windows.forms.Label
        Me.Label122 = New system.windows.forms.Label
        Me.Label124 = New system.windows.forms.Label
        Me.Label131 = New system.windows.forms.Label
        Me.Label132 = New system.windows.forms.Label
        Me.lblWD214 = New system.windows.forms.Label
        Me.lblWD213 = New system.windows.forms.Label
        Me.lblWD212 = New system.windows.forms.Label
        Me.lblWD211 = New system.windows.forms.Label
        Me.lblWD210 = New system.windows.forms.Label
        Me.lblWD209 = New system.windows.forms.Label
        Me.lblWD208 = New system.windows.forms.Label
        Me.lblWD207 = New system.windows.forms.Label
        Me.lblWD206 = New system.windows.forms.Label
        Me.lblWD205 = New system.windows.forms.Label
        Me.lblWD204 = New system.windows.forms.Label
        Me.lblWD203 = New system.windows.forms.Label
        Me.Label153 = New system.windows.forms.Label
        Me.lblWD202 = New system.windows.forms.Label
        Me.lblWD201 = New system.windows.forms.Label
        Me.lblWD200 = New system.windows.forms.Label
        Me.lblWD199 = New system.windows.forms.Label
        Me.lblWD198 = New system.windows.forms.Label
        Me.lblWD197 = New system.windows.forms.Label
        Me.Label165 = New system.windows.forms.Label
        Me.Label166 = New system.windows.forms.Label
        Me.Label167 = New system.windows.forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label69 = New system.windows.forms.Label
        Me.Label70 = New system.windows.forms.Label
        Me.lblWD139 = New system.windows.forms.Label
        Me.lblWD138 = New system.windows.forms.Label
        Me.lblWD137 = New system.windows.forms.Label
        Me.lblWD136 = New system.windows.forms.Label
        Me.lblWD135 = New system.windows.forms.Label
        Me.lblWD134 = New system.windows.forms.Label
        Me.lblWD133 = New system.windows.forms.Label
        Me.lblWD132 = New system.windows.forms.Label
        Me.lblWD131 = New system.windows.forms.Label
        Me.lblWD130 = New system.windows.forms.Label
        Me.Label141 = New system.windows.forms.Label
        Me.Label142 = New system.windows.forms.Label
        Me.lblWD129 = New system.windows.forms.Label
        Me.lblWD128 = New system.windows.forms.Label
        Me.lblWD127 = New system.windows.forms.Label
        Me.lblWD126 = New system.windows.forms.Label
        Me.Label149 = New system.windows.forms.Label
        Me.Label150 = New system.windows.forms.Label
        Me.Label154 = New system.windows.forms.Label
        Me.Label155 = New system.windows.forms.Label
        Me.Label160 = New system.windows.forms.Label
        Me.Label162 = New system.windows.forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label79 = New system.windows.forms.Label
        Me.Label81 = New system.windows.forms.Label
        Me.lblWD153 = New system.windows.forms.Label
        Me.lblWD152 = New system.windows.forms.Label
        Me.lblWD151 = New system.windows.forms.Label
        Me.lblWD150 = New system.windows.forms.Label
        Me.lblWD149 = New system.windows.forms.Label
        Me.lblWD148 = New system.windows.forms.Label
        Me.lblWD147 = New system.windows.forms.Label
        Me.lblWD146 = New system.windows.forms.Label
        Me.lblWD145 = New system.windows.forms.Label
        Me.lblWD144 = New system.windows.forms.Label
        Me.Label190 = New system.windows.forms.Label
        Me.Label191 = New system.windows.forms.Label
        Me.lblWD143 = New system.windows.forms.Label
        Me.lblWD142 = New system.windows.forms.Label
        Me.lblWD141 = New system.windows.forms.Label
        Me.lblWD140 = New system.windows.forms.Label
        Me.Label199 = New system.windows.forms.Label
        Me.Label200 = New system.windows.forms.Label
        Me.Label211 = New system.windows.forms.Label
        Me.Label212 = New system.windows.forms.Label
        Me.Label213 = New system.windows.forms.Label
        Me.Label214 = New system.windows.forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.lblWD160 = New system.windows.forms.Label
        Me.lblWD159 = New system.windows.forms.Label
        Me.lblWD158 = New system.windows.forms.Label
        Me.Label217 = New system.windows.forms.Label
        Me.Label218 = New system.windows.forms.Label
        Me.lblWD157 = New system.windows.forms.Label
        Me.lblWD156 = New system.windows.forms.Label
        Me.lblWD155 = New system.windows.forms.Label
        Me.lblWD154 = New system.windows.forms.Label
        Me.Label224 = New system.windows.forms.Label
        Me.Label225 = New system.windows.forms.Label
        Me.Label226 = New system.windows.forms.Label
        Me.Label227 = New system.windows.forms.Label
        Me.Label229 = New system.windows.forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Label168 = New system.windows.forms.Label
        Me.Label169 = New system.windows.forms.Label
        Me.Label170 = New system.windows.forms.Label
        Me.Label171 = New system.windows.forms.Label
        Me.Label172 = New system.windows.forms.Label
        Me.Label175 = New system.windows.forms.Label
        Me.Label176 = New system.windows.forms.Label
        Me.lblWD250 = New system.windows.forms.Label
        Me.lblWD249 = New system.windows.forms.Label
        Me.lblWD248 = New system.windows.forms.Label
        Me.lblWD247 = New system.windows.forms.Label
        Me.lblWD246 = New system.windows.forms.Label
        Me.lblWD245 = New system.windows.forms.Label
        Me.lblWD244 = New system.windows.forms.Label
        Me.lblWD243 = New system.windows.forms.Label
        Me.lblWD242 = New system.windows.forms.Label
        Me.lblWD241 = New system.windows.forms.Label
        Me.lblWD240 = New system.windows.forms.Label
        Me.lblWD239 = New system.windows.forms.Label
        Me.Label194 = New system.windows.forms.Label
        Me.lblWD238 = New system.windows.forms.Label
        Me.lblWD237 = New system.windows.forms.Label
        Me.lblWD236 = New system.windows.forms.Label
        Me.lblWD235 = New system.windows.forms.Label
        Me.lblWD234 = New system.windows.forms.Label
        Me.lblWD233 = New system.windows.forms.Label
        Me.Label201 = New system.windows.forms.Label
        Me.Label202 = New system.windows.forms.Label
        Me.Label203 = New system.windows.forms.Label
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label204 = New system.windows.forms.Label
        Me.Label205 = New system.windows.forms.Label
        Me.Label206 = New system.windows.forms.Label
        Me.Label207 = New system.windows.forms.Label
        Me.Label208 = New system.windows.forms.Label
        Me.Label209 = New system.windows.forms.Label
        Me.Label210 = New system.windows.forms.Label
        Me.lblWD232 = New system.windows.forms.Label
        Me.lblWD231 = New system.windows.forms.Label
        Me.lblWD230 = New system.windows.forms.Label
        Me.lblWD229 = New system.windows.forms.Label
        Me.lblWD228 = New system.windows.forms.Label
        Me.lblWD227 = New system.windows.forms.Label
        Me.lblWD226 = New system.windows.forms.Label
        Me.lblWD225 = New system.windows.forms.Label
        Me.lblWD224 = New system.windows.forms.Label
        Me.lblWD223 = New system.windows.forms.Label
        Me.lblWD222 = New system.windows.forms.Label
        Me.lblWD221 = New system.windows.forms.Label
        Me.Label223 = New system.windows.forms.Label
        Me.lblWD220 = New system.windows.forms.Label
        Me.lblWD219 = New system.windows.forms.Label
        Me.lblWD218 = New system.windows.forms.Label
        Me.lblWD217 = New system.windows.forms.Label
        Me.lblWD216 = New system.windows.forms.Label
        Me.lblWD215 = New system.windows.forms.Label
        Me.Label230 = New system.windows.forms.Label
        Me.Label231 = New system.windows.forms.Label
        Me.Label232 = New system.windows.forms.Label
        Me.lblWord2 = New system.windows.forms.Label
        Me.lblWord3 = New system.windows.forms.Label
        Me.lblWord4 = New system.windows.forms.Label
        Me.lblMeaning = New system.windows.forms.Label
        Me.lblWord1M = New system.windows.forms.Label
        Me.lblWord2M = New system.windows.forms.Label
        Me.lblWord3M = New system.windows.forms.Label
        Me.lblWord4M = New system.windows.forms.Label
        Me.lblVariation = New system.windows.forms.Label
        Me.tbcSmall = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.lblWD5 = New system.windows.forms.Label
        Me.lblWD4 = New system.windows.forms.Label
        Me.lblWD3 = New system.windows.forms.Label
        Me.lblWD2 = New system.windows.forms.Label
        Me.lblWD1 = New system.windows.forms.Label
        Me.lblWD0 = New system.windows.forms.Label
        Me.Label7 = New system.windows.forms.Label
        Me.Label6 = New system.windows.forms.Label
        Me.Label5 = New system.windows.forms.Label
        Me.Label4 = New system.windows.forms.Label
        Me.Label3 = New system.windows.forms.Label
        Me.Label2 = New system.windows.forms.Label
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label24 = New system.windows.forms.Label
        Me.Label23 = New system.windows.forms.Label
        Me.lblWD13 = New system.windows.forms.Label
        Me.lblWD12 = New system.windows.forms.Label
        Me.lblWD7 = New system.windows.forms.Label
        Me.lblWD6 = New system.windows.forms.Label
        Me.Label27 = New system.windows.forms.Label
        Me.Label28 = New system.windows.forms.Label
        Me.Label20 = New system.windows.forms.Label
        Me.Label21 = New system.windows.forms.Label
        Me.Label22 = New system.windows.forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.lblWD15 = New system.windows.forms.Label
        Me.lblWD11 = New system.windows.forms.Label
        Me.lblWD9 = New system.windows.forms.Label
        Me.Label38 = New system.windows.forms.Label
        Me.Label32 = New system.windows.forms.Label
        Me.Label25 = New system.windows.forms.Label
        Me.Label26 = New system.windows.forms.Label
        Me.lblWD16 = New system.windows.forms.Label
        Me.lblWD14 = New system.windows.forms.Label
        Me.lblWD10 = New system.windows.forms.Label
        Me.lblWD8 = New system.windows.forms.Label
        Me.Label33 = New system.windows.forms.Label
        Me.Label34 = New system.windows.forms.Label
        Me.Label35 = New system.windows.forms.Label
        Me.Label36 = New system.windows.forms.Label
        Me.Label37 = New system.windows.forms.Label
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.lblWD35 = New system.windows.forms.Label
        Me.lblWD34 = New system.windows.forms.Label
        Me.lblWD33 = New system.windows.forms.Label
        Me.lblWD32 = New system.windows.forms.Label
        Me.lblWD28 = New system.windows.forms.Label
        Me.lblWD27 = New system.windows.forms.Label
        Me.lblWD17 = New system.windows.forms.Label
        Me.Label43 = New system.windows.forms.Label
        Me.Label44 = New system.windows.forms.Label
        Me.Label42 = New system.windows.forms.Label
        Me.Label41 = New system.windows.forms.Label
        Me.Label40 = New system.windows.forms.Label
        Me.Label39 = New system.windows.forms.Label
        Me.Label31 = New system.windows.forms.Label
        Me.Label29 = New system.windows.forms.Label
        Me.Label30 = New system.windows.forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.lblWD23 = New system.windows.forms.Label
        Me.lblWD31 = New system.windows.forms.Label
        Me.lblWD26 = New system.windows.forms.Label
        Me.lblWD20 = New system.windows.forms.Label
        Me.lblWD22 = New system.windows.forms.Label
        Me.lblWD30 = New system.windows.forms.Label
        Me.lblWD25 = New system.windows.forms.Label
        Me.lblWD19 = New system.windows.forms.Label
        Me.Label45 = New system.windows.forms.Label
        Me.Label62 = New system.windows.forms.Label
        Me.lblWD21 = New system.windows.forms.Label
        Me.lblWD29 = New system.windows.forms.Label
        Me.lblWD24 = New system.windows.forms.Label
        Me.lblWD18 = New system.windows.forms.Label
        Me.Label52 = New system.windows.forms.Label
        Me.Label53 = New system.windows.forms.Label
        Me.Label56 = New system.windows.forms.Label
        Me.Label57 = New system.windows.forms.Label
        Me.Label58 = New system.windows.forms.Label
        Me.Label60 = New system.windows.forms.Label
        Me.mnuStrip = New System.Windows.Forms.MenuStrip
        Me.mnuVariFilter = New System.Windows.Forms.ToolStripMenuItem
        Me.No1MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No2MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No3MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No3bMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.No4MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IregularMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImperfectMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ReleaseMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnLast = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnFirst = New System.Windows.Forms.Button
        Me.lblDep = New system.windows.forms.Label
        Me.Label8 = New system.windows.forms.Label
        Me.Label9 = New system.windows.forms.Label
        Me.Label10 = New system.windows.forms.Label
        Me.Label11 = New system.windows.forms.Label
        Me.Label12 = New system.windows.forms.Label
        Me.Label13 = New system.windows.forms.Label
        Me.Label14 = New system.windows.forms.Label
        Me.Label15 = New system.windows.forms.Label
        Me.Label16 = New system.windows.forms.Label
        Me.Label17 = New system.windows.forms.Label
        Me.Label18 = New system.windows.forms.Label
        Me.Label19 = New system.windows.forms.Label
        Me.pnlFoundation = New System.Windows.Forms.Panel
        Me.btnSentenseDisp = New System.Windows.Forms.Button
        Me.btnMainPanel = New System.Windows.Forms.Button
        Me.tbcLarge.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.tbcSmall.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.mnuStrip.SuspendLayout()
        Me.pnlFoundation.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboVerbList
        '
        Me.cboVerbList.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVerbList.FormattingEnabled = True
        Me.cboVerbList.Location = New System.Drawing.Point(192, 0)
        Me.cboVerbList.MaxDropDownItems = 12
        Me.cboVerbList.Name = "cboVerbList"
        Me.cboVerbList.Size = New System.Drawing.Size(162, 32)
        Me.cboVerbList.TabIndex = 0
        '
        'tbcLarge
        '
        Me.tbcLarge.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbcLarge.Controls.Add(Me.TabPage1)
        Me.tbcLarge.Controls.Add(Me.TabPage2)
        Me.tbcLarge.Controls.Add(Me.TabPage3)
        Me.tbcLarge.Controls.Add(Me.TabPage4)
        Me.tbcLarge.Controls.Add(Me.TabPage5)
        Me.tbcLarge.Controls.Add(Me.TabPage6)
        Me.tbcLarge.Controls.Add(Me.TabPage7)
        Me.tbcLarge.Controls.Add(Me.TabPage8)
        Me.tbcLarge.Controls.Add(Me.TabPage9)
        Me.tbcLarge.Controls.Add(Me.TabPage10)
        Me.tbcLarge.Controls.Add(Me.TabPage11)
        Me.tbcLarge.Controls.Add(Me.TabPage12)
        Me.tbcLarge.Controls.Add(Me.TabPage13)
        Me.tbcLarge.Controls.Add(Me.TabPage14)
        Me.tbcLarge.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbcLarge.ItemSize = New System.Drawing.Size(140, 25)
        Me.tbcLarge.Location = New System.Drawing.Point(115, 260)
        Me.tbcLarge.Multiline = True
        Me.tbcLarge.Name = "tbcLarge"
        Me.tbcLarge.SelectedIndex = 0
        Me.tbcLarge.Size = New System.Drawing.Size(812, 400)
        Me.tbcLarge.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.Label66)
        Me.TabPage1.Controls.Add(Me.lblWD89)
        Me.TabPage1.Controls.Add(Me.lblWD88)
        Me.TabPage1.Controls.Add(Me.lblWD87)
        Me.TabPage1.Controls.Add(Me.lblWD86)
        Me.TabPage1.Controls.Add(Me.lblWD85)
        Me.TabPage1.Controls.Add(Me.lblWD84)
        Me.TabPage1.Controls.Add(Me.lblWD83)
        Me.TabPage1.Controls.Add(Me.lblWD82)
        Me.TabPage1.Controls.Add(Me.lblWD81)
        Me.TabPage1.Controls.Add(Me.lblWD80)
        Me.TabPage1.Controls.Add(Me.lblWD79)
        Me.TabPage1.Controls.Add(Me.lblWD78)
        Me.TabPage1.Controls.Add(Me.lblWD77)
        Me.TabPage1.Controls.Add(Me.lblWD76)
        Me.TabPage1.Controls.Add(Me.lblWD75)
        Me.TabPage1.Controls.Add(Me.lblWD74)
        Me.TabPage1.Controls.Add(Me.lblWD73)
        Me.TabPage1.Controls.Add(Me.lblWD72)
        Me.TabPage1.Controls.Add(Me.Label93)
        Me.TabPage1.Controls.Add(Me.Label94)
        Me.TabPage1.Controls.Add(Me.lblWD71)
        Me.TabPage1.Controls.Add(Me.lblWD70)
        Me.TabPage1.Controls.Add(Me.lblWD69)
        Me.TabPage1.Controls.Add(Me.lblWD68)
        Me.TabPage1.Controls.Add(Me.lblWD67)
        Me.TabPage1.Controls.Add(Me.lblWD66)
        Me.TabPage1.Controls.Add(Me.Label103)
        Me.TabPage1.Controls.Add(Me.Label104)
        Me.TabPage1.Controls.Add(Me.Label105)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.Label108)
        Me.TabPage1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 85)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(804, 311)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "能・過去完了　　"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(623, 53)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 15)
        Me.Label65.TabIndex = 91
        Me.Label65.Text = "複数"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(451, 53)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(41, 15)
        Me.Label66.TabIndex = 90
        Me.Label66.Text = "単数"
        '
        'lblWD89
        '
        Me.lblWD89.AutoSize = True
        Me.lblWD89.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD89.Location = New System.Drawing.Point(616, 265)
        Me.lblWD89.Name = "lblWD89"
        Me.lblWD89.Size = New System.Drawing.Size(57, 22)
        Me.lblWD89.TabIndex = 89
        Me.lblWD89.Tag = "89"
        Me.lblWD89.Text = "Label"
        '
        'lblWD88
        '
        Me.lblWD88.AutoSize = True
        Me.lblWD88.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD88.Location = New System.Drawing.Point(616, 227)
        Me.lblWD88.Name = "lblWD88"
        Me.lblWD88.Size = New System.Drawing.Size(57, 22)
        Me.lblWD88.TabIndex = 88
        Me.lblWD88.Tag = "88"
        Me.lblWD88.Text = "Label"
        '
        'lblWD87
        '
        Me.lblWD87.AutoSize = True
        Me.lblWD87.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD87.Location = New System.Drawing.Point(616, 189)
        Me.lblWD87.Name = "lblWD87"
        Me.lblWD87.Size = New System.Drawing.Size(57, 22)
        Me.lblWD87.TabIndex = 87
        Me.lblWD87.Tag = "87"
        Me.lblWD87.Text = "Label"
        '
        'lblWD86
        '
        Me.lblWD86.AutoSize = True
        Me.lblWD86.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD86.Location = New System.Drawing.Point(616, 151)
        Me.lblWD86.Name = "lblWD86"
        Me.lblWD86.Size = New System.Drawing.Size(57, 22)
        Me.lblWD86.TabIndex = 86
        Me.lblWD86.Tag = "86"
        Me.lblWD86.Text = "Label"
        '
        'lblWD85
        '
        Me.lblWD85.AutoSize = True
        Me.lblWD85.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD85.Location = New System.Drawing.Point(616, 113)
        Me.lblWD85.Name = "lblWD85"
        Me.lblWD85.Size = New System.Drawing.Size(57, 22)
        Me.lblWD85.TabIndex = 85
        Me.lblWD85.Tag = "85"
        Me.lblWD85.Text = "Label"
        '
        'lblWD84
        '
        Me.lblWD84.AutoSize = True
        Me.lblWD84.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD84.Location = New System.Drawing.Point(616, 75)
        Me.lblWD84.Name = "lblWD84"
        Me.lblWD84.Size = New System.Drawing.Size(57, 22)
        Me.lblWD84.TabIndex = 84
        Me.lblWD84.Tag = "84"
        Me.lblWD84.Text = "Label"
        '
        'lblWD83
        '
        Me.lblWD83.AutoSize = True
        Me.lblWD83.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD83.Location = New System.Drawing.Point(445, 265)
        Me.lblWD83.Name = "lblWD83"
        Me.lblWD83.Size = New System.Drawing.Size(57, 22)
        Me.lblWD83.TabIndex = 83
        Me.lblWD83.Tag = "83"
        Me.lblWD83.Text = "Label"
        '
        'lblWD82
        '
        Me.lblWD82.AutoSize = True
        Me.lblWD82.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD82.Location = New System.Drawing.Point(445, 227)
        Me.lblWD82.Name = "lblWD82"
        Me.lblWD82.Size = New System.Drawing.Size(57, 22)
        Me.lblWD82.TabIndex = 82
        Me.lblWD82.Tag = "82"
        Me.lblWD82.Text = "Label"
        '
        'lblWD81
        '
        Me.lblWD81.AutoSize = True
        Me.lblWD81.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD81.Location = New System.Drawing.Point(445, 189)
        Me.lblWD81.Name = "lblWD81"
        Me.lblWD81.Size = New System.Drawing.Size(57, 22)
        Me.lblWD81.TabIndex = 81
        Me.lblWD81.Tag = "81"
        Me.lblWD81.Text = "Label"
        '
        'lblWD80
        '
        Me.lblWD80.AutoSize = True
        Me.lblWD80.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD80.Location = New System.Drawing.Point(445, 151)
        Me.lblWD80.Name = "lblWD80"
        Me.lblWD80.Size = New System.Drawing.Size(57, 22)
        Me.lblWD80.TabIndex = 80
        Me.lblWD80.Tag = "80"
        Me.lblWD80.Text = "Label"
        '
        'lblWD79
        '
        Me.lblWD79.AutoSize = True
        Me.lblWD79.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD79.Location = New System.Drawing.Point(445, 113)
        Me.lblWD79.Name = "lblWD79"
        Me.lblWD79.Size = New System.Drawing.Size(57, 22)
        Me.lblWD79.TabIndex = 79
        Me.lblWD79.Tag = "79"
        Me.lblWD79.Text = "Label"
        '
        'lblWD78
        '
        Me.lblWD78.AutoSize = True
        Me.lblWD78.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD78.Location = New System.Drawing.Point(445, 75)
        Me.lblWD78.Name = "lblWD78"
        Me.lblWD78.Size = New System.Drawing.Size(57, 22)
        Me.lblWD78.TabIndex = 78
        Me.lblWD78.Tag = "78"
        Me.lblWD78.Text = "Label"
        '
        'lblWD77
        '
        Me.lblWD77.AutoSize = True
        Me.lblWD77.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD77.Location = New System.Drawing.Point(225, 265)
        Me.lblWD77.Name = "lblWD77"
        Me.lblWD77.Size = New System.Drawing.Size(57, 22)
        Me.lblWD77.TabIndex = 77
        Me.lblWD77.Tag = "77"
        Me.lblWD77.Text = "Label"
        '
        'lblWD76
        '
        Me.lblWD76.AutoSize = True
        Me.lblWD76.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD76.Location = New System.Drawing.Point(225, 227)
        Me.lblWD76.Name = "lblWD76"
        Me.lblWD76.Size = New System.Drawing.Size(57, 22)
        Me.lblWD76.TabIndex = 76
        Me.lblWD76.Tag = "76"
        Me.lblWD76.Text = "Label"
        '
        'lblWD75
        '
        Me.lblWD75.AutoSize = True
        Me.lblWD75.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD75.Location = New System.Drawing.Point(225, 189)
        Me.lblWD75.Name = "lblWD75"
        Me.lblWD75.Size = New System.Drawing.Size(57, 22)
        Me.lblWD75.TabIndex = 75
        Me.lblWD75.Tag = "75"
        Me.lblWD75.Text = "Label"
        '
        'lblWD74
        '
        Me.lblWD74.AutoSize = True
        Me.lblWD74.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD74.Location = New System.Drawing.Point(225, 151)
        Me.lblWD74.Name = "lblWD74"
        Me.lblWD74.Size = New System.Drawing.Size(57, 22)
        Me.lblWD74.TabIndex = 74
        Me.lblWD74.Tag = "74"
        Me.lblWD74.Text = "Label"
        '
        'lblWD73
        '
        Me.lblWD73.AutoSize = True
        Me.lblWD73.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD73.Location = New System.Drawing.Point(225, 113)
        Me.lblWD73.Name = "lblWD73"
        Me.lblWD73.Size = New System.Drawing.Size(57, 22)
        Me.lblWD73.TabIndex = 73
        Me.lblWD73.Tag = "73"
        Me.lblWD73.Text = "Label"
        '
        'lblWD72
        '
        Me.lblWD72.AutoSize = True
        Me.lblWD72.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD72.Location = New System.Drawing.Point(225, 75)
        Me.lblWD72.Name = "lblWD72"
        Me.lblWD72.Size = New System.Drawing.Size(57, 22)
        Me.lblWD72.TabIndex = 72
        Me.lblWD72.Tag = "72"
        Me.lblWD72.Text = "Label"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(231, 53)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(41, 15)
        Me.Label93.TabIndex = 71
        Me.Label93.Text = "複数"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(58, 53)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(41, 15)
        Me.Label94.TabIndex = 70
        Me.Label94.Text = "単数"
        '
        'lblWD71
        '
        Me.lblWD71.AutoSize = True
        Me.lblWD71.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD71.Location = New System.Drawing.Point(54, 265)
        Me.lblWD71.Name = "lblWD71"
        Me.lblWD71.Size = New System.Drawing.Size(57, 22)
        Me.lblWD71.TabIndex = 69
        Me.lblWD71.Tag = "71"
        Me.lblWD71.Text = "Label"
        '
        'lblWD70
        '
        Me.lblWD70.AutoSize = True
        Me.lblWD70.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD70.Location = New System.Drawing.Point(54, 227)
        Me.lblWD70.Name = "lblWD70"
        Me.lblWD70.Size = New System.Drawing.Size(57, 22)
        Me.lblWD70.TabIndex = 68
        Me.lblWD70.Tag = "70"
        Me.lblWD70.Text = "Label"
        '
        'lblWD69
        '
        Me.lblWD69.AutoSize = True
        Me.lblWD69.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD69.Location = New System.Drawing.Point(54, 189)
        Me.lblWD69.Name = "lblWD69"
        Me.lblWD69.Size = New System.Drawing.Size(57, 22)
        Me.lblWD69.TabIndex = 67
        Me.lblWD69.Tag = "69"
        Me.lblWD69.Text = "Label"
        '
        'lblWD68
        '
        Me.lblWD68.AutoSize = True
        Me.lblWD68.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD68.Location = New System.Drawing.Point(54, 151)
        Me.lblWD68.Name = "lblWD68"
        Me.lblWD68.Size = New System.Drawing.Size(57, 22)
        Me.lblWD68.TabIndex = 66
        Me.lblWD68.Tag = "68"
        Me.lblWD68.Text = "Label"
        '
        'lblWD67
        '
        Me.lblWD67.AutoSize = True
        Me.lblWD67.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD67.Location = New System.Drawing.Point(54, 113)
        Me.lblWD67.Name = "lblWD67"
        Me.lblWD67.Size = New System.Drawing.Size(57, 22)
        Me.lblWD67.TabIndex = 65
        Me.lblWD67.Tag = "67"
        Me.lblWD67.Text = "Label"
        '
        'lblWD66
        '
        Me.lblWD66.AutoSize = True
        Me.lblWD66.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD66.Location = New System.Drawing.Point(54, 75)
        Me.lblWD66.Name = "lblWD66"
        Me.lblWD66.Size = New System.Drawing.Size(57, 22)
        Me.lblWD66.TabIndex = 64
        Me.lblWD66.Tag = "66"
        Me.lblWD66.Text = "Label"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(6, 217)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(50, 15)
        Me.Label103.TabIndex = 63
        Me.Label103.Text = "3人称"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(6, 142)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(50, 15)
        Me.Label104.TabIndex = 62
        Me.Label104.Text = "2人称"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(6, 67)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(50, 15)
        Me.Label105.TabIndex = 61
        Me.Label105.Text = "1人称"
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Location = New System.Drawing.Point(1, 38)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(804, 1)
        Me.Label106.TabIndex = 60
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(558, 10)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(58, 15)
        Me.Label107.TabIndex = 59
        Me.Label107.Text = "接続法"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(162, 10)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(58, 15)
        Me.Label108.TabIndex = 58
        Me.Label108.Text = "直説法"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label97)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.lblWD113)
        Me.TabPage2.Controls.Add(Me.lblWD112)
        Me.TabPage2.Controls.Add(Me.lblWD111)
        Me.TabPage2.Controls.Add(Me.lblWD110)
        Me.TabPage2.Controls.Add(Me.lblWD109)
        Me.TabPage2.Controls.Add(Me.lblWD108)
        Me.TabPage2.Controls.Add(Me.lblWD107)
        Me.TabPage2.Controls.Add(Me.lblWD106)
        Me.TabPage2.Controls.Add(Me.lblWD105)
        Me.TabPage2.Controls.Add(Me.lblWD104)
        Me.TabPage2.Controls.Add(Me.lblWD103)
        Me.TabPage2.Controls.Add(Me.lblWD102)
        Me.TabPage2.Controls.Add(Me.lblWD101)
        Me.TabPage2.Controls.Add(Me.lblWD100)
        Me.TabPage2.Controls.Add(Me.lblWD99)
        Me.TabPage2.Controls.Add(Me.lblWD98)
        Me.TabPage2.Controls.Add(Me.lblWD97)
        Me.TabPage2.Controls.Add(Me.lblWD96)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.lblWD95)
        Me.TabPage2.Controls.Add(Me.lblWD94)
        Me.TabPage2.Controls.Add(Me.lblWD93)
        Me.TabPage2.Controls.Add(Me.lblWD92)
        Me.TabPage2.Controls.Add(Me.lblWD91)
        Me.TabPage2.Controls.Add(Me.lblWD90)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Location = New System.Drawing.Point(4, 85)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(804, 311)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "能・完了　　"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(623, 53)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(41, 15)
        Me.Label97.TabIndex = 57
        Me.Label97.Text = "複数"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(451, 53)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(41, 15)
        Me.Label98.TabIndex = 56
        Me.Label98.Text = "単数"
        '
        'lblWD113
        '
        Me.lblWD113.AutoSize = True
        Me.lblWD113.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD113.Location = New System.Drawing.Point(616, 265)
        Me.lblWD113.Name = "lblWD113"
        Me.lblWD113.Size = New System.Drawing.Size(57, 22)
        Me.lblWD113.TabIndex = 55
        Me.lblWD113.Tag = "113"
        Me.lblWD113.Text = "Label"
        '
        'lblWD112
        '
        Me.lblWD112.AutoSize = True
        Me.lblWD112.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD112.Location = New System.Drawing.Point(616, 227)
        Me.lblWD112.Name = "lblWD112"
        Me.lblWD112.Size = New System.Drawing.Size(57, 22)
        Me.lblWD112.TabIndex = 54
        Me.lblWD112.Tag = "112"
        Me.lblWD112.Text = "Label"
        '
        'lblWD111
        '
        Me.lblWD111.AutoSize = True
        Me.lblWD111.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD111.Location = New System.Drawing.Point(616, 189)
        Me.lblWD111.Name = "lblWD111"
        Me.lblWD111.Size = New System.Drawing.Size(57, 22)
        Me.lblWD111.TabIndex = 53
        Me.lblWD111.Tag = "111"
        Me.lblWD111.Text = "Label"
        '
        'lblWD110
        '
        Me.lblWD110.AutoSize = True
        Me.lblWD110.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD110.Location = New System.Drawing.Point(616, 151)
        Me.lblWD110.Name = "lblWD110"
        Me.lblWD110.Size = New System.Drawing.Size(57, 22)
        Me.lblWD110.TabIndex = 52
        Me.lblWD110.Tag = "110"
        Me.lblWD110.Text = "Label"
        '
        'lblWD109
        '
        Me.lblWD109.AutoSize = True
        Me.lblWD109.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD109.Location = New System.Drawing.Point(616, 113)
        Me.lblWD109.Name = "lblWD109"
        Me.lblWD109.Size = New System.Drawing.Size(57, 22)
        Me.lblWD109.TabIndex = 51
        Me.lblWD109.Tag = "109"
        Me.lblWD109.Text = "Label"
        '
        'lblWD108
        '
        Me.lblWD108.AutoSize = True
        Me.lblWD108.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD108.Location = New System.Drawing.Point(616, 75)
        Me.lblWD108.Name = "lblWD108"
        Me.lblWD108.Size = New System.Drawing.Size(57, 22)
        Me.lblWD108.TabIndex = 50
        Me.lblWD108.Tag = "108"
        Me.lblWD108.Text = "Label"
        '
        'lblWD107
        '
        Me.lblWD107.AutoSize = True
        Me.lblWD107.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD107.Location = New System.Drawing.Point(445, 265)
        Me.lblWD107.Name = "lblWD107"
        Me.lblWD107.Size = New System.Drawing.Size(57, 22)
        Me.lblWD107.TabIndex = 49
        Me.lblWD107.Tag = "107"
        Me.lblWD107.Text = "Label"
        '
        'lblWD106
        '
        Me.lblWD106.AutoSize = True
        Me.lblWD106.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD106.Location = New System.Drawing.Point(445, 227)
        Me.lblWD106.Name = "lblWD106"
        Me.lblWD106.Size = New System.Drawing.Size(57, 22)
        Me.lblWD106.TabIndex = 48
        Me.lblWD106.Tag = "106"
        Me.lblWD106.Text = "Label"
        '
        'lblWD105
        '
        Me.lblWD105.AutoSize = True
        Me.lblWD105.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD105.Location = New System.Drawing.Point(445, 189)
        Me.lblWD105.Name = "lblWD105"
        Me.lblWD105.Size = New System.Drawing.Size(57, 22)
        Me.lblWD105.TabIndex = 47
        Me.lblWD105.Tag = "105"
        Me.lblWD105.Text = "Label"
        '
        'lblWD104
        '
        Me.lblWD104.AutoSize = True
        Me.lblWD104.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD104.Location = New System.Drawing.Point(445, 151)
        Me.lblWD104.Name = "lblWD104"
        Me.lblWD104.Size = New System.Drawing.Size(57, 22)
        Me.lblWD104.TabIndex = 46
        Me.lblWD104.Tag = "104"
        Me.lblWD104.Text = "Label"
        '
        'lblWD103
        '
        Me.lblWD103.AutoSize = True
        Me.lblWD103.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWD103.Location = New System.Drawing.Point(445, 113)
        Me.lblWD103.Name = "lblWD103"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
