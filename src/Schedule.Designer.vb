<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schedule
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown57 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown58 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown59 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown60 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown61 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown62 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown63 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NumericUpDown64 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown65 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown66 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown67 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown68 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown69 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown70 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown37 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown38 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown39 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown48 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown49 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NumericUpDown50 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown51 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown52 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown53 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown54 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown55 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown56 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown71 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown72 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown73 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown74 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown75 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown76 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown77 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NumericUpDown78 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown79 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown80 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown81 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown82 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown83 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown84 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NumericUpDown85 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown86 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown87 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown88 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown89 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown90 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown91 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown92 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown93 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown94 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown95 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown96 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown97 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown98 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NumericUpDown99 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown100 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown101 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown102 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown103 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown104 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown105 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NumericUpDown106 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown107 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown108 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown109 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown110 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown111 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown112 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.NumericUpDown113 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown114 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown115 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown116 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown117 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown118 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown119 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.NumericUpDown120 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown121 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown122 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown123 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown124 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown125 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown126 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NumericUpDown127 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown128 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown129 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown130 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown131 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown132 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown133 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.NumericUpDown134 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown135 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown136 = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NumericUpDown137 = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NumericUpDown138 = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.NumericUpDown139 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown140 = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown141 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown142 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown143 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown144 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown145 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown146 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown147 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.NumericUpDown148 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown149 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown150 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown151 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown152 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown153 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown154 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.NumericUpDown155 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown156 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown157 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown158 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown159 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown160 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown161 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NumericUpDown162 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown163 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown164 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown165 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown166 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown167 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown168 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NumericUpDown169 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown170 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown171 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown172 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown173 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown174 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown175 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.NumericUpDown176 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown177 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown178 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown179 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown180 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown181 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown182 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.NumericUpDown183 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown184 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown185 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown186 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown187 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown188 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown189 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.NumericUpDown190 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown191 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown192 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown193 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown194 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown195 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown196 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.NumericUpDown197 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown198 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown199 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown200 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown201 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown202 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown203 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.NumericUpDown204 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown205 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown206 = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.NumericUpDown207 = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.NumericUpDown208 = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.NumericUpDown209 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown210 = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown211 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown212 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown213 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown214 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown215 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown216 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown217 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.NumericUpDown218 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown219 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown220 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown221 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown222 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown223 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown224 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.NumericUpDown225 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown226 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown227 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown228 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown229 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown230 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown231 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.NumericUpDown232 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown233 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown234 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown235 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown236 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown237 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown238 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.NumericUpDown239 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown240 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown241 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown242 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown243 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown244 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown245 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NumericUpDown246 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown247 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown248 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown249 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown250 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown251 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown252 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.NumericUpDown253 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown254 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown255 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown256 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown257 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown258 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown259 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.NumericUpDown260 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown261 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown262 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown263 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown264 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown265 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown266 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.NumericUpDown267 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown268 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown269 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown270 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown271 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown272 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown273 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.NumericUpDown274 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown275 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown276 = New System.Windows.Forms.NumericUpDown()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.NumericUpDown277 = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NumericUpDown278 = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.NumericUpDown279 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown280 = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown281 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown282 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown283 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown284 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown285 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown286 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown287 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.NumericUpDown288 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown289 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown290 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown291 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown292 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown293 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown294 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.NumericUpDown295 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown296 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown297 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown298 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown299 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown300 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown301 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NumericUpDown302 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown303 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown304 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown305 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown306 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown307 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown308 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.NumericUpDown309 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown310 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown311 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown312 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown313 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown314 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown315 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.NumericUpDown316 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown317 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown318 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown319 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown320 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown321 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown322 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.NumericUpDown323 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown324 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown325 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown326 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown327 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown328 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown329 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NumericUpDown330 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown331 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown332 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown333 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown334 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown335 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown336 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.NumericUpDown337 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown338 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown339 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown340 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown341 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown342 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown343 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.NumericUpDown344 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown345 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown346 = New System.Windows.Forms.NumericUpDown()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.NumericUpDown347 = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.NumericUpDown348 = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.NumericUpDown349 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown350 = New System.Windows.Forms.NumericUpDown()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown351 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown352 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown353 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown354 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown355 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown356 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown357 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.NumericUpDown358 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown359 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown360 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown361 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown362 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown363 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown364 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.NumericUpDown365 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown366 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown367 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown368 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown369 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown370 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown371 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.NumericUpDown372 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown373 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown374 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown375 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown376 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown377 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown378 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.NumericUpDown379 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown380 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown381 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown382 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown383 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown384 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown385 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.NumericUpDown386 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown387 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown388 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown389 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown390 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown391 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown392 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.NumericUpDown393 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown394 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown395 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown396 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown397 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown398 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown399 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.NumericUpDown400 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown401 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown402 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown403 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown404 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown405 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown406 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.NumericUpDown407 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown408 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown409 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown410 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown411 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown412 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown413 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox91 = New System.Windows.Forms.CheckBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.NumericUpDown414 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown415 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown416 = New System.Windows.Forms.NumericUpDown()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.NumericUpDown417 = New System.Windows.Forms.NumericUpDown()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.NumericUpDown418 = New System.Windows.Forms.NumericUpDown()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.NumericUpDown419 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown420 = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.CheckBox92 = New System.Windows.Forms.CheckBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown421 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown422 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown423 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown424 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown425 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown426 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown427 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox93 = New System.Windows.Forms.CheckBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.NumericUpDown428 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown429 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown430 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown431 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown432 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown433 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown434 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox94 = New System.Windows.Forms.CheckBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.NumericUpDown435 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown436 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown437 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown438 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown439 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown440 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown441 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox95 = New System.Windows.Forms.CheckBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.NumericUpDown442 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown443 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown444 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown445 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown446 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown447 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown448 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox96 = New System.Windows.Forms.CheckBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.NumericUpDown449 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown450 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown451 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown452 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown453 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown454 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown455 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox97 = New System.Windows.Forms.CheckBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.NumericUpDown456 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown457 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown458 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown459 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown460 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown461 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown462 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox98 = New System.Windows.Forms.CheckBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.NumericUpDown463 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown464 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown465 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown466 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown467 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown468 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown469 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.NumericUpDown470 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown471 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown472 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown473 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown474 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown475 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown476 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.NumericUpDown477 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown478 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown479 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown480 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown481 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown482 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown483 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.NumericUpDown484 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown485 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown486 = New System.Windows.Forms.NumericUpDown()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.NumericUpDown487 = New System.Windows.Forms.NumericUpDown()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.NumericUpDown488 = New System.Windows.Forms.NumericUpDown()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.NumericUpDown489 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown490 = New System.Windows.Forms.NumericUpDown()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.GroupBox7.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown57 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown58 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown59 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown60 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown61 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown62 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown63 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown64 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown65 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown67 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown68 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown69 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown70 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown34 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown35 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown36 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown37 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown38 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown39 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown40 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown41 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown42 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown43 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown44 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown45 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown46 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown47 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown48 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown49 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown50 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown51 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown52 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown53 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown54 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown55 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown56 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown71 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown72 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown73 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown74 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown75 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown76 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown77 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown78 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown79 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown80 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown81 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown82 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown83 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown84 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown85 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown86 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown87 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown88 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown89 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown90 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown91 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown92 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown93 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown94 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown95 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown96 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown97 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown98 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown99 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown100 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown101 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown102 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown103 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown104 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown105 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown106 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown107 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown108 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown109 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown110 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown111 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown112 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown113 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown114 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown115 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown116 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown117 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown118 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown119 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown120 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown121 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown122 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown123 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown124 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown125 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown126 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown127 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown128 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown129 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown130 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown131 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown132 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown133 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown134 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown135 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown136 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown137 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown138 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown139 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown140 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown141 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown142 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown143 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown144 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown145 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown146 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown147 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown148 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown149 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown150 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown151 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown152 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown153 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown154 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown155 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown156 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown157 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown158 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown159 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown160 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown161 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown162 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown163 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown164 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown165 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown166 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown167 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown168 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown169 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown170 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown171 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown172 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown173 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown174 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown175 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown176 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown177 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown178 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown179 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown180 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown181 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown182 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown183 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown184 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown185 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown186 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown187 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown188 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown189 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown190 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown191 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown192 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown193 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown194 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown195 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown196 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown197 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown198 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown199 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown200 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown201 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown202 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown203 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown204 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown205 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown206 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown207 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown208 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown209 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown210 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown211 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown212 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown213 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown214 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown215 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown216 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown217 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown218 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown219 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown220 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown221 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown222 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown223 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown224 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown225 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown226 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown227 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown228 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown229 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown230 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown231 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown232 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown233 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown234 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown235 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown236 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown237 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown238 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown239 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown240 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown241 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown242 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown243 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown244 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown245 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown246 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown247 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown248 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown249 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown250 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown251 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown252 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown253 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown254 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown255 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown256 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown257 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown258 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown259 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown260 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown261 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown262 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown263 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown264 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown265 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown266 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown267 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown268 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown269 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown270 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown271 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown272 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown273 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown274 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown275 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown276 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown277 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown278 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown279 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown280 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown281 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown282 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown283 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown284 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown285 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown286 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown287 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown288 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown289 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown290 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown291 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown292 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown293 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown294 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown295 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown296 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown297 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown298 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown299 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown300 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown301 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown302 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown303 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown304 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown305 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown306 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown307 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown308 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown309 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown310 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown311 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown312 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown313 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown314 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown315 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown316 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown317 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown318 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown319 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown320 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown321 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown322 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown323 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown324 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown325 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown326 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown327 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown328 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown329 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown330 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown331 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown332 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown333 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown334 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown335 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown336 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown337 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown338 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown339 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown340 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown341 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown342 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown343 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown344 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown345 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown346 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown347 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown348 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown349 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown350 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown351 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown352 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown353 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown354 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown355 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown356 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown357 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown358 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown359 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown360 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown361 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown362 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown363 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown364 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown365 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown366 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown367 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown368 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown369 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown370 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown371 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown372 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown373 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown374 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown375 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown376 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown377 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown378 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown379 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown380 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown381 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown382 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown383 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown384 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown385 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown386 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown387 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown388 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown389 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown390 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown391 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown392 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown393 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown394 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown395 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown396 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown397 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown398 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown399 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown400 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown401 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown402 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown403 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown404 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown405 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown406 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown407 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown408 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown409 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown410 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown411 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown412 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown413 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown414 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown415 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown416 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown417 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown418 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown419 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown420 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown421 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown422 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown423 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown424 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown425 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown426 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown427 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown428 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown429 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown430 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown431 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown432 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown433 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown434 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown435 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown436 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown437 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown438 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown439 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown440 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown441 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown442 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown443 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown444 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown445 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown446 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown447 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown448 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown449 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown450 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown451 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown452 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown453 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown454 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown455 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown456 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown457 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown458 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown459 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown460 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown461 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown462 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown463 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown464 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown465 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown466 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown467 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown468 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown469 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown470 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown471 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown472 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown473 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown474 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown475 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown476 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown477 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown478 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown479 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown480 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown481 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown482 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown483 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown484 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown485 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown486 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown487 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown488 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown489 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown490 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
End Class
