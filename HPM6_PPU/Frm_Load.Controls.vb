Imports NorleNix
Partial Public Class Frm_Load
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checked by ReadValue through readLevel for index 4 of BigConfig_1350 against BigConfig_5000.
    ''' CheckBox56 reads the same index against BigConfig_5500, so the two form one pair for that
    ''' setting.
    ''' </summary>
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox37 reads index 196 against BigConfig_5000, and its partner CheckBox36 reads the same
    ''' index against BigConfig_5500. The odd-numbered boxes in this run take the Technician caption
    ''' in Linguister.
    ''' </summary>
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' From here to CheckBox20, each box is the BigConfig_5500 partner of an odd-numbered box
    ''' declared above. Each one reads the same config index as the box one number higher.
    ''' </summary>
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The caption is the only thing this file sets on GroupBox3. It holds no value that ReadValue
    ''' reads.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' EditConfig_31 shows index 4, EditConfig_30 index 200, EditConfig_29 index 199 and
    ''' EditConfig_28 index 191, all from BigConfig_1350. None of them has a CValueChange handler in
    ''' this file.
    ''' </summary>
    Friend WithEvents EditConfig_31 As UserControl.EditConfig_
    Friend WithEvents EditConfig_30 As UserControl.EditConfig_
    Friend WithEvents EditConfig_29 As UserControl.EditConfig_
    Friend WithEvents EditConfig_28 As UserControl.EditConfig_
    ''' <summary>
    ''' Holds position 0 of word 80, and CheckBox17_CheckedChanged mirrors it onto Panel9.Enabled.
    ''' CheckBox19 and CheckBox18 below hold positions 1 and 2 of the same word.
    ''' </summary>
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' EditConfig_25, EditConfig_26 and EditConfig_27 hold words 82, 83 and 81. In this file,
    ''' EditConfig_25 and EditConfig_27 get their views only from the rated-current handler.
    ''' </summary>
    Friend WithEvents EditConfig_25 As UserControl.EditConfig_
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_26 As UserControl.EditConfig_
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_27 As UserControl.EditConfig_
    ''' <summary>
    ''' Holds position 0 of word 75, and its handler mirrors it onto Panel8.Enabled. EditConfig_24,
    ''' EditConfig_22 and EditConfig_23 hold words 76, 77 and 78.
    ''' </summary>
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_22 As UserControl.EditConfig_
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_23 As UserControl.EditConfig_
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_24 As UserControl.EditConfig_
    ''' <summary>
    ''' Checked only when index 192 of BigConfig_1350 equals exactly 1. Its handler copies Checked
    ''' onto Panel3.Enabled.
    ''' </summary>
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' EditConfig_8 and EditConfig_9 hold indices 194 and 193. Only EditConfig_9 has a view handler
    ''' here, which scales the value against rated active power.
    ''' </summary>
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    ''' <summary>
    ''' EditConfig_1 holds index 1, the rated current. Its handler rewrites four threshold views
    ''' whose amp figures depend on it.
    ''' </summary>
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    ''' <summary>
    ''' EditConfig_0 through EditConfig_3 map one-to-one onto indices 0 to 3 of BigConfig_1350. They
    ''' are the only fields here whose number matches their index.
    ''' </summary>
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents EditConfig_0 As UserControl.EditConfig_
    ''' <summary>
    ''' EditConfig_32 and EditConfig_33 hold indices 197 and 198. CheckBox59/58 and CheckBox61/60
    ''' carry the level pairs for those same indices.
    ''' </summary>
    Friend WithEvents EditConfig_32 As UserControl.EditConfig_
    Friend WithEvents EditConfig_33 As UserControl.EditConfig_
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox38 is the technician box for word 201, and unlike the boxes above, its operator
    ''' partner CheckBox39 is one number higher. CheckBox11 holds position 0 of word 216.
    ''' </summary>
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_19 As UserControl.EditConfig_
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_20 As UserControl.EditConfig_
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_21 As UserControl.EditConfig_
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_16 As UserControl.EditConfig_
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_17 As UserControl.EditConfig_
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_18 As UserControl.EditConfig_
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_13 As UserControl.EditConfig_
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_14 As UserControl.EditConfig_
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_15 As UserControl.EditConfig_
    ''' <summary>
    ''' Holds position 0 of word 201 and drives Panel4.Enabled. ComboBox2 and ComboBox1 take the low
    ''' and high bytes of word 205.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_10 As UserControl.EditConfig_
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_12 As UserControl.EditConfig_
    ''' <summary>
    ''' CheckBox44, CheckBox42 and CheckBox40 are the technician boxes for words 216, 211 and 206.
    ''' Their operator partners CheckBox45, CheckBox43 and CheckBox41 are one number higher.
    ''' </summary>
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox62 and CheckBox63 read index 120 of BigConfig_1150 and pass 11 as the last argument
    ''' to readLevel. CheckBox67 shows the same index as a plain exactly-1 flag.
    ''' </summary>
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' EditConfig_36, EditConfig_35 and EditConfig_34 hold indices 145, 144 and 143 of
    ''' BigConfig_2400. These are the same three indices the level boxes below read.
    ''' </summary>
    Friend WithEvents EditConfig_36 As UserControl.EditConfig_
    Friend WithEvents EditConfig_35 As UserControl.EditConfig_
    Friend WithEvents EditConfig_34 As UserControl.EditConfig_
    ''' <summary>
    ''' CheckBox64 to CheckBox66 read indices 143 to 145 of BigConfig_2400 against BigConfig_5000.
    ''' CheckBox68 to CheckBox70 read the same indices against BigConfig_5500, with 95 as the last
    ''' readLevel argument.
    ''' </summary>
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Sets every caption for the current Common.Language. The three branches must touch the same
    ''' controls. A control set in one branch only would keep the previous language's caption after
    ''' a switch.
    ''' </summary>
    Public Sub Linguister()
        ' Only captions change here: Text on plain controls and CName on EditConfig_ fields. No
        ' Checked or CValue is written, so calling it again after a language switch leaves loaded
        ' values alone.
        If Common.Language = Common._Language.简体中文 Then
            ' These 25 boxes all take the Technician caption and the 25 from CheckBox20 onward
            ' take Operator. The same two sets are repeated in each branch.
            CheckBox21.Text = "技术员"
            CheckBox23.Text = "技术员"
            CheckBox25.Text = "技术员"
            CheckBox27.Text = "技术员"
            CheckBox57.Text = "技术员"
            CheckBox29.Text = "技术员"
            CheckBox31.Text = "技术员"
            CheckBox33.Text = "技术员"
            CheckBox35.Text = "技术员"
            CheckBox37.Text = "技术员"
            CheckBox59.Text = "技术员"
            CheckBox61.Text = "技术员"
            CheckBox53.Text = "技术员"
            CheckBox55.Text = "技术员"
            CheckBox62.Text = "技术员"
            CheckBox51.Text = "技术员"
            CheckBox47.Text = "技术员"
            CheckBox49.Text = "技术员"
            CheckBox38.Text = "技术员"
            CheckBox40.Text = "技术员"
            CheckBox42.Text = "技术员"
            CheckBox44.Text = "技术员"
            CheckBox64.Text = "技术员"
            CheckBox65.Text = "技术员"
            CheckBox66.Text = "技术员"
            ' Operator boxes are the ones ReadValue checks against BigConfig_5500. Most pair with
            ' the technician box one number higher (CheckBox20 with CheckBox21), but CheckBox39,
            ' 41, 43 and 45 sit one above theirs, and CheckBox68 to CheckBox70 pair with
            ' CheckBox64 to CheckBox66.
            CheckBox20.Text = "操作员"
            CheckBox22.Text = "操作员"
            CheckBox24.Text = "操作员"
            CheckBox26.Text = "操作员"
            CheckBox56.Text = "操作员"
            CheckBox28.Text = "操作员"
            CheckBox30.Text = "操作员"
            CheckBox32.Text = "操作员"
            CheckBox34.Text = "操作员"
            CheckBox36.Text = "操作员"
            CheckBox58.Text = "操作员"
            CheckBox60.Text = "操作员"
            CheckBox52.Text = "操作员"
            CheckBox54.Text = "操作员"
            CheckBox63.Text = "操作员"
            CheckBox50.Text = "操作员"
            CheckBox46.Text = "操作员"
            CheckBox48.Text = "操作员"
            CheckBox39.Text = "操作员"
            CheckBox41.Text = "操作员"
            CheckBox43.Text = "操作员"
            CheckBox45.Text = "操作员"
            CheckBox68.Text = "操作员"
            CheckBox69.Text = "操作员"
            CheckBox70.Text = "操作员"
            GroupBox3.Text = "发电带载"
            ' EditConfig_ captions go through CName, while plain CheckBox, Label and GroupBox
            ' captions go through Text.
            EditConfig_0.CName = "电流互感器变比"
            ' Rated current; its value feeds the amp part of the EditConfig_24, EditConfig_22,
            ' EditConfig_27 and EditConfig_25 views.
            EditConfig_1.CName = "满载额定电流"
            ' Rated active power; it is the P in the power-factor view of EditConfig_3 and the
            ' base for the kW figures of EditConfig_6 and EditConfig_9.
            EditConfig_2.CName = "额定有功功率"
            EditConfig_3.CName = "额定无功功率"
            ' Placed with the basic ratings in the caption order, but its value comes from index
            ' 4. That index also backs the CheckBox57/CheckBox56 level pair.
            EditConfig_31.CName = "接地电流互感器变比"
            ' EditConfig_4, EditConfig_5 and EditConfig_28 show consecutive indices 189, 190 and
            ' 191, even though their numbers are not consecutive.
            EditConfig_4.CName = "带载斜率"
            EditConfig_5.CName = "带载斜率延时点"
            EditConfig_28.CName = "带载斜率延时值"
            ' A whole-percent field at index 195, shown as a percent of rated active power in kW
            ' by its own handler.
            EditConfig_6.CName = "降功率设置"
            EditConfig_7.CName = "卸载斜率"
            EditConfig_32.CName = "卸载斜率延时点"
            EditConfig_33.CName = "卸载斜率延时值"
            ' EditConfig_29 and EditConfig_30 hold indices 199 and 200. The level pairs
            ' CheckBox53/52 and CheckBox55/54 read those same indices.
            EditConfig_29.CName = "加载起始偏移点"
            EditConfig_30.CName = "卸载起始偏移点"
            ' The caption sits among BigConfig_1350 fields, yet ReadValue fills this box from
            ' BigConfig_1150 index 120.
            CheckBox67.Text = "三相三线两表法"
            ' The three reserve powers come from BigConfig_2400 indices 143 to 145 rather than
            ' from BigConfig_1350.
            EditConfig_34.CName = "保留功率1"
            EditConfig_35.CName = "保留功率2"
            EditConfig_36.CName = "保留功率3"
            ' CheckBox3 mirrors index 192 and gates Panel3. The generic captions that follow
            ' belong to EditConfig_9 and EditConfig_8, indices 193 and 194.
            CheckBox3.Text = "卸载失败分闸"
            ' These generic captions (threshold, delay) repeat for each alarm block. The control
            ' number, not the caption, tells which alarm a field belongs to.
            EditConfig_9.CName = "阈值"
            EditConfig_8.CName = "延时值"
            ' Each alarm block follows one pattern: an enabling tick, auto-answer and self-lock
            ' ticks, threshold, return and delay fields, and two labels. CheckBox14 here enables
            ' Panel8.
            CheckBox14.Text = "接地故障1"
            ' Auto-answer is position 1 of word 75 and self-lock is position 2. Their order here
            ' does not follow the checkbox numbers.
            CheckBox16.Text = "自动应答"
            CheckBox15.Text = "报警自锁"
            ' Of the three numeric fields in this block, only the threshold has its own view
            ' handler. The return value's view is written only when rated current changes.
            EditConfig_24.CName = "阈值"
            EditConfig_22.CName = "返回值"
            EditConfig_23.CName = "延时值"
            Label10.Text = "报警类型"
            Label9.Text = "有限范围"
            ' Second earth-fault block; CheckBox17 enables Panel9.
            CheckBox17.Text = "接地故障2"
            ' CheckBox19 and CheckBox18 read positions 1 and 2 of word 80, in the same pattern as
            ' the first earth-fault block.
            CheckBox19.Text = "自动应答"
            CheckBox18.Text = "报警自锁"
            EditConfig_27.CName = "阈值"
            EditConfig_25.CName = "返回值"
            EditConfig_26.CName = "延时值"
            Label12.Text = "报警类型"
            Label11.Text = "有限范围"
            ' CheckBox1 enables Panel4; its threshold, return and delay fields are EditConfig_12,
            ' 10 and 11.
            CheckBox1.Text = "电流总谐波失真1"
            CheckBox4.Text = "自动应答"
            CheckBox2.Text = "报警自锁"
            EditConfig_12.CName = "阈值"
            EditConfig_10.CName = "返回值"
            EditConfig_11.CName = "延时值"
            Label2.Text = "报警类型"
            Label1.Text = "有限范围"
            ' CheckBox5 enables Panel5; its fields are EditConfig_15, 13 and 14.
            CheckBox5.Text = "电流总谐波失真2"
            CheckBox7.Text = "自动应答"
            CheckBox6.Text = "报警自锁"
            EditConfig_15.CName = "阈值"
            EditConfig_13.CName = "返回值"
            EditConfig_14.CName = "延时值"
            Label4.Text = "报警类型"
            Label3.Text = "有限范围"
            ' CheckBox8 enables Panel6; its fields are EditConfig_18, 16 and 17.
            CheckBox8.Text = "电流单次谐波失真1"
            CheckBox10.Text = "自动应答"
            CheckBox9.Text = "报警自锁"
            EditConfig_18.CName = "阈值"
            EditConfig_16.CName = "返回值"
            EditConfig_17.CName = "延时值"
            Label6.Text = "报警类型"
            Label5.Text = "有限范围"
            ' CheckBox11 enables Panel7; its fields are EditConfig_21, 19 and 20.
            CheckBox11.Text = "电流单次谐波失真2"
            CheckBox13.Text = "自动应答"
            CheckBox12.Text = "报警自锁"
            EditConfig_21.CName = "阈值"
            EditConfig_19.CName = "返回值"
            EditConfig_20.CName = "延时值"
            Label8.Text = "报警类型"
            Label7.Text = "有限范围"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            ' Traditional Chinese set. It must list the same controls as the Simplified branch
            ' above.
            CheckBox21.Text = "技術員"
            CheckBox23.Text = "技術員"
            CheckBox25.Text = "技術員"
            CheckBox27.Text = "技術員"
            CheckBox57.Text = "技術員"
            CheckBox29.Text = "技術員"
            CheckBox31.Text = "技術員"
            CheckBox33.Text = "技術員"
            CheckBox35.Text = "技術員"
            CheckBox37.Text = "技術員"
            CheckBox59.Text = "技術員"
            CheckBox61.Text = "技術員"
            CheckBox53.Text = "技術員"
            CheckBox55.Text = "技術員"
            CheckBox62.Text = "技術員"
            CheckBox51.Text = "技術員"
            CheckBox47.Text = "技術員"
            CheckBox49.Text = "技術員"
            CheckBox38.Text = "技術員"
            CheckBox40.Text = "技術員"
            CheckBox42.Text = "技術員"
            CheckBox44.Text = "技術員"
            CheckBox64.Text = "技術員"
            CheckBox65.Text = "技術員"
            CheckBox66.Text = "技術員"
            CheckBox20.Text = "操作員"
            CheckBox22.Text = "操作員"
            CheckBox24.Text = "操作員"
            CheckBox26.Text = "操作員"
            CheckBox56.Text = "操作員"
            CheckBox28.Text = "操作員"
            CheckBox30.Text = "操作員"
            CheckBox32.Text = "操作員"
            CheckBox34.Text = "操作員"
            CheckBox36.Text = "操作員"
            CheckBox58.Text = "操作員"
            CheckBox60.Text = "操作員"
            CheckBox52.Text = "操作員"
            CheckBox54.Text = "操作員"
            CheckBox63.Text = "操作員"
            CheckBox50.Text = "操作員"
            CheckBox46.Text = "操作員"
            CheckBox48.Text = "操作員"
            CheckBox39.Text = "操作員"
            CheckBox41.Text = "操作員"
            CheckBox43.Text = "操作員"
            CheckBox45.Text = "操作員"
            CheckBox68.Text = "操作員"
            CheckBox69.Text = "操作員"
            CheckBox70.Text = "操作員"
            ' Set here as in the other two branches, so switching back from English restores the
            ' Chinese group caption.
            GroupBox3.Text = "發電帶載"
            EditConfig_0.CName = "電流互感器變比"
            EditConfig_1.CName = "滿載額定電流"
            EditConfig_2.CName = "額定有功功率"
            EditConfig_3.CName = "額定無功功率"
            EditConfig_31.CName = "接地電流互感器變比"
            EditConfig_4.CName = "帶載斜率"
            EditConfig_5.CName = "帶載斜率延時點"
            EditConfig_28.CName = "帶載斜率延時值"
            EditConfig_6.CName = "降功率設置"
            EditConfig_7.CName = "卸載斜率"
            EditConfig_32.CName = "卸載斜率延時點"
            EditConfig_33.CName = "卸載斜率延時值"
            EditConfig_29.CName = "加載起始偏移點"
            EditConfig_30.CName = "卸載起始偏移點"
            CheckBox67.Text = "三相三綫兩表法"
            EditConfig_34.CName = "保留功率1"
            EditConfig_35.CName = "保留功率2"
            EditConfig_36.CName = "保留功率3"
            CheckBox3.Text = "卸載失敗分閘"
            EditConfig_9.CName = "閾值"
            EditConfig_8.CName = "延時值"
            CheckBox14.Text = "接地故障1"
            CheckBox16.Text = "自動應答"
            CheckBox15.Text = "報警自鎖"
            EditConfig_24.CName = "閾值"
            EditConfig_22.CName = "返回值"
            EditConfig_23.CName = "延時值"
            Label10.Text = "報警類型"
            Label9.Text = "有限範圍"
            CheckBox17.Text = "接地故障2"
            CheckBox19.Text = "自動應答"
            CheckBox18.Text = "報警自鎖"
            EditConfig_27.CName = "閾值"
            EditConfig_25.CName = "返回值"
            EditConfig_26.CName = "延時值"
            Label12.Text = "報警類型"
            Label11.Text = "有限範圍"
            CheckBox1.Text = "電流總諧波失真1"
            CheckBox4.Text = "自動應答"
            CheckBox2.Text = "報警自鎖"
            EditConfig_12.CName = "閾值"
            EditConfig_10.CName = "返回值"
            EditConfig_11.CName = "延時值"
            Label2.Text = "報警類型"
            Label1.Text = "有限範圍"
            CheckBox5.Text = "電流總諧波失真2"
            CheckBox7.Text = "自動應答"
            CheckBox6.Text = "報警自鎖"
            EditConfig_15.CName = "閾值"
            EditConfig_13.CName = "返回值"
            EditConfig_14.CName = "延時值"
            Label4.Text = "報警類型"
            Label3.Text = "有限範圍"
            CheckBox8.Text = "電流單次諧波失真1"
            CheckBox10.Text = "自動應答"
            CheckBox9.Text = "報警自鎖"
            EditConfig_18.CName = "閾值"
            EditConfig_16.CName = "返回值"
            EditConfig_17.CName = "延時值"
            Label6.Text = "報警類型"
            Label5.Text = "有限範圍"
            CheckBox11.Text = "電流單次諧波失真2"
            CheckBox13.Text = "自動應答"
            CheckBox12.Text = "報警自鎖"
            EditConfig_21.CName = "閾值"
            EditConfig_19.CName = "返回值"
            EditConfig_20.CName = "延時值"
            Label8.Text = "報警類型"
            Label7.Text = "有限範圍"
        Else
            ' Every language other than Chinese and Taiwan falls through to English.
            CheckBox21.Text = "Technician"
            CheckBox23.Text = "Technician"
            CheckBox25.Text = "Technician"
            CheckBox27.Text = "Technician"
            CheckBox57.Text = "Technician"
            CheckBox29.Text = "Technician"
            CheckBox31.Text = "Technician"
            CheckBox33.Text = "Technician"
            CheckBox35.Text = "Technician"
            CheckBox37.Text = "Technician"
            CheckBox59.Text = "Technician"
            CheckBox61.Text = "Technician"
            CheckBox53.Text = "Technician"
            CheckBox55.Text = "Technician"
            CheckBox62.Text = "Technician"
            CheckBox51.Text = "Technician"
            CheckBox47.Text = "Technician"
            CheckBox49.Text = "Technician"
            CheckBox38.Text = "Technician"
            CheckBox40.Text = "Technician"
            CheckBox42.Text = "Technician"
            CheckBox44.Text = "Technician"
            CheckBox64.Text = "Technician"
            CheckBox65.Text = "Technician"
            CheckBox66.Text = "Technician"
            CheckBox20.Text = "Operator"
            CheckBox22.Text = "Operator"
            CheckBox24.Text = "Operator"
            CheckBox26.Text = "Operator"
            CheckBox56.Text = "Operator"
            CheckBox28.Text = "Operator"
            CheckBox30.Text = "Operator"
            CheckBox32.Text = "Operator"
            CheckBox34.Text = "Operator"
            CheckBox36.Text = "Operator"
            CheckBox58.Text = "Operator"
            CheckBox60.Text = "Operator"
            CheckBox52.Text = "Operator"
            CheckBox54.Text = "Operator"
            CheckBox63.Text = "Operator"
            CheckBox50.Text = "Operator"
            CheckBox46.Text = "Operator"
            CheckBox48.Text = "Operator"
            CheckBox39.Text = "Operator"
            CheckBox41.Text = "Operator"
            CheckBox43.Text = "Operator"
            CheckBox45.Text = "Operator"
            CheckBox68.Text = "Operator"
            CheckBox69.Text = "Operator"
            CheckBox70.Text = "Operator"
            ' Here the English caption for GroupBox3 is "Generator", which differs in meaning from
            ' the Chinese captions above.
            GroupBox3.Text = "Generator"
            ' English captions are shorter, so the same field positions must leave room for both
            ' scripts. The threshold caption becomes "Set" in every alarm block.
            EditConfig_0.CName = "Current Trans Ratio"
            EditConfig_1.CName = "Rated Current"
            EditConfig_2.CName = "Rated Active Power"
            EditConfig_3.CName = "Rated Reactive Power"
            EditConfig_31.CName = "Earth Current Trans"
            EditConfig_4.CName = "Loading Ramp Rate"
            EditConfig_5.CName = "Load Delay Point"
            EditConfig_28.CName = "Load Rate Delay"
            EditConfig_6.CName = "Power Cutback Setting"
            EditConfig_7.CName = "Unloading Slop"
            EditConfig_32.CName = "Unload Delay Point"
            EditConfig_33.CName = "Unload Delay"
            EditConfig_29.CName = "Load Boot"
            EditConfig_30.CName = "Unload Boot"
            CheckBox67.Text = "3P3W Two-meter Enbale"
            EditConfig_34.CName = "Reserve Power 1"
            EditConfig_35.CName = "Reserve Power 2"
            EditConfig_36.CName = "Reserve Power 3"
            CheckBox3.Text = "Unload Failure Open"
            ' "Set" and "Delay" are reused here and in each alarm block below. As in the Chinese
            ' branches, the control number identifies the block.
            EditConfig_9.CName = "Set"
            EditConfig_8.CName = "Delay"
            CheckBox14.Text = "Ground/Earth Fault 1"
            CheckBox16.Text = "Auto-answer"
            CheckBox15.Text = "Alarm Self-locking"
            EditConfig_24.CName = "Set"
            EditConfig_22.CName = "Return"
            EditConfig_23.CName = "Delay"
            Label10.Text = "Alarm Type"
            Label9.Text = "Effective Range"
            CheckBox17.Text = "Ground/Earth Fault 2"
            CheckBox19.Text = "Auto-answer"
            CheckBox18.Text = "Alarm Self-locking"
            EditConfig_27.CName = "Set"
            EditConfig_25.CName = "Return"
            EditConfig_26.CName = "Delay"
            Label12.Text = "Alarm Type"
            Label11.Text = "Effective Range"
            CheckBox1.Text = "Current THD1"
            CheckBox4.Text = "Auto-answer"
            CheckBox2.Text = "Alarm Self-locking"
            EditConfig_12.CName = "Set"
            EditConfig_10.CName = "Return"
            EditConfig_11.CName = "Delay"
            Label2.Text = "Alarm Type"
            Label1.Text = "Effective Range"
            CheckBox5.Text = "Current THD2"
            CheckBox7.Text = "Auto-answer"
            CheckBox6.Text = "Alarm Self-locking"
            EditConfig_15.CName = "Set"
            EditConfig_13.CName = "Return"
            EditConfig_14.CName = "Delay"
            Label4.Text = "Alarm Type"
            Label3.Text = "Effective Range"
            CheckBox8.Text = "Current SHD1"
            CheckBox10.Text = "Auto-answer"
            CheckBox9.Text = "Alarm Self-locking"
            EditConfig_18.CName = "Set"
            EditConfig_16.CName = "Return"
            EditConfig_17.CName = "Delay"
            Label6.Text = "Alarm Type"
            Label5.Text = "Effective Range"
            CheckBox11.Text = "Current SHD2"
            CheckBox13.Text = "Auto-answer"
            CheckBox12.Text = "Alarm Self-locking"
            EditConfig_21.CName = "Set"
            EditConfig_19.CName = "Return"
            EditConfig_20.CName = "Delay"
            Label8.Text = "Alarm Type"
            Label7.Text = "Effective Range"
        End If
    End Sub

    ''' <summary>
    ''' Turning the tick off only disables the panel's controls; the values they hold are kept. This
    ''' method has no Handles clause, so it runs only if attached with AddHandler. The same holds
    ''' for every handler in this file.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Through its Handles clause this runs whenever CheckBox3.Checked changes, including when
        ' ReadValue sets it. If ReadValue writes the value the box already had, CheckedChanged
        ' does not fire and Panel3 keeps its current Enabled state.
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        ' Gates Panel8 from position 0 of word 75, with the same rule: the panel follows only
        ' actual changes of Checked.
        Panel8.Enabled = CheckBox14.Checked
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        ' Gates Panel9 from position 0 of word 80.
        Panel9.Enabled = CheckBox17.Checked
    End Sub

    ''' <summary>
    ''' Power factor is P / √(P² + Q²), with P from EditConfig_2 (active) and Q from EditConfig_3
    ''' (reactive). Example: P = 80 and Q = 60 give 80 / 100, so the view reads "60kvar(0.80lag)". Q
    ''' is squared, so its sign does not change the ratio. When both are zero the division is 0/0,
    ''' which gives NaN rather than an exception. In this file, changing EditConfig_2 refreshes only
    ''' EditConfig_3's view.
    ''' </summary>
    Private Sub EditConfig_2_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange
        ' Because ^ binds tighter than /, the root of Q² + P² is taken first and then divides P. P
        ' is not squared in the numerator, so a negative P prints a negative factor. The "lag"
        ' suffix is fixed, and Q is printed unformatted before "kvar".
        EditConfig_3.CView = EditConfig_3.CValue & "kvar(" & Format(EditConfig_2.CValue / (EditConfig_3.CValue ^ 2 + EditConfig_2.CValue ^ 2) ^ 0.5, "0.00") & "lag)"
    End Sub

    ''' <summary>
    ''' This must stay identical to the EditConfig_2 handler, so the figure is the same whichever of
    ''' P or Q was edited last.
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_3.CValueChange
        ' Writes to EditConfig_3.CView even though it is the Q field that changed, so
        ' EditConfig_3's own view always carries the factor. Example: P = 0 and Q = 50 give 0 / 50
        ' and read "50kvar(0.00lag)".
        EditConfig_3.CView = EditConfig_3.CValue & "kvar(" & Format(EditConfig_2.CValue / (EditConfig_3.CValue ^ 2 + EditConfig_2.CValue ^ 2) ^ 0.5, "0.00") & "lag)"
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Gates Panel4 from position 0 of word 201.
        Panel4.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ' Gates Panel5 from position 0 of word 206.
        Panel5.Enabled = CheckBox5.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        ' Gates Panel6 from position 0 of word 211.
        Panel6.Enabled = CheckBox8.Checked
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' Gates Panel7 from position 0 of word 216.
        Panel7.Enabled = CheckBox11.Checked
    End Sub

    ''' <summary>
    ''' The threshold is held in tenths of a percent. CValue / 10 gives the percent, and rated
    ''' current × CValue / 1000 gives the amps. Example: rated current 500 with CValue 150 shows
    ''' 15.0% and 75 A before GetDoubleNum formats the amps.
    ''' </summary>
    Private Sub EditConfig_24_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_24.CValueChange
        ' The view is written through sender, so one method can serve several fields. sender must
        ' be an EditConfig_; any other type throws InvalidCastException on this assignment.
        Dim Temp As UserControl.EditConfig_ = sender
        ' VB's / is floating-point division, so CValue 155 gives 15.5 and the view shows "15.5%"
        ' rather than a truncated 15. The amp part reads EditConfig_1 as it stands now, so a later
        ' rated-current change needs EditConfig_1's handler to rewrite this view.
        Temp.CView = Format(Temp.CValue / 10, "0.0") & "%(" & SharedFun.GetDoubleNum((EditConfig_1.CValue * Temp.CValue) / 1000, 1, SharedFun.Add_Cut.Cut) & "A)"
    End Sub

    ''' <summary>
    ''' The amps in these four views depend on the rated current. A rated-current change must
    ''' therefore rewrite each of them, or they keep amps worked out from the old rating. A new
    ''' field whose view is derived from EditConfig_1 has to be added to this list.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
        ' Same tenths-of-a-percent scaling as the shared handler above. If the scaling changes,
        ' change it in both places.
        EditConfig_24.CView = Format(EditConfig_24.CValue / 10, "0.0") & "%(" & SharedFun.GetDoubleNum((EditConfig_1.CValue * EditConfig_24.CValue) / 1000, 1, SharedFun.Add_Cut.Cut) & "A)"
        ' Return value of the first earth-fault block, scaled the same way. Example: rated current
        ' 400 with CValue 120 gives 12.0% and 48 A before GetDoubleNum.
        EditConfig_22.CView = Format(EditConfig_22.CValue / 10, "0.0") & "%(" & SharedFun.GetDoubleNum((EditConfig_1.CValue * EditConfig_22.CValue) / 1000, 1, SharedFun.Add_Cut.Cut) & "A)"
        ' Threshold of the second earth-fault block (word 81), rewritten with the new rated
        ' current.
        EditConfig_27.CView = Format(EditConfig_27.CValue / 10, "0.0") & "%(" & SharedFun.GetDoubleNum((EditConfig_1.CValue * EditConfig_27.CValue) / 1000, 1, SharedFun.Add_Cut.Cut) & "A)"
        ' Return value of the second earth-fault block (word 82). The THD and single-harmonic
        ' fields are not in this list, so their views do not depend on rated current here.
        EditConfig_25.CView = Format(EditConfig_25.CValue / 10, "0.0") & "%(" & SharedFun.GetDoubleNum((EditConfig_1.CValue * EditConfig_25.CValue) / 1000, 1, SharedFun.Add_Cut.Cut) & "A)"
    End Sub

    ''' <summary>
    ''' EditConfig_6 is a whole percent, so the divisor is 100. Example: 80 with rated active power
    ''' 500 gives "80%" and 400 kW before GetDoubleNum formats it.
    ''' </summary>
    Private Sub EditConfig_6_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange
        ' CValue is concatenated unformatted before "%". Only a change to EditConfig_6 itself
        ' rewrites this view, and the kW part uses EditConfig_2 as it is at that moment.
        EditConfig_6.CView = EditConfig_6.CValue & "%(" & SharedFun.GetDoubleNum((EditConfig_2.CValue * EditConfig_6.CValue) / 100, 1, SharedFun.Add_Cut.Cut) & "kW)"
    End Sub

    ''' <summary>
    ''' Unlike EditConfig_6, EditConfig_9 is held in tenths of a percent, so the shown percent is
    ''' CValue / 10 and the kW divisor is 1000. Example: 250 with rated active power 500 shows 25.0%
    ''' and 125 kW.
    ''' </summary>
    Private Sub EditConfig_9_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_9.CValueChange
        ' A change to rated active power does not rerun this handler in this file, so the kW
        ' figure reflects EditConfig_2 as of the last EditConfig_9 change. Example: 55 with rated
        ' power 200 gives 5.5% and 11 kW.
        EditConfig_9.CView = Format(EditConfig_9.CValue / 10, "0.0") & "%(" & SharedFun.GetDoubleNum((EditConfig_2.CValue * EditConfig_9.CValue) / 1000, 1, SharedFun.Add_Cut.Cut) & "kW)"
    End Sub

End Class
