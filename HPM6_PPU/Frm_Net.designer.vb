<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Net
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Net))
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.TextBox208 = New System.Windows.Forms.TextBox
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.TextBox211 = New System.Windows.Forms.TextBox
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox215 = New System.Windows.Forms.TextBox
        Me.TextBox216 = New System.Windows.Forms.TextBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.TextBox226 = New System.Windows.Forms.TextBox
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.TextBox229 = New System.Windows.Forms.TextBox
        Me.TextBox230 = New System.Windows.Forms.TextBox
        Me.TextBox231 = New System.Windows.Forms.TextBox
        Me.TextBox232 = New System.Windows.Forms.TextBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.TextBox235 = New System.Windows.Forms.TextBox
        Me.TextBox236 = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.TextBox242 = New System.Windows.Forms.TextBox
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.TextBox244 = New System.Windows.Forms.TextBox
        Me.TextBox245 = New System.Windows.Forms.TextBox
        Me.TextBox246 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.MyCombobox1 = New UserControl.MyCombobox
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox1 = New UserControl.MyCombobox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox2 = New UserControl.MyCombobox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox3 = New UserControl.MyCombobox
        Me.ComboBox4 = New UserControl.MyCombobox
        Me.ComboBox5 = New UserControl.MyCombobox
        Me.ComboBox6 = New UserControl.MyCombobox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.MAC246 = New System.Windows.Forms.TextBox
        Me.MAC245 = New System.Windows.Forms.TextBox
        Me.MAC244 = New System.Windows.Forms.TextBox
        Me.MAC243 = New System.Windows.Forms.TextBox
        Me.MAC242 = New System.Windows.Forms.TextBox
        Me.MAC241 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.MAC236 = New System.Windows.Forms.TextBox
        Me.MAC235 = New System.Windows.Forms.TextBox
        Me.MAC234 = New System.Windows.Forms.TextBox
        Me.MAC233 = New System.Windows.Forms.TextBox
        Me.MAC232 = New System.Windows.Forms.TextBox
        Me.MAC231 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.MAC226 = New System.Windows.Forms.TextBox
        Me.MAC225 = New System.Windows.Forms.TextBox
        Me.MAC224 = New System.Windows.Forms.TextBox
        Me.MAC223 = New System.Windows.Forms.TextBox
        Me.MAC222 = New System.Windows.Forms.TextBox
        Me.MAC221 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.MAC216 = New System.Windows.Forms.TextBox
        Me.MAC215 = New System.Windows.Forms.TextBox
        Me.MAC214 = New System.Windows.Forms.TextBox
        Me.MAC213 = New System.Windows.Forms.TextBox
        Me.MAC212 = New System.Windows.Forms.TextBox
        Me.MAC211 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.ComboBox32 = New UserControl.MyCombobox
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.MAC146 = New System.Windows.Forms.TextBox
        Me.MAC145 = New System.Windows.Forms.TextBox
        Me.MAC144 = New System.Windows.Forms.TextBox
        Me.MAC143 = New System.Windows.Forms.TextBox
        Me.MAC142 = New System.Windows.Forms.TextBox
        Me.MAC141 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.MAC136 = New System.Windows.Forms.TextBox
        Me.MAC135 = New System.Windows.Forms.TextBox
        Me.MAC134 = New System.Windows.Forms.TextBox
        Me.MAC133 = New System.Windows.Forms.TextBox
        Me.MAC132 = New System.Windows.Forms.TextBox
        Me.MAC131 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.MAC126 = New System.Windows.Forms.TextBox
        Me.MAC125 = New System.Windows.Forms.TextBox
        Me.MAC124 = New System.Windows.Forms.TextBox
        Me.MAC123 = New System.Windows.Forms.TextBox
        Me.MAC122 = New System.Windows.Forms.TextBox
        Me.MAC121 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.MAC116 = New System.Windows.Forms.TextBox
        Me.MAC115 = New System.Windows.Forms.TextBox
        Me.MAC114 = New System.Windows.Forms.TextBox
        Me.MAC113 = New System.Windows.Forms.TextBox
        Me.MAC112 = New System.Windows.Forms.TextBox
        Me.MAC111 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.ComboBox31 = New UserControl.MyCombobox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ComboBox30 = New UserControl.MyCombobox
        Me.ComboBox29 = New UserControl.MyCombobox
        Me.ComboBox28 = New UserControl.MyCombobox
        Me.ComboBox27 = New UserControl.MyCombobox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.MAC6 = New System.Windows.Forms.TextBox
        Me.MAC5 = New System.Windows.Forms.TextBox
        Me.MAC4 = New System.Windows.Forms.TextBox
        Me.MAC3 = New System.Windows.Forms.TextBox
        Me.MAC2 = New System.Windows.Forms.TextBox
        Me.MAC1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.IpAddr4 = New UserControl.IpAddr
        Me.IpAddr3 = New UserControl.IpAddr
        Me.IpAddr2 = New UserControl.IpAddr
        Me.IpAddr1 = New UserControl.IpAddr
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.TextBox247 = New System.Windows.Forms.TextBox
        Me.TextBox248 = New System.Windows.Forms.TextBox
        Me.TextBox249 = New System.Windows.Forms.TextBox
        Me.TextBox250 = New System.Windows.Forms.TextBox
        Me.TextBox251 = New System.Windows.Forms.TextBox
        Me.TextBox252 = New System.Windows.Forms.TextBox
        Me.TextBox253 = New System.Windows.Forms.TextBox
        Me.TextBox254 = New System.Windows.Forms.TextBox
        Me.TextBox255 = New System.Windows.Forms.TextBox
        Me.TextBox256 = New System.Windows.Forms.TextBox
        Me.TextBox257 = New System.Windows.Forms.TextBox
        Me.TextBox258 = New System.Windows.Forms.TextBox
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.TextBox259 = New System.Windows.Forms.TextBox
        Me.TextBox260 = New System.Windows.Forms.TextBox
        Me.TextBox261 = New System.Windows.Forms.TextBox
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.TextBox263 = New System.Windows.Forms.TextBox
        Me.TextBox264 = New System.Windows.Forms.TextBox
        Me.TextBox265 = New System.Windows.Forms.TextBox
        Me.TextBox266 = New System.Windows.Forms.TextBox
        Me.TextBox267 = New System.Windows.Forms.TextBox
        Me.TextBox268 = New System.Windows.Forms.TextBox
        Me.TextBox269 = New System.Windows.Forms.TextBox
        Me.TextBox270 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.TextBox271 = New System.Windows.Forms.TextBox
        Me.TextBox272 = New System.Windows.Forms.TextBox
        Me.TextBox273 = New System.Windows.Forms.TextBox
        Me.TextBox274 = New System.Windows.Forms.TextBox
        Me.TextBox275 = New System.Windows.Forms.TextBox
        Me.TextBox276 = New System.Windows.Forms.TextBox
        Me.TextBox277 = New System.Windows.Forms.TextBox
        Me.TextBox278 = New System.Windows.Forms.TextBox
        Me.TextBox279 = New System.Windows.Forms.TextBox
        Me.TextBox280 = New System.Windows.Forms.TextBox
        Me.TextBox281 = New System.Windows.Forms.TextBox
        Me.TextBox282 = New System.Windows.Forms.TextBox
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.TextBox283 = New System.Windows.Forms.TextBox
        Me.TextBox284 = New System.Windows.Forms.TextBox
        Me.TextBox285 = New System.Windows.Forms.TextBox
        Me.TextBox286 = New System.Windows.Forms.TextBox
        Me.TextBox287 = New System.Windows.Forms.TextBox
        Me.TextBox288 = New System.Windows.Forms.TextBox
        Me.TextBox289 = New System.Windows.Forms.TextBox
        Me.TextBox290 = New System.Windows.Forms.TextBox
        Me.TextBox291 = New System.Windows.Forms.TextBox
        Me.TextBox292 = New System.Windows.Forms.TextBox
        Me.TextBox293 = New System.Windows.Forms.TextBox
        Me.TextBox294 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.TextBox295 = New System.Windows.Forms.TextBox
        Me.TextBox296 = New System.Windows.Forms.TextBox
        Me.TextBox297 = New System.Windows.Forms.TextBox
        Me.TextBox298 = New System.Windows.Forms.TextBox
        Me.TextBox299 = New System.Windows.Forms.TextBox
        Me.TextBox300 = New System.Windows.Forms.TextBox
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.TextBox303 = New System.Windows.Forms.TextBox
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.TextBox305 = New System.Windows.Forms.TextBox
        Me.TextBox306 = New System.Windows.Forms.TextBox
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.TextBox307 = New System.Windows.Forms.TextBox
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.TextBox309 = New System.Windows.Forms.TextBox
        Me.TextBox310 = New System.Windows.Forms.TextBox
        Me.TextBox311 = New System.Windows.Forms.TextBox
        Me.TextBox312 = New System.Windows.Forms.TextBox
        Me.TextBox313 = New System.Windows.Forms.TextBox
        Me.TextBox314 = New System.Windows.Forms.TextBox
        Me.TextBox315 = New System.Windows.Forms.TextBox
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.TextBox317 = New System.Windows.Forms.TextBox
        Me.TextBox318 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.TextBox319 = New System.Windows.Forms.TextBox
        Me.TextBox320 = New System.Windows.Forms.TextBox
        Me.TextBox321 = New System.Windows.Forms.TextBox
        Me.TextBox322 = New System.Windows.Forms.TextBox
        Me.TextBox323 = New System.Windows.Forms.TextBox
        Me.TextBox324 = New System.Windows.Forms.TextBox
        Me.TextBox325 = New System.Windows.Forms.TextBox
        Me.TextBox326 = New System.Windows.Forms.TextBox
        Me.TextBox327 = New System.Windows.Forms.TextBox
        Me.TextBox328 = New System.Windows.Forms.TextBox
        Me.TextBox329 = New System.Windows.Forms.TextBox
        Me.TextBox330 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.TextBox331 = New System.Windows.Forms.TextBox
        Me.TextBox332 = New System.Windows.Forms.TextBox
        Me.TextBox333 = New System.Windows.Forms.TextBox
        Me.TextBox334 = New System.Windows.Forms.TextBox
        Me.TextBox335 = New System.Windows.Forms.TextBox
        Me.TextBox336 = New System.Windows.Forms.TextBox
        Me.TextBox337 = New System.Windows.Forms.TextBox
        Me.TextBox338 = New System.Windows.Forms.TextBox
        Me.TextBox339 = New System.Windows.Forms.TextBox
        Me.TextBox340 = New System.Windows.Forms.TextBox
        Me.TextBox341 = New System.Windows.Forms.TextBox
        Me.TextBox342 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Name = "Panel5"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Name = "Panel3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBox22)
        Me.Panel4.Controls.Add(Me.CheckBox20)
        Me.Panel4.Controls.Add(Me.CheckBox18)
        Me.Panel4.Controls.Add(Me.CheckBox17)
        Me.Panel4.Controls.Add(Me.CheckBox15)
        Me.Panel4.Controls.Add(Me.CheckBox11)
        Me.Panel4.Controls.Add(Me.CheckBox9)
        Me.Panel4.Controls.Add(Me.CheckBox5)
        Me.Panel4.Controls.Add(Me.CheckBox23)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox25)
        Me.Panel2.Controls.Add(Me.CheckBox21)
        Me.Panel2.Controls.Add(Me.CheckBox19)
        Me.Panel2.Controls.Add(Me.CheckBox16)
        Me.Panel2.Controls.Add(Me.CheckBox14)
        Me.Panel2.Controls.Add(Me.CheckBox10)
        Me.Panel2.Controls.Add(Me.CheckBox8)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.CheckBox24)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox13)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.GroupBox15)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.MyCombobox1)
        Me.GroupBox5.Controls.Add(Me.Label15)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.TextBox199)
        Me.Panel29.Controls.Add(Me.TextBox200)
        Me.Panel29.Controls.Add(Me.TextBox201)
        Me.Panel29.Controls.Add(Me.TextBox202)
        Me.Panel29.Controls.Add(Me.TextBox203)
        Me.Panel29.Controls.Add(Me.TextBox204)
        Me.Panel29.Controls.Add(Me.TextBox205)
        Me.Panel29.Controls.Add(Me.TextBox206)
        Me.Panel29.Controls.Add(Me.TextBox207)
        Me.Panel29.Controls.Add(Me.TextBox208)
        Me.Panel29.Controls.Add(Me.TextBox209)
        Me.Panel29.Controls.Add(Me.TextBox210)
        resources.ApplyResources(Me.Panel29, "Panel29")
        Me.Panel29.Name = "Panel29"
        '
        'TextBox199
        '
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox199, "TextBox199")
        Me.TextBox199.Name = "TextBox199"
        '
        'TextBox200
        '
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox200, "TextBox200")
        Me.TextBox200.Name = "TextBox200"
        '
        'TextBox201
        '
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox201, "TextBox201")
        Me.TextBox201.Name = "TextBox201"
        '
        'TextBox202
        '
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox202, "TextBox202")
        Me.TextBox202.Name = "TextBox202"
        '
        'TextBox203
        '
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox203, "TextBox203")
        Me.TextBox203.Name = "TextBox203"
        '
        'TextBox204
        '
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox204, "TextBox204")
        Me.TextBox204.Name = "TextBox204"
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox205, "TextBox205")
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.ReadOnly = True
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox206, "TextBox206")
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.ReadOnly = True
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox207, "TextBox207")
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.ReadOnly = True
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox208, "TextBox208")
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.ReadOnly = True
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox209, "TextBox209")
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.ReadOnly = True
        '
        'TextBox210
        '
        resources.ApplyResources(Me.TextBox210, "TextBox210")
        Me.TextBox210.Name = "TextBox210"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Name = "Label20"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.TextBox211)
        Me.Panel30.Controls.Add(Me.TextBox212)
        Me.Panel30.Controls.Add(Me.TextBox213)
        Me.Panel30.Controls.Add(Me.TextBox214)
        Me.Panel30.Controls.Add(Me.TextBox215)
        Me.Panel30.Controls.Add(Me.TextBox216)
        Me.Panel30.Controls.Add(Me.TextBox217)
        Me.Panel30.Controls.Add(Me.TextBox218)
        Me.Panel30.Controls.Add(Me.TextBox219)
        Me.Panel30.Controls.Add(Me.TextBox220)
        Me.Panel30.Controls.Add(Me.TextBox221)
        Me.Panel30.Controls.Add(Me.TextBox222)
        resources.ApplyResources(Me.Panel30, "Panel30")
        Me.Panel30.Name = "Panel30"
        '
        'TextBox211
        '
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox211, "TextBox211")
        Me.TextBox211.Name = "TextBox211"
        '
        'TextBox212
        '
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox212, "TextBox212")
        Me.TextBox212.Name = "TextBox212"
        '
        'TextBox213
        '
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox213, "TextBox213")
        Me.TextBox213.Name = "TextBox213"
        '
        'TextBox214
        '
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox214, "TextBox214")
        Me.TextBox214.Name = "TextBox214"
        '
        'TextBox215
        '
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox215, "TextBox215")
        Me.TextBox215.Name = "TextBox215"
        '
        'TextBox216
        '
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox216, "TextBox216")
        Me.TextBox216.Name = "TextBox216"
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox217, "TextBox217")
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.ReadOnly = True
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox218, "TextBox218")
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.ReadOnly = True
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox219, "TextBox219")
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.ReadOnly = True
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox220, "TextBox220")
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.ReadOnly = True
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox221, "TextBox221")
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.ReadOnly = True
        '
        'TextBox222
        '
        resources.ApplyResources(Me.TextBox222, "TextBox222")
        Me.TextBox222.Name = "TextBox222"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Name = "Label21"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.TextBox223)
        Me.Panel31.Controls.Add(Me.TextBox224)
        Me.Panel31.Controls.Add(Me.TextBox225)
        Me.Panel31.Controls.Add(Me.TextBox226)
        Me.Panel31.Controls.Add(Me.TextBox227)
        Me.Panel31.Controls.Add(Me.TextBox228)
        Me.Panel31.Controls.Add(Me.TextBox229)
        Me.Panel31.Controls.Add(Me.TextBox230)
        Me.Panel31.Controls.Add(Me.TextBox231)
        Me.Panel31.Controls.Add(Me.TextBox232)
        Me.Panel31.Controls.Add(Me.TextBox233)
        Me.Panel31.Controls.Add(Me.TextBox234)
        resources.ApplyResources(Me.Panel31, "Panel31")
        Me.Panel31.Name = "Panel31"
        '
        'TextBox223
        '
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox223, "TextBox223")
        Me.TextBox223.Name = "TextBox223"
        '
        'TextBox224
        '
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox224, "TextBox224")
        Me.TextBox224.Name = "TextBox224"
        '
        'TextBox225
        '
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox225, "TextBox225")
        Me.TextBox225.Name = "TextBox225"
        '
        'TextBox226
        '
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox226, "TextBox226")
        Me.TextBox226.Name = "TextBox226"
        '
        'TextBox227
        '
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox227, "TextBox227")
        Me.TextBox227.Name = "TextBox227"
        '
        'TextBox228
        '
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox228, "TextBox228")
        Me.TextBox228.Name = "TextBox228"
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox229, "TextBox229")
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.ReadOnly = True
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox230, "TextBox230")
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.ReadOnly = True
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox231, "TextBox231")
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.ReadOnly = True
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox232, "TextBox232")
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.ReadOnly = True
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox233, "TextBox233")
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.ReadOnly = True
        '
        'TextBox234
        '
        resources.ApplyResources(Me.TextBox234, "TextBox234")
        Me.TextBox234.Name = "TextBox234"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Name = "Label22"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.TextBox235)
        Me.Panel32.Controls.Add(Me.TextBox236)
        Me.Panel32.Controls.Add(Me.TextBox237)
        Me.Panel32.Controls.Add(Me.TextBox238)
        Me.Panel32.Controls.Add(Me.TextBox239)
        Me.Panel32.Controls.Add(Me.TextBox240)
        Me.Panel32.Controls.Add(Me.TextBox241)
        Me.Panel32.Controls.Add(Me.TextBox242)
        Me.Panel32.Controls.Add(Me.TextBox243)
        Me.Panel32.Controls.Add(Me.TextBox244)
        Me.Panel32.Controls.Add(Me.TextBox245)
        Me.Panel32.Controls.Add(Me.TextBox246)
        resources.ApplyResources(Me.Panel32, "Panel32")
        Me.Panel32.Name = "Panel32"
        '
        'TextBox235
        '
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox235, "TextBox235")
        Me.TextBox235.Name = "TextBox235"
        '
        'TextBox236
        '
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox236, "TextBox236")
        Me.TextBox236.Name = "TextBox236"
        '
        'TextBox237
        '
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox237, "TextBox237")
        Me.TextBox237.Name = "TextBox237"
        '
        'TextBox238
        '
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox238, "TextBox238")
        Me.TextBox238.Name = "TextBox238"
        '
        'TextBox239
        '
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox239, "TextBox239")
        Me.TextBox239.Name = "TextBox239"
        '
        'TextBox240
        '
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox240, "TextBox240")
        Me.TextBox240.Name = "TextBox240"
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox241, "TextBox241")
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.ReadOnly = True
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox242, "TextBox242")
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.ReadOnly = True
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox243, "TextBox243")
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.ReadOnly = True
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox244, "TextBox244")
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.ReadOnly = True
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox245, "TextBox245")
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.ReadOnly = True
        '
        'TextBox246
        '
        resources.ApplyResources(Me.TextBox246, "TextBox246")
        Me.TextBox246.Name = "TextBox246"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Name = "Label23"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel29)
        Me.GroupBox6.Controls.Add(Me.Panel28)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Panel30)
        Me.GroupBox6.Controls.Add(Me.Panel27)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Panel31)
        Me.GroupBox6.Controls.Add(Me.Panel26)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Panel32)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Panel25)
        Me.GroupBox6.Controls.Add(Me.Label16)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.TextBox187)
        Me.Panel28.Controls.Add(Me.TextBox188)
        Me.Panel28.Controls.Add(Me.TextBox189)
        Me.Panel28.Controls.Add(Me.TextBox190)
        Me.Panel28.Controls.Add(Me.TextBox191)
        Me.Panel28.Controls.Add(Me.TextBox192)
        Me.Panel28.Controls.Add(Me.TextBox193)
        Me.Panel28.Controls.Add(Me.TextBox194)
        Me.Panel28.Controls.Add(Me.TextBox195)
        Me.Panel28.Controls.Add(Me.TextBox196)
        Me.Panel28.Controls.Add(Me.TextBox197)
        Me.Panel28.Controls.Add(Me.TextBox198)
        resources.ApplyResources(Me.Panel28, "Panel28")
        Me.Panel28.Name = "Panel28"
        '
        'TextBox187
        '
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox187, "TextBox187")
        Me.TextBox187.Name = "TextBox187"
        '
        'TextBox188
        '
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox188, "TextBox188")
        Me.TextBox188.Name = "TextBox188"
        '
        'TextBox189
        '
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox189, "TextBox189")
        Me.TextBox189.Name = "TextBox189"
        '
        'TextBox190
        '
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox190, "TextBox190")
        Me.TextBox190.Name = "TextBox190"
        '
        'TextBox191
        '
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox191, "TextBox191")
        Me.TextBox191.Name = "TextBox191"
        '
        'TextBox192
        '
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox192, "TextBox192")
        Me.TextBox192.Name = "TextBox192"
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox193, "TextBox193")
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox194, "TextBox194")
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox195, "TextBox195")
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox196, "TextBox196")
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.ReadOnly = True
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox197, "TextBox197")
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.ReadOnly = True
        '
        'TextBox198
        '
        resources.ApplyResources(Me.TextBox198, "TextBox198")
        Me.TextBox198.Name = "TextBox198"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Name = "Label19"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.TextBox175)
        Me.Panel27.Controls.Add(Me.TextBox176)
        Me.Panel27.Controls.Add(Me.TextBox177)
        Me.Panel27.Controls.Add(Me.TextBox178)
        Me.Panel27.Controls.Add(Me.TextBox179)
        Me.Panel27.Controls.Add(Me.TextBox180)
        Me.Panel27.Controls.Add(Me.TextBox181)
        Me.Panel27.Controls.Add(Me.TextBox182)
        Me.Panel27.Controls.Add(Me.TextBox183)
        Me.Panel27.Controls.Add(Me.TextBox184)
        Me.Panel27.Controls.Add(Me.TextBox185)
        Me.Panel27.Controls.Add(Me.TextBox186)
        resources.ApplyResources(Me.Panel27, "Panel27")
        Me.Panel27.Name = "Panel27"
        '
        'TextBox175
        '
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox175, "TextBox175")
        Me.TextBox175.Name = "TextBox175"
        '
        'TextBox176
        '
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox176, "TextBox176")
        Me.TextBox176.Name = "TextBox176"
        '
        'TextBox177
        '
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox177, "TextBox177")
        Me.TextBox177.Name = "TextBox177"
        '
        'TextBox178
        '
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox178, "TextBox178")
        Me.TextBox178.Name = "TextBox178"
        '
        'TextBox179
        '
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox179, "TextBox179")
        Me.TextBox179.Name = "TextBox179"
        '
        'TextBox180
        '
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox180, "TextBox180")
        Me.TextBox180.Name = "TextBox180"
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox181, "TextBox181")
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox182, "TextBox182")
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox183, "TextBox183")
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.ReadOnly = True
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox184, "TextBox184")
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.ReadOnly = True
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox185, "TextBox185")
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        '
        'TextBox186
        '
        resources.ApplyResources(Me.TextBox186, "TextBox186")
        Me.TextBox186.Name = "TextBox186"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Name = "Label18"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.TextBox163)
        Me.Panel26.Controls.Add(Me.TextBox164)
        Me.Panel26.Controls.Add(Me.TextBox165)
        Me.Panel26.Controls.Add(Me.TextBox166)
        Me.Panel26.Controls.Add(Me.TextBox167)
        Me.Panel26.Controls.Add(Me.TextBox168)
        Me.Panel26.Controls.Add(Me.TextBox169)
        Me.Panel26.Controls.Add(Me.TextBox170)
        Me.Panel26.Controls.Add(Me.TextBox171)
        Me.Panel26.Controls.Add(Me.TextBox172)
        Me.Panel26.Controls.Add(Me.TextBox173)
        Me.Panel26.Controls.Add(Me.TextBox174)
        resources.ApplyResources(Me.Panel26, "Panel26")
        Me.Panel26.Name = "Panel26"
        '
        'TextBox163
        '
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox163, "TextBox163")
        Me.TextBox163.Name = "TextBox163"
        '
        'TextBox164
        '
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox164, "TextBox164")
        Me.TextBox164.Name = "TextBox164"
        '
        'TextBox165
        '
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox165, "TextBox165")
        Me.TextBox165.Name = "TextBox165"
        '
        'TextBox166
        '
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox166, "TextBox166")
        Me.TextBox166.Name = "TextBox166"
        '
        'TextBox167
        '
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox167, "TextBox167")
        Me.TextBox167.Name = "TextBox167"
        '
        'TextBox168
        '
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox168, "TextBox168")
        Me.TextBox168.Name = "TextBox168"
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox169, "TextBox169")
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox170, "TextBox170")
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox171, "TextBox171")
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox172, "TextBox172")
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox173, "TextBox173")
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        '
        'TextBox174
        '
        resources.ApplyResources(Me.TextBox174, "TextBox174")
        Me.TextBox174.Name = "TextBox174"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.TextBox151)
        Me.Panel25.Controls.Add(Me.TextBox152)
        Me.Panel25.Controls.Add(Me.TextBox153)
        Me.Panel25.Controls.Add(Me.TextBox154)
        Me.Panel25.Controls.Add(Me.TextBox155)
        Me.Panel25.Controls.Add(Me.TextBox156)
        Me.Panel25.Controls.Add(Me.TextBox157)
        Me.Panel25.Controls.Add(Me.TextBox158)
        Me.Panel25.Controls.Add(Me.TextBox159)
        Me.Panel25.Controls.Add(Me.TextBox160)
        Me.Panel25.Controls.Add(Me.TextBox161)
        Me.Panel25.Controls.Add(Me.TextBox162)
        resources.ApplyResources(Me.Panel25, "Panel25")
        Me.Panel25.Name = "Panel25"
        '
        'TextBox151
        '
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox151, "TextBox151")
        Me.TextBox151.Name = "TextBox151"
        '
        'TextBox152
        '
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox152, "TextBox152")
        Me.TextBox152.Name = "TextBox152"
        '
        'TextBox153
        '
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox153, "TextBox153")
        Me.TextBox153.Name = "TextBox153"
        '
        'TextBox154
        '
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox154, "TextBox154")
        Me.TextBox154.Name = "TextBox154"
        '
        'TextBox155
        '
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox155, "TextBox155")
        Me.TextBox155.Name = "TextBox155"
        '
        'TextBox156
        '
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox156, "TextBox156")
        Me.TextBox156.Name = "TextBox156"
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox157, "TextBox157")
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox158, "TextBox158")
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox159, "TextBox159")
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox160, "TextBox160")
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox161, "TextBox161")
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        '
        'TextBox162
        '
        resources.ApplyResources(Me.TextBox162, "TextBox162")
        Me.TextBox162.Name = "TextBox162"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        '
        'MyCombobox1
        '
        Me.MyCombobox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.MyCombobox1, "MyCombobox1")
        Me.MyCombobox1.FormattingEnabled = True
        Me.MyCombobox1.Name = "MyCombobox1"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Name = "Label15"
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.CheckBox3)
        Me.Panel6.Controls.Add(Me.CheckBox2)
        Me.Panel6.Controls.Add(Me.GroupBox2)
        Me.Panel6.Controls.Add(Me.GroupBox4)
        Me.Panel6.Controls.Add(Me.ComboBox3)
        Me.Panel6.Controls.Add(Me.ComboBox4)
        Me.Panel6.Controls.Add(Me.ComboBox5)
        Me.Panel6.Controls.Add(Me.ComboBox6)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Panel10)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TextBox1)
        Me.Panel7.Controls.Add(Me.TextBox4)
        Me.Panel7.Controls.Add(Me.TextBox5)
        Me.Panel7.Controls.Add(Me.TextBox9)
        Me.Panel7.Controls.Add(Me.TextBox11)
        Me.Panel7.Controls.Add(Me.TextBox12)
        Me.Panel7.Controls.Add(Me.TextBox13)
        Me.Panel7.Controls.Add(Me.TextBox20)
        Me.Panel7.Controls.Add(Me.TextBox21)
        Me.Panel7.Controls.Add(Me.TextBox22)
        Me.Panel7.Controls.Add(Me.TextBox23)
        Me.Panel7.Controls.Add(Me.TextBox24)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TextBox25)
        Me.Panel8.Controls.Add(Me.TextBox32)
        Me.Panel8.Controls.Add(Me.TextBox33)
        Me.Panel8.Controls.Add(Me.TextBox34)
        Me.Panel8.Controls.Add(Me.TextBox35)
        Me.Panel8.Controls.Add(Me.TextBox36)
        Me.Panel8.Controls.Add(Me.TextBox37)
        Me.Panel8.Controls.Add(Me.TextBox44)
        Me.Panel8.Controls.Add(Me.TextBox45)
        Me.Panel8.Controls.Add(Me.TextBox46)
        Me.Panel8.Controls.Add(Me.TextBox47)
        Me.Panel8.Controls.Add(Me.TextBox48)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox32
        '
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox33
        '
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        '
        'TextBox34
        '
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        '
        'TextBox35
        '
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox36
        '
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        '
        'TextBox48
        '
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TextBox49)
        Me.Panel9.Controls.Add(Me.TextBox56)
        Me.Panel9.Controls.Add(Me.TextBox57)
        Me.Panel9.Controls.Add(Me.TextBox58)
        Me.Panel9.Controls.Add(Me.TextBox59)
        Me.Panel9.Controls.Add(Me.TextBox60)
        Me.Panel9.Controls.Add(Me.TextBox61)
        Me.Panel9.Controls.Add(Me.TextBox68)
        Me.Panel9.Controls.Add(Me.TextBox69)
        Me.Panel9.Controls.Add(Me.TextBox70)
        Me.Panel9.Controls.Add(Me.TextBox71)
        Me.Panel9.Controls.Add(Me.TextBox72)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'TextBox49
        '
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.TextBox49.Name = "TextBox49"
        '
        'TextBox56
        '
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox56, "TextBox56")
        Me.TextBox56.Name = "TextBox56"
        '
        'TextBox57
        '
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox57.Name = "TextBox57"
        '
        'TextBox58
        '
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.TextBox58.Name = "TextBox58"
        '
        'TextBox59
        '
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox59, "TextBox59")
        Me.TextBox59.Name = "TextBox59"
        '
        'TextBox60
        '
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox60, "TextBox60")
        Me.TextBox60.Name = "TextBox60"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox68, "TextBox68")
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox69, "TextBox69")
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox70, "TextBox70")
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox71, "TextBox71")
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        '
        'TextBox72
        '
        resources.ApplyResources(Me.TextBox72, "TextBox72")
        Me.TextBox72.Name = "TextBox72"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TextBox73)
        Me.Panel10.Controls.Add(Me.TextBox80)
        Me.Panel10.Controls.Add(Me.TextBox81)
        Me.Panel10.Controls.Add(Me.TextBox82)
        Me.Panel10.Controls.Add(Me.TextBox83)
        Me.Panel10.Controls.Add(Me.TextBox84)
        Me.Panel10.Controls.Add(Me.TextBox85)
        Me.Panel10.Controls.Add(Me.TextBox92)
        Me.Panel10.Controls.Add(Me.TextBox93)
        Me.Panel10.Controls.Add(Me.TextBox94)
        Me.Panel10.Controls.Add(Me.TextBox95)
        Me.Panel10.Controls.Add(Me.TextBox96)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        '
        'TextBox73
        '
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        Me.TextBox73.Name = "TextBox73"
        '
        'TextBox80
        '
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox80, "TextBox80")
        Me.TextBox80.Name = "TextBox80"
        '
        'TextBox81
        '
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox81, "TextBox81")
        Me.TextBox81.Name = "TextBox81"
        '
        'TextBox82
        '
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox82, "TextBox82")
        Me.TextBox82.Name = "TextBox82"
        '
        'TextBox83
        '
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox83, "TextBox83")
        Me.TextBox83.Name = "TextBox83"
        '
        'TextBox84
        '
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox84, "TextBox84")
        Me.TextBox84.Name = "TextBox84"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox85, "TextBox85")
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox92, "TextBox92")
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox93, "TextBox93")
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox94, "TextBox94")
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox95, "TextBox95")
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        '
        'TextBox96
        '
        resources.ApplyResources(Me.TextBox96, "TextBox96")
        Me.TextBox96.Name = "TextBox96"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel11)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Panel12)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Panel13)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Panel14)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.TextBox97)
        Me.Panel11.Controls.Add(Me.TextBox104)
        Me.Panel11.Controls.Add(Me.TextBox105)
        Me.Panel11.Controls.Add(Me.TextBox106)
        Me.Panel11.Controls.Add(Me.TextBox107)
        Me.Panel11.Controls.Add(Me.TextBox108)
        Me.Panel11.Controls.Add(Me.TextBox109)
        Me.Panel11.Controls.Add(Me.TextBox110)
        Me.Panel11.Controls.Add(Me.TextBox111)
        Me.Panel11.Controls.Add(Me.TextBox112)
        Me.Panel11.Controls.Add(Me.TextBox113)
        Me.Panel11.Controls.Add(Me.TextBox114)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'TextBox97
        '
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox97, "TextBox97")
        Me.TextBox97.Name = "TextBox97"
        '
        'TextBox104
        '
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox104, "TextBox104")
        Me.TextBox104.Name = "TextBox104"
        '
        'TextBox105
        '
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox105, "TextBox105")
        Me.TextBox105.Name = "TextBox105"
        '
        'TextBox106
        '
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox106, "TextBox106")
        Me.TextBox106.Name = "TextBox106"
        '
        'TextBox107
        '
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox107, "TextBox107")
        Me.TextBox107.Name = "TextBox107"
        '
        'TextBox108
        '
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox108, "TextBox108")
        Me.TextBox108.Name = "TextBox108"
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox109, "TextBox109")
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox110, "TextBox110")
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox111, "TextBox111")
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox112, "TextBox112")
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox113, "TextBox113")
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        '
        'TextBox114
        '
        resources.ApplyResources(Me.TextBox114, "TextBox114")
        Me.TextBox114.Name = "TextBox114"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.TextBox115)
        Me.Panel12.Controls.Add(Me.TextBox116)
        Me.Panel12.Controls.Add(Me.TextBox117)
        Me.Panel12.Controls.Add(Me.TextBox118)
        Me.Panel12.Controls.Add(Me.TextBox119)
        Me.Panel12.Controls.Add(Me.TextBox120)
        Me.Panel12.Controls.Add(Me.TextBox121)
        Me.Panel12.Controls.Add(Me.TextBox122)
        Me.Panel12.Controls.Add(Me.TextBox123)
        Me.Panel12.Controls.Add(Me.TextBox124)
        Me.Panel12.Controls.Add(Me.TextBox125)
        Me.Panel12.Controls.Add(Me.TextBox126)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'TextBox115
        '
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox115, "TextBox115")
        Me.TextBox115.Name = "TextBox115"
        '
        'TextBox116
        '
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox116, "TextBox116")
        Me.TextBox116.Name = "TextBox116"
        '
        'TextBox117
        '
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox117, "TextBox117")
        Me.TextBox117.Name = "TextBox117"
        '
        'TextBox118
        '
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox118, "TextBox118")
        Me.TextBox118.Name = "TextBox118"
        '
        'TextBox119
        '
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox119, "TextBox119")
        Me.TextBox119.Name = "TextBox119"
        '
        'TextBox120
        '
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox120, "TextBox120")
        Me.TextBox120.Name = "TextBox120"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox121, "TextBox121")
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox122, "TextBox122")
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox123, "TextBox123")
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox124, "TextBox124")
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox125, "TextBox125")
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        '
        'TextBox126
        '
        resources.ApplyResources(Me.TextBox126, "TextBox126")
        Me.TextBox126.Name = "TextBox126"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TextBox127)
        Me.Panel13.Controls.Add(Me.TextBox128)
        Me.Panel13.Controls.Add(Me.TextBox129)
        Me.Panel13.Controls.Add(Me.TextBox130)
        Me.Panel13.Controls.Add(Me.TextBox131)
        Me.Panel13.Controls.Add(Me.TextBox132)
        Me.Panel13.Controls.Add(Me.TextBox133)
        Me.Panel13.Controls.Add(Me.TextBox134)
        Me.Panel13.Controls.Add(Me.TextBox135)
        Me.Panel13.Controls.Add(Me.TextBox136)
        Me.Panel13.Controls.Add(Me.TextBox137)
        Me.Panel13.Controls.Add(Me.TextBox138)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'TextBox127
        '
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox127, "TextBox127")
        Me.TextBox127.Name = "TextBox127"
        '
        'TextBox128
        '
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox128, "TextBox128")
        Me.TextBox128.Name = "TextBox128"
        '
        'TextBox129
        '
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox129, "TextBox129")
        Me.TextBox129.Name = "TextBox129"
        '
        'TextBox130
        '
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox130, "TextBox130")
        Me.TextBox130.Name = "TextBox130"
        '
        'TextBox131
        '
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox131, "TextBox131")
        Me.TextBox131.Name = "TextBox131"
        '
        'TextBox132
        '
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox132, "TextBox132")
        Me.TextBox132.Name = "TextBox132"
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox133, "TextBox133")
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox134, "TextBox134")
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox135, "TextBox135")
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox136, "TextBox136")
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox137, "TextBox137")
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        '
        'TextBox138
        '
        resources.ApplyResources(Me.TextBox138, "TextBox138")
        Me.TextBox138.Name = "TextBox138"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.TextBox139)
        Me.Panel14.Controls.Add(Me.TextBox140)
        Me.Panel14.Controls.Add(Me.TextBox141)
        Me.Panel14.Controls.Add(Me.TextBox142)
        Me.Panel14.Controls.Add(Me.TextBox143)
        Me.Panel14.Controls.Add(Me.TextBox144)
        Me.Panel14.Controls.Add(Me.TextBox145)
        Me.Panel14.Controls.Add(Me.TextBox146)
        Me.Panel14.Controls.Add(Me.TextBox147)
        Me.Panel14.Controls.Add(Me.TextBox148)
        Me.Panel14.Controls.Add(Me.TextBox149)
        Me.Panel14.Controls.Add(Me.TextBox150)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'TextBox139
        '
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox139, "TextBox139")
        Me.TextBox139.Name = "TextBox139"
        '
        'TextBox140
        '
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox140, "TextBox140")
        Me.TextBox140.Name = "TextBox140"
        '
        'TextBox141
        '
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox141, "TextBox141")
        Me.TextBox141.Name = "TextBox141"
        '
        'TextBox142
        '
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox142, "TextBox142")
        Me.TextBox142.Name = "TextBox142"
        '
        'TextBox143
        '
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox143, "TextBox143")
        Me.TextBox143.Name = "TextBox143"
        '
        'TextBox144
        '
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox144, "TextBox144")
        Me.TextBox144.Name = "TextBox144"
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox145, "TextBox145")
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox146, "TextBox146")
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox147, "TextBox147")
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox148, "TextBox148")
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox149, "TextBox149")
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        '
        'TextBox150
        '
        resources.ApplyResources(Me.TextBox150, "TextBox150")
        Me.TextBox150.Name = "TextBox150"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Name = "ComboBox4"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Name = "ComboBox5"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Panel15)
        Me.GroupBox15.Controls.Add(Me.CheckBox81)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.GroupBox17)
        Me.Panel15.Controls.Add(Me.GroupBox16)
        Me.Panel15.Controls.Add(Me.ComboBox30)
        Me.Panel15.Controls.Add(Me.ComboBox29)
        Me.Panel15.Controls.Add(Me.ComboBox28)
        Me.Panel15.Controls.Add(Me.ComboBox27)
        Me.Panel15.Controls.Add(Me.Label35)
        Me.Panel15.Controls.Add(Me.Label36)
        Me.Panel15.Controls.Add(Me.Label34)
        Me.Panel15.Controls.Add(Me.Label33)
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Controls.Add(Me.IpAddr4)
        Me.Panel15.Controls.Add(Me.IpAddr3)
        Me.Panel15.Controls.Add(Me.IpAddr2)
        Me.Panel15.Controls.Add(Me.IpAddr1)
        Me.Panel15.Controls.Add(Me.Label28)
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Controls.Add(Me.Label30)
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Controls.Add(Me.Label32)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Panel21)
        Me.GroupBox17.Controls.Add(Me.Label42)
        Me.GroupBox17.Controls.Add(Me.Panel22)
        Me.GroupBox17.Controls.Add(Me.Label43)
        Me.GroupBox17.Controls.Add(Me.Panel23)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.Panel24)
        Me.GroupBox17.Controls.Add(Me.Label45)
        Me.GroupBox17.Controls.Add(Me.ComboBox32)
        Me.GroupBox17.Controls.Add(Me.Label46)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.MAC246)
        Me.Panel21.Controls.Add(Me.MAC245)
        Me.Panel21.Controls.Add(Me.MAC244)
        Me.Panel21.Controls.Add(Me.MAC243)
        Me.Panel21.Controls.Add(Me.MAC242)
        Me.Panel21.Controls.Add(Me.MAC241)
        Me.Panel21.Controls.Add(Me.TextBox62)
        Me.Panel21.Controls.Add(Me.TextBox63)
        Me.Panel21.Controls.Add(Me.TextBox64)
        Me.Panel21.Controls.Add(Me.TextBox65)
        Me.Panel21.Controls.Add(Me.TextBox66)
        Me.Panel21.Controls.Add(Me.TextBox67)
        resources.ApplyResources(Me.Panel21, "Panel21")
        Me.Panel21.Name = "Panel21"
        '
        'MAC246
        '
        Me.MAC246.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC246, "MAC246")
        Me.MAC246.Name = "MAC246"
        '
        'MAC245
        '
        Me.MAC245.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC245, "MAC245")
        Me.MAC245.Name = "MAC245"
        '
        'MAC244
        '
        Me.MAC244.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC244, "MAC244")
        Me.MAC244.Name = "MAC244"
        '
        'MAC243
        '
        Me.MAC243.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC243, "MAC243")
        Me.MAC243.Name = "MAC243"
        '
        'MAC242
        '
        Me.MAC242.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC242, "MAC242")
        Me.MAC242.Name = "MAC242"
        '
        'MAC241
        '
        Me.MAC241.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC241, "MAC241")
        Me.MAC241.Name = "MAC241"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox62, "TextBox62")
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox63, "TextBox63")
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox64, "TextBox64")
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox65, "TextBox65")
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        '
        'TextBox67
        '
        resources.ApplyResources(Me.TextBox67, "TextBox67")
        Me.TextBox67.Name = "TextBox67"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Name = "Label42"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.MAC236)
        Me.Panel22.Controls.Add(Me.MAC235)
        Me.Panel22.Controls.Add(Me.MAC234)
        Me.Panel22.Controls.Add(Me.MAC233)
        Me.Panel22.Controls.Add(Me.MAC232)
        Me.Panel22.Controls.Add(Me.MAC231)
        Me.Panel22.Controls.Add(Me.TextBox74)
        Me.Panel22.Controls.Add(Me.TextBox75)
        Me.Panel22.Controls.Add(Me.TextBox76)
        Me.Panel22.Controls.Add(Me.TextBox77)
        Me.Panel22.Controls.Add(Me.TextBox78)
        Me.Panel22.Controls.Add(Me.TextBox79)
        resources.ApplyResources(Me.Panel22, "Panel22")
        Me.Panel22.Name = "Panel22"
        '
        'MAC236
        '
        Me.MAC236.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC236, "MAC236")
        Me.MAC236.Name = "MAC236"
        '
        'MAC235
        '
        Me.MAC235.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC235, "MAC235")
        Me.MAC235.Name = "MAC235"
        '
        'MAC234
        '
        Me.MAC234.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC234, "MAC234")
        Me.MAC234.Name = "MAC234"
        '
        'MAC233
        '
        Me.MAC233.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC233, "MAC233")
        Me.MAC233.Name = "MAC233"
        '
        'MAC232
        '
        Me.MAC232.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC232, "MAC232")
        Me.MAC232.Name = "MAC232"
        '
        'MAC231
        '
        Me.MAC231.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC231, "MAC231")
        Me.MAC231.Name = "MAC231"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox74, "TextBox74")
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox75, "TextBox75")
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox76, "TextBox76")
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox77, "TextBox77")
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox78, "TextBox78")
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        '
        'TextBox79
        '
        resources.ApplyResources(Me.TextBox79, "TextBox79")
        Me.TextBox79.Name = "TextBox79"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Name = "Label43"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.MAC226)
        Me.Panel23.Controls.Add(Me.MAC225)
        Me.Panel23.Controls.Add(Me.MAC224)
        Me.Panel23.Controls.Add(Me.MAC223)
        Me.Panel23.Controls.Add(Me.MAC222)
        Me.Panel23.Controls.Add(Me.MAC221)
        Me.Panel23.Controls.Add(Me.TextBox86)
        Me.Panel23.Controls.Add(Me.TextBox87)
        Me.Panel23.Controls.Add(Me.TextBox88)
        Me.Panel23.Controls.Add(Me.TextBox89)
        Me.Panel23.Controls.Add(Me.TextBox90)
        Me.Panel23.Controls.Add(Me.TextBox91)
        resources.ApplyResources(Me.Panel23, "Panel23")
        Me.Panel23.Name = "Panel23"
        '
        'MAC226
        '
        Me.MAC226.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC226, "MAC226")
        Me.MAC226.Name = "MAC226"
        '
        'MAC225
        '
        Me.MAC225.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC225, "MAC225")
        Me.MAC225.Name = "MAC225"
        '
        'MAC224
        '
        Me.MAC224.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC224, "MAC224")
        Me.MAC224.Name = "MAC224"
        '
        'MAC223
        '
        Me.MAC223.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC223, "MAC223")
        Me.MAC223.Name = "MAC223"
        '
        'MAC222
        '
        Me.MAC222.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC222, "MAC222")
        Me.MAC222.Name = "MAC222"
        '
        'MAC221
        '
        Me.MAC221.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC221, "MAC221")
        Me.MAC221.Name = "MAC221"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox86, "TextBox86")
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox87, "TextBox87")
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox88, "TextBox88")
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox89, "TextBox89")
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox90, "TextBox90")
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        '
        'TextBox91
        '
        resources.ApplyResources(Me.TextBox91, "TextBox91")
        Me.TextBox91.Name = "TextBox91"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.MAC216)
        Me.Panel24.Controls.Add(Me.MAC215)
        Me.Panel24.Controls.Add(Me.MAC214)
        Me.Panel24.Controls.Add(Me.MAC213)
        Me.Panel24.Controls.Add(Me.MAC212)
        Me.Panel24.Controls.Add(Me.MAC211)
        Me.Panel24.Controls.Add(Me.TextBox98)
        Me.Panel24.Controls.Add(Me.TextBox99)
        Me.Panel24.Controls.Add(Me.TextBox100)
        Me.Panel24.Controls.Add(Me.TextBox101)
        Me.Panel24.Controls.Add(Me.TextBox102)
        Me.Panel24.Controls.Add(Me.TextBox103)
        resources.ApplyResources(Me.Panel24, "Panel24")
        Me.Panel24.Name = "Panel24"
        '
        'MAC216
        '
        Me.MAC216.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC216, "MAC216")
        Me.MAC216.Name = "MAC216"
        '
        'MAC215
        '
        Me.MAC215.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC215, "MAC215")
        Me.MAC215.Name = "MAC215"
        '
        'MAC214
        '
        Me.MAC214.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC214, "MAC214")
        Me.MAC214.Name = "MAC214"
        '
        'MAC213
        '
        Me.MAC213.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC213, "MAC213")
        Me.MAC213.Name = "MAC213"
        '
        'MAC212
        '
        Me.MAC212.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC212, "MAC212")
        Me.MAC212.Name = "MAC212"
        '
        'MAC211
        '
        Me.MAC211.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC211, "MAC211")
        Me.MAC211.Name = "MAC211"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox98, "TextBox98")
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox99, "TextBox99")
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox100, "TextBox100")
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox101, "TextBox101")
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox102, "TextBox102")
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        '
        'TextBox103
        '
        resources.ApplyResources(Me.TextBox103, "TextBox103")
        Me.TextBox103.Name = "TextBox103"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Name = "Label45"
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Name = "ComboBox32"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Panel20)
        Me.GroupBox16.Controls.Add(Me.Label41)
        Me.GroupBox16.Controls.Add(Me.Panel19)
        Me.GroupBox16.Controls.Add(Me.Label40)
        Me.GroupBox16.Controls.Add(Me.Panel18)
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.Panel17)
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.ComboBox31)
        Me.GroupBox16.Controls.Add(Me.Label37)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.MAC146)
        Me.Panel20.Controls.Add(Me.MAC145)
        Me.Panel20.Controls.Add(Me.MAC144)
        Me.Panel20.Controls.Add(Me.MAC143)
        Me.Panel20.Controls.Add(Me.MAC142)
        Me.Panel20.Controls.Add(Me.MAC141)
        Me.Panel20.Controls.Add(Me.TextBox50)
        Me.Panel20.Controls.Add(Me.TextBox51)
        Me.Panel20.Controls.Add(Me.TextBox52)
        Me.Panel20.Controls.Add(Me.TextBox53)
        Me.Panel20.Controls.Add(Me.TextBox54)
        Me.Panel20.Controls.Add(Me.TextBox55)
        resources.ApplyResources(Me.Panel20, "Panel20")
        Me.Panel20.Name = "Panel20"
        '
        'MAC146
        '
        Me.MAC146.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC146, "MAC146")
        Me.MAC146.Name = "MAC146"
        '
        'MAC145
        '
        Me.MAC145.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC145, "MAC145")
        Me.MAC145.Name = "MAC145"
        '
        'MAC144
        '
        Me.MAC144.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC144, "MAC144")
        Me.MAC144.Name = "MAC144"
        '
        'MAC143
        '
        Me.MAC143.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC143, "MAC143")
        Me.MAC143.Name = "MAC143"
        '
        'MAC142
        '
        Me.MAC142.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC142, "MAC142")
        Me.MAC142.Name = "MAC142"
        '
        'MAC141
        '
        Me.MAC141.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC141, "MAC141")
        Me.MAC141.Name = "MAC141"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        '
        'TextBox55
        '
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        Me.TextBox55.Name = "TextBox55"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Name = "Label41"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.MAC136)
        Me.Panel19.Controls.Add(Me.MAC135)
        Me.Panel19.Controls.Add(Me.MAC134)
        Me.Panel19.Controls.Add(Me.MAC133)
        Me.Panel19.Controls.Add(Me.MAC132)
        Me.Panel19.Controls.Add(Me.MAC131)
        Me.Panel19.Controls.Add(Me.TextBox38)
        Me.Panel19.Controls.Add(Me.TextBox39)
        Me.Panel19.Controls.Add(Me.TextBox40)
        Me.Panel19.Controls.Add(Me.TextBox41)
        Me.Panel19.Controls.Add(Me.TextBox42)
        Me.Panel19.Controls.Add(Me.TextBox43)
        resources.ApplyResources(Me.Panel19, "Panel19")
        Me.Panel19.Name = "Panel19"
        '
        'MAC136
        '
        Me.MAC136.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC136, "MAC136")
        Me.MAC136.Name = "MAC136"
        '
        'MAC135
        '
        Me.MAC135.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC135, "MAC135")
        Me.MAC135.Name = "MAC135"
        '
        'MAC134
        '
        Me.MAC134.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC134, "MAC134")
        Me.MAC134.Name = "MAC134"
        '
        'MAC133
        '
        Me.MAC133.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC133, "MAC133")
        Me.MAC133.Name = "MAC133"
        '
        'MAC132
        '
        Me.MAC132.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC132, "MAC132")
        Me.MAC132.Name = "MAC132"
        '
        'MAC131
        '
        Me.MAC131.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC131, "MAC131")
        Me.MAC131.Name = "MAC131"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        '
        'TextBox43
        '
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.MAC126)
        Me.Panel18.Controls.Add(Me.MAC125)
        Me.Panel18.Controls.Add(Me.MAC124)
        Me.Panel18.Controls.Add(Me.MAC123)
        Me.Panel18.Controls.Add(Me.MAC122)
        Me.Panel18.Controls.Add(Me.MAC121)
        Me.Panel18.Controls.Add(Me.TextBox26)
        Me.Panel18.Controls.Add(Me.TextBox27)
        Me.Panel18.Controls.Add(Me.TextBox28)
        Me.Panel18.Controls.Add(Me.TextBox29)
        Me.Panel18.Controls.Add(Me.TextBox30)
        Me.Panel18.Controls.Add(Me.TextBox31)
        resources.ApplyResources(Me.Panel18, "Panel18")
        Me.Panel18.Name = "Panel18"
        '
        'MAC126
        '
        Me.MAC126.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC126, "MAC126")
        Me.MAC126.Name = "MAC126"
        '
        'MAC125
        '
        Me.MAC125.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC125, "MAC125")
        Me.MAC125.Name = "MAC125"
        '
        'MAC124
        '
        Me.MAC124.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC124, "MAC124")
        Me.MAC124.Name = "MAC124"
        '
        'MAC123
        '
        Me.MAC123.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC123, "MAC123")
        Me.MAC123.Name = "MAC123"
        '
        'MAC122
        '
        Me.MAC122.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC122, "MAC122")
        Me.MAC122.Name = "MAC122"
        '
        'MAC121
        '
        Me.MAC121.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC121, "MAC121")
        Me.MAC121.Name = "MAC121"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        '
        'TextBox31
        '
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.MAC116)
        Me.Panel17.Controls.Add(Me.MAC115)
        Me.Panel17.Controls.Add(Me.MAC114)
        Me.Panel17.Controls.Add(Me.MAC113)
        Me.Panel17.Controls.Add(Me.MAC112)
        Me.Panel17.Controls.Add(Me.MAC111)
        Me.Panel17.Controls.Add(Me.TextBox14)
        Me.Panel17.Controls.Add(Me.TextBox15)
        Me.Panel17.Controls.Add(Me.TextBox16)
        Me.Panel17.Controls.Add(Me.TextBox17)
        Me.Panel17.Controls.Add(Me.TextBox18)
        Me.Panel17.Controls.Add(Me.TextBox19)
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Name = "Panel17"
        '
        'MAC116
        '
        Me.MAC116.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC116, "MAC116")
        Me.MAC116.Name = "MAC116"
        '
        'MAC115
        '
        Me.MAC115.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC115, "MAC115")
        Me.MAC115.Name = "MAC115"
        '
        'MAC114
        '
        Me.MAC114.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC114, "MAC114")
        Me.MAC114.Name = "MAC114"
        '
        'MAC113
        '
        Me.MAC113.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC113, "MAC113")
        Me.MAC113.Name = "MAC113"
        '
        'MAC112
        '
        Me.MAC112.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC112, "MAC112")
        Me.MAC112.Name = "MAC112"
        '
        'MAC111
        '
        Me.MAC111.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC111, "MAC111")
        Me.MAC111.Name = "MAC111"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        '
        'TextBox19
        '
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Name = "ComboBox31"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Name = "ComboBox30"
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Name = "ComboBox29"
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Name = "ComboBox28"
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Name = "ComboBox27"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Name = "Label35"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Name = "Label36"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.MAC6)
        Me.Panel16.Controls.Add(Me.MAC5)
        Me.Panel16.Controls.Add(Me.MAC4)
        Me.Panel16.Controls.Add(Me.MAC3)
        Me.Panel16.Controls.Add(Me.MAC2)
        Me.Panel16.Controls.Add(Me.MAC1)
        Me.Panel16.Controls.Add(Me.TextBox2)
        Me.Panel16.Controls.Add(Me.TextBox8)
        Me.Panel16.Controls.Add(Me.TextBox10)
        Me.Panel16.Controls.Add(Me.TextBox7)
        Me.Panel16.Controls.Add(Me.TextBox6)
        Me.Panel16.Controls.Add(Me.TextBox3)
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Name = "Panel16"
        '
        'MAC6
        '
        Me.MAC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC6, "MAC6")
        Me.MAC6.Name = "MAC6"
        '
        'MAC5
        '
        Me.MAC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC5, "MAC5")
        Me.MAC5.Name = "MAC5"
        '
        'MAC4
        '
        Me.MAC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC4, "MAC4")
        Me.MAC4.Name = "MAC4"
        '
        'MAC3
        '
        Me.MAC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC3, "MAC3")
        Me.MAC3.Name = "MAC3"
        '
        'MAC2
        '
        Me.MAC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC2, "MAC2")
        Me.MAC2.Name = "MAC2"
        '
        'MAC1
        '
        Me.MAC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MAC1, "MAC1")
        Me.MAC1.Name = "MAC1"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'IpAddr4
        '
        Me.IpAddr4.Addr1 = CType(192, Long)
        Me.IpAddr4.Addr2 = CType(168, Long)
        Me.IpAddr4.Addr3 = CType(0, Long)
        Me.IpAddr4.Addr4 = CType(1, Long)
        Me.IpAddr4.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.IpAddr4, "IpAddr4")
        Me.IpAddr4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IpAddr4.IpAddress = "192.168.0.1"
        Me.IpAddr4.Name = "IpAddr4"
        '
        'IpAddr3
        '
        Me.IpAddr3.Addr1 = CType(192, Long)
        Me.IpAddr3.Addr2 = CType(168, Long)
        Me.IpAddr3.Addr3 = CType(0, Long)
        Me.IpAddr3.Addr4 = CType(1, Long)
        Me.IpAddr3.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.IpAddr3, "IpAddr3")
        Me.IpAddr3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IpAddr3.IpAddress = "192.168.0.1"
        Me.IpAddr3.Name = "IpAddr3"
        '
        'IpAddr2
        '
        Me.IpAddr2.Addr1 = CType(192, Long)
        Me.IpAddr2.Addr2 = CType(168, Long)
        Me.IpAddr2.Addr3 = CType(0, Long)
        Me.IpAddr2.Addr4 = CType(1, Long)
        Me.IpAddr2.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.IpAddr2, "IpAddr2")
        Me.IpAddr2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IpAddr2.IpAddress = "192.168.0.1"
        Me.IpAddr2.Name = "IpAddr2"
        '
        'IpAddr1
        '
        Me.IpAddr1.Addr1 = CType(192, Long)
        Me.IpAddr1.Addr2 = CType(168, Long)
        Me.IpAddr1.Addr3 = CType(0, Long)
        Me.IpAddr1.Addr4 = CType(1, Long)
        Me.IpAddr1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.IpAddr1, "IpAddr1")
        Me.IpAddr1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IpAddr1.IpAddress = "192.168.0.1"
        Me.IpAddr1.Name = "IpAddr1"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Name = "Label30"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Name = "Label32"
        '
        'CheckBox81
        '
        resources.ApplyResources(Me.CheckBox81, "CheckBox81")
        Me.CheckBox81.Checked = True
        Me.CheckBox81.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox81.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel33)
        Me.GroupBox7.Controls.Add(Me.Panel34)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Panel35)
        Me.GroupBox7.Controls.Add(Me.Panel36)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Panel37)
        Me.GroupBox7.Controls.Add(Me.Panel38)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.Panel39)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.Panel40)
        Me.GroupBox7.Controls.Add(Me.Label50)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.TextBox247)
        Me.Panel33.Controls.Add(Me.TextBox248)
        Me.Panel33.Controls.Add(Me.TextBox249)
        Me.Panel33.Controls.Add(Me.TextBox250)
        Me.Panel33.Controls.Add(Me.TextBox251)
        Me.Panel33.Controls.Add(Me.TextBox252)
        Me.Panel33.Controls.Add(Me.TextBox253)
        Me.Panel33.Controls.Add(Me.TextBox254)
        Me.Panel33.Controls.Add(Me.TextBox255)
        Me.Panel33.Controls.Add(Me.TextBox256)
        Me.Panel33.Controls.Add(Me.TextBox257)
        Me.Panel33.Controls.Add(Me.TextBox258)
        resources.ApplyResources(Me.Panel33, "Panel33")
        Me.Panel33.Name = "Panel33"
        '
        'TextBox247
        '
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox247, "TextBox247")
        Me.TextBox247.Name = "TextBox247"
        '
        'TextBox248
        '
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox248, "TextBox248")
        Me.TextBox248.Name = "TextBox248"
        '
        'TextBox249
        '
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox249, "TextBox249")
        Me.TextBox249.Name = "TextBox249"
        '
        'TextBox250
        '
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox250, "TextBox250")
        Me.TextBox250.Name = "TextBox250"
        '
        'TextBox251
        '
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox251, "TextBox251")
        Me.TextBox251.Name = "TextBox251"
        '
        'TextBox252
        '
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox252, "TextBox252")
        Me.TextBox252.Name = "TextBox252"
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox253, "TextBox253")
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.ReadOnly = True
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox254, "TextBox254")
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.ReadOnly = True
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox255, "TextBox255")
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.ReadOnly = True
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox256, "TextBox256")
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.ReadOnly = True
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox257, "TextBox257")
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.ReadOnly = True
        '
        'TextBox258
        '
        resources.ApplyResources(Me.TextBox258, "TextBox258")
        Me.TextBox258.Name = "TextBox258"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.TextBox259)
        Me.Panel34.Controls.Add(Me.TextBox260)
        Me.Panel34.Controls.Add(Me.TextBox261)
        Me.Panel34.Controls.Add(Me.TextBox262)
        Me.Panel34.Controls.Add(Me.TextBox263)
        Me.Panel34.Controls.Add(Me.TextBox264)
        Me.Panel34.Controls.Add(Me.TextBox265)
        Me.Panel34.Controls.Add(Me.TextBox266)
        Me.Panel34.Controls.Add(Me.TextBox267)
        Me.Panel34.Controls.Add(Me.TextBox268)
        Me.Panel34.Controls.Add(Me.TextBox269)
        Me.Panel34.Controls.Add(Me.TextBox270)
        resources.ApplyResources(Me.Panel34, "Panel34")
        Me.Panel34.Name = "Panel34"
        '
        'TextBox259
        '
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox259, "TextBox259")
        Me.TextBox259.Name = "TextBox259"
        '
        'TextBox260
        '
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox260, "TextBox260")
        Me.TextBox260.Name = "TextBox260"
        '
        'TextBox261
        '
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox261, "TextBox261")
        Me.TextBox261.Name = "TextBox261"
        '
        'TextBox262
        '
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox262, "TextBox262")
        Me.TextBox262.Name = "TextBox262"
        '
        'TextBox263
        '
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox263, "TextBox263")
        Me.TextBox263.Name = "TextBox263"
        '
        'TextBox264
        '
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox264, "TextBox264")
        Me.TextBox264.Name = "TextBox264"
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox265, "TextBox265")
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.ReadOnly = True
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox266, "TextBox266")
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.ReadOnly = True
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox267, "TextBox267")
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.ReadOnly = True
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox268, "TextBox268")
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.ReadOnly = True
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox269, "TextBox269")
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.ReadOnly = True
        '
        'TextBox270
        '
        resources.ApplyResources(Me.TextBox270, "TextBox270")
        Me.TextBox270.Name = "TextBox270"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.TextBox271)
        Me.Panel35.Controls.Add(Me.TextBox272)
        Me.Panel35.Controls.Add(Me.TextBox273)
        Me.Panel35.Controls.Add(Me.TextBox274)
        Me.Panel35.Controls.Add(Me.TextBox275)
        Me.Panel35.Controls.Add(Me.TextBox276)
        Me.Panel35.Controls.Add(Me.TextBox277)
        Me.Panel35.Controls.Add(Me.TextBox278)
        Me.Panel35.Controls.Add(Me.TextBox279)
        Me.Panel35.Controls.Add(Me.TextBox280)
        Me.Panel35.Controls.Add(Me.TextBox281)
        Me.Panel35.Controls.Add(Me.TextBox282)
        resources.ApplyResources(Me.Panel35, "Panel35")
        Me.Panel35.Name = "Panel35"
        '
        'TextBox271
        '
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox271, "TextBox271")
        Me.TextBox271.Name = "TextBox271"
        '
        'TextBox272
        '
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox272, "TextBox272")
        Me.TextBox272.Name = "TextBox272"
        '
        'TextBox273
        '
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox273, "TextBox273")
        Me.TextBox273.Name = "TextBox273"
        '
        'TextBox274
        '
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox274, "TextBox274")
        Me.TextBox274.Name = "TextBox274"
        '
        'TextBox275
        '
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox275, "TextBox275")
        Me.TextBox275.Name = "TextBox275"
        '
        'TextBox276
        '
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox276, "TextBox276")
        Me.TextBox276.Name = "TextBox276"
        '
        'TextBox277
        '
        Me.TextBox277.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox277, "TextBox277")
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.ReadOnly = True
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox278, "TextBox278")
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.ReadOnly = True
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox279, "TextBox279")
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.ReadOnly = True
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox280, "TextBox280")
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.ReadOnly = True
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox281, "TextBox281")
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.ReadOnly = True
        '
        'TextBox282
        '
        resources.ApplyResources(Me.TextBox282, "TextBox282")
        Me.TextBox282.Name = "TextBox282"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.TextBox283)
        Me.Panel36.Controls.Add(Me.TextBox284)
        Me.Panel36.Controls.Add(Me.TextBox285)
        Me.Panel36.Controls.Add(Me.TextBox286)
        Me.Panel36.Controls.Add(Me.TextBox287)
        Me.Panel36.Controls.Add(Me.TextBox288)
        Me.Panel36.Controls.Add(Me.TextBox289)
        Me.Panel36.Controls.Add(Me.TextBox290)
        Me.Panel36.Controls.Add(Me.TextBox291)
        Me.Panel36.Controls.Add(Me.TextBox292)
        Me.Panel36.Controls.Add(Me.TextBox293)
        Me.Panel36.Controls.Add(Me.TextBox294)
        resources.ApplyResources(Me.Panel36, "Panel36")
        Me.Panel36.Name = "Panel36"
        '
        'TextBox283
        '
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox283, "TextBox283")
        Me.TextBox283.Name = "TextBox283"
        '
        'TextBox284
        '
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox284, "TextBox284")
        Me.TextBox284.Name = "TextBox284"
        '
        'TextBox285
        '
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox285, "TextBox285")
        Me.TextBox285.Name = "TextBox285"
        '
        'TextBox286
        '
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox286, "TextBox286")
        Me.TextBox286.Name = "TextBox286"
        '
        'TextBox287
        '
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox287, "TextBox287")
        Me.TextBox287.Name = "TextBox287"
        '
        'TextBox288
        '
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox288, "TextBox288")
        Me.TextBox288.Name = "TextBox288"
        '
        'TextBox289
        '
        Me.TextBox289.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox289.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox289, "TextBox289")
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.ReadOnly = True
        '
        'TextBox290
        '
        Me.TextBox290.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox290.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox290, "TextBox290")
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.ReadOnly = True
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox291, "TextBox291")
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.ReadOnly = True
        '
        'TextBox292
        '
        Me.TextBox292.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox292.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox292, "TextBox292")
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.ReadOnly = True
        '
        'TextBox293
        '
        Me.TextBox293.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox293.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox293, "TextBox293")
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.ReadOnly = True
        '
        'TextBox294
        '
        resources.ApplyResources(Me.TextBox294, "TextBox294")
        Me.TextBox294.Name = "TextBox294"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Name = "Label27"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.TextBox295)
        Me.Panel37.Controls.Add(Me.TextBox296)
        Me.Panel37.Controls.Add(Me.TextBox297)
        Me.Panel37.Controls.Add(Me.TextBox298)
        Me.Panel37.Controls.Add(Me.TextBox299)
        Me.Panel37.Controls.Add(Me.TextBox300)
        Me.Panel37.Controls.Add(Me.TextBox301)
        Me.Panel37.Controls.Add(Me.TextBox302)
        Me.Panel37.Controls.Add(Me.TextBox303)
        Me.Panel37.Controls.Add(Me.TextBox304)
        Me.Panel37.Controls.Add(Me.TextBox305)
        Me.Panel37.Controls.Add(Me.TextBox306)
        resources.ApplyResources(Me.Panel37, "Panel37")
        Me.Panel37.Name = "Panel37"
        '
        'TextBox295
        '
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox295, "TextBox295")
        Me.TextBox295.Name = "TextBox295"
        '
        'TextBox296
        '
        Me.TextBox296.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox296, "TextBox296")
        Me.TextBox296.Name = "TextBox296"
        '
        'TextBox297
        '
        Me.TextBox297.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox297, "TextBox297")
        Me.TextBox297.Name = "TextBox297"
        '
        'TextBox298
        '
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox298, "TextBox298")
        Me.TextBox298.Name = "TextBox298"
        '
        'TextBox299
        '
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox299, "TextBox299")
        Me.TextBox299.Name = "TextBox299"
        '
        'TextBox300
        '
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox300, "TextBox300")
        Me.TextBox300.Name = "TextBox300"
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox301, "TextBox301")
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox302, "TextBox302")
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.ReadOnly = True
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox303, "TextBox303")
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.ReadOnly = True
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox304, "TextBox304")
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.ReadOnly = True
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox305, "TextBox305")
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.ReadOnly = True
        '
        'TextBox306
        '
        resources.ApplyResources(Me.TextBox306, "TextBox306")
        Me.TextBox306.Name = "TextBox306"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.TextBox307)
        Me.Panel38.Controls.Add(Me.TextBox308)
        Me.Panel38.Controls.Add(Me.TextBox309)
        Me.Panel38.Controls.Add(Me.TextBox310)
        Me.Panel38.Controls.Add(Me.TextBox311)
        Me.Panel38.Controls.Add(Me.TextBox312)
        Me.Panel38.Controls.Add(Me.TextBox313)
        Me.Panel38.Controls.Add(Me.TextBox314)
        Me.Panel38.Controls.Add(Me.TextBox315)
        Me.Panel38.Controls.Add(Me.TextBox316)
        Me.Panel38.Controls.Add(Me.TextBox317)
        Me.Panel38.Controls.Add(Me.TextBox318)
        resources.ApplyResources(Me.Panel38, "Panel38")
        Me.Panel38.Name = "Panel38"
        '
        'TextBox307
        '
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox307, "TextBox307")
        Me.TextBox307.Name = "TextBox307"
        '
        'TextBox308
        '
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox308, "TextBox308")
        Me.TextBox308.Name = "TextBox308"
        '
        'TextBox309
        '
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox309, "TextBox309")
        Me.TextBox309.Name = "TextBox309"
        '
        'TextBox310
        '
        Me.TextBox310.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox310, "TextBox310")
        Me.TextBox310.Name = "TextBox310"
        '
        'TextBox311
        '
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox311, "TextBox311")
        Me.TextBox311.Name = "TextBox311"
        '
        'TextBox312
        '
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox312, "TextBox312")
        Me.TextBox312.Name = "TextBox312"
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox313, "TextBox313")
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.ReadOnly = True
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox314, "TextBox314")
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.ReadOnly = True
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox315, "TextBox315")
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.ReadOnly = True
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox316, "TextBox316")
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.ReadOnly = True
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox317, "TextBox317")
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.ReadOnly = True
        '
        'TextBox318
        '
        resources.ApplyResources(Me.TextBox318, "TextBox318")
        Me.TextBox318.Name = "TextBox318"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Name = "Label48"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.TextBox319)
        Me.Panel39.Controls.Add(Me.TextBox320)
        Me.Panel39.Controls.Add(Me.TextBox321)
        Me.Panel39.Controls.Add(Me.TextBox322)
        Me.Panel39.Controls.Add(Me.TextBox323)
        Me.Panel39.Controls.Add(Me.TextBox324)
        Me.Panel39.Controls.Add(Me.TextBox325)
        Me.Panel39.Controls.Add(Me.TextBox326)
        Me.Panel39.Controls.Add(Me.TextBox327)
        Me.Panel39.Controls.Add(Me.TextBox328)
        Me.Panel39.Controls.Add(Me.TextBox329)
        Me.Panel39.Controls.Add(Me.TextBox330)
        resources.ApplyResources(Me.Panel39, "Panel39")
        Me.Panel39.Name = "Panel39"
        '
        'TextBox319
        '
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox319, "TextBox319")
        Me.TextBox319.Name = "TextBox319"
        '
        'TextBox320
        '
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox320, "TextBox320")
        Me.TextBox320.Name = "TextBox320"
        '
        'TextBox321
        '
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox321, "TextBox321")
        Me.TextBox321.Name = "TextBox321"
        '
        'TextBox322
        '
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox322, "TextBox322")
        Me.TextBox322.Name = "TextBox322"
        '
        'TextBox323
        '
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox323, "TextBox323")
        Me.TextBox323.Name = "TextBox323"
        '
        'TextBox324
        '
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox324, "TextBox324")
        Me.TextBox324.Name = "TextBox324"
        '
        'TextBox325
        '
        Me.TextBox325.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox325, "TextBox325")
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.ReadOnly = True
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox326, "TextBox326")
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.ReadOnly = True
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox327, "TextBox327")
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.ReadOnly = True
        '
        'TextBox328
        '
        Me.TextBox328.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox328.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox328, "TextBox328")
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.ReadOnly = True
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox329, "TextBox329")
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.ReadOnly = True
        '
        'TextBox330
        '
        resources.ApplyResources(Me.TextBox330, "TextBox330")
        Me.TextBox330.Name = "TextBox330"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Name = "Label49"
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.TextBox331)
        Me.Panel40.Controls.Add(Me.TextBox332)
        Me.Panel40.Controls.Add(Me.TextBox333)
        Me.Panel40.Controls.Add(Me.TextBox334)
        Me.Panel40.Controls.Add(Me.TextBox335)
        Me.Panel40.Controls.Add(Me.TextBox336)
        Me.Panel40.Controls.Add(Me.TextBox337)
        Me.Panel40.Controls.Add(Me.TextBox338)
        Me.Panel40.Controls.Add(Me.TextBox339)
        Me.Panel40.Controls.Add(Me.TextBox340)
        Me.Panel40.Controls.Add(Me.TextBox341)
        Me.Panel40.Controls.Add(Me.TextBox342)
        resources.ApplyResources(Me.Panel40, "Panel40")
        Me.Panel40.Name = "Panel40"
        '
        'TextBox331
        '
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox331, "TextBox331")
        Me.TextBox331.Name = "TextBox331"
        '
        'TextBox332
        '
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox332, "TextBox332")
        Me.TextBox332.Name = "TextBox332"
        '
        'TextBox333
        '
        Me.TextBox333.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox333, "TextBox333")
        Me.TextBox333.Name = "TextBox333"
        '
        'TextBox334
        '
        Me.TextBox334.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox334, "TextBox334")
        Me.TextBox334.Name = "TextBox334"
        '
        'TextBox335
        '
        Me.TextBox335.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox335, "TextBox335")
        Me.TextBox335.Name = "TextBox335"
        '
        'TextBox336
        '
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox336, "TextBox336")
        Me.TextBox336.Name = "TextBox336"
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox337, "TextBox337")
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.ReadOnly = True
        '
        'TextBox338
        '
        Me.TextBox338.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox338, "TextBox338")
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.ReadOnly = True
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox339, "TextBox339")
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.ReadOnly = True
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox340, "TextBox340")
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.ReadOnly = True
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox341, "TextBox341")
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.ReadOnly = True
        '
        'TextBox342
        '
        resources.ApplyResources(Me.TextBox342, "TextBox342")
        Me.TextBox342.Name = "TextBox342"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Name = "Label50"
        '
        'Frm_Net
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel5)
        Me.Name = "Frm_Net"
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents MAC246 As System.Windows.Forms.TextBox
    Friend WithEvents MAC245 As System.Windows.Forms.TextBox
    Friend WithEvents MAC244 As System.Windows.Forms.TextBox
    Friend WithEvents MAC243 As System.Windows.Forms.TextBox
    Friend WithEvents MAC242 As System.Windows.Forms.TextBox
    Friend WithEvents MAC241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents MAC236 As System.Windows.Forms.TextBox
    Friend WithEvents MAC235 As System.Windows.Forms.TextBox
    Friend WithEvents MAC234 As System.Windows.Forms.TextBox
    Friend WithEvents MAC233 As System.Windows.Forms.TextBox
    Friend WithEvents MAC232 As System.Windows.Forms.TextBox
    Friend WithEvents MAC231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents MAC226 As System.Windows.Forms.TextBox
    Friend WithEvents MAC225 As System.Windows.Forms.TextBox
    Friend WithEvents MAC224 As System.Windows.Forms.TextBox
    Friend WithEvents MAC223 As System.Windows.Forms.TextBox
    Friend WithEvents MAC222 As System.Windows.Forms.TextBox
    Friend WithEvents MAC221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents MAC216 As System.Windows.Forms.TextBox
    Friend WithEvents MAC215 As System.Windows.Forms.TextBox
    Friend WithEvents MAC214 As System.Windows.Forms.TextBox
    Friend WithEvents MAC213 As System.Windows.Forms.TextBox
    Friend WithEvents MAC212 As System.Windows.Forms.TextBox
    Friend WithEvents MAC211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents MAC146 As System.Windows.Forms.TextBox
    Friend WithEvents MAC145 As System.Windows.Forms.TextBox
    Friend WithEvents MAC144 As System.Windows.Forms.TextBox
    Friend WithEvents MAC143 As System.Windows.Forms.TextBox
    Friend WithEvents MAC142 As System.Windows.Forms.TextBox
    Friend WithEvents MAC141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents TextBox247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox253 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox254 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox255 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox257 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox258 As System.Windows.Forms.TextBox
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents TextBox259 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox260 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox261 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox262 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox263 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox264 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox265 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox266 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox267 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox268 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox269 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox270 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents TextBox271 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox272 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox273 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox274 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox275 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox276 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox277 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox278 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox279 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox289 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox290 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox291 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox292 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox293 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox294 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents TextBox295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox296 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox297 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
End Class
