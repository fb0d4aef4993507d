' Drives the generator-options page of a partial form: it wires change handlers for ten controls,
' sets every caption in one of three languages, and copies the page's control states into
' BigConfig_1150.ConfigList. Linguister reads NorleNix.Common.Language only when it runs, so it
' must run after construction and again after each language change. WriteValue is the outbound
' path: when NorleNix.Common.UserQX is 9 it first passes each setting's Technician and Operator
' checkbox to writeLevel, then writes values, flag words and packed combo pairs into fixed
' ConfigList indexes. Captions and writes cover the same control groups, so a control added to a
' group needs a caption in all three language branches and an index in WriteValue.
Partial Public Class Frm_Gen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the designer controls, then attaches the change handlers that this page wires in code
    ''' rather than through Handles clauses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' AddHandler needs the control objects that InitializeComponent has just created; placed
        ' before it, each line would fail with a NullReferenceException. CheckBox5, 8, 41, 44, 57
        ' and 60 are the first checkbox of the Vector Shift 1/2, Voltage THD 1/2 and Voltage SHD
        ' 1/2 groups captioned in Linguister.
        AddHandler CheckBox5.CheckedChanged, AddressOf CheckBox5_CheckedChanged
        AddHandler CheckBox8.CheckedChanged, AddressOf CheckBox8_CheckedChanged
        AddHandler CheckBox41.CheckedChanged, AddressOf CheckBox41_CheckedChanged
        AddHandler CheckBox44.CheckedChanged, AddressOf CheckBox44_CheckedChanged
        AddHandler CheckBox57.CheckedChanged, AddressOf CheckBox57_CheckedChanged
        AddHandler CheckBox60.CheckedChanged, AddressOf CheckBox60_CheckedChanged
        ' EditConfig_ controls raise CValueChange instead of a standard event; by their captions
        ' these four are the rated and minimum-load voltage and frequency fields.
        AddHandler EditConfig_0.CValueChange, AddressOf EditConfig_0_CValueChange
        AddHandler EditConfig_4.CValueChange, AddressOf EditConfig_4_CValueChange
        AddHandler EditConfig_6.CValueChange, AddressOf EditConfig_6_CValueChange
        AddHandler EditConfig_9.CValueChange, AddressOf EditConfig_9_CValueChange
    End Sub

    ''' <summary>
    ''' Sets every caption on the page from NorleNix.Common.Language. The language is read only when
    ''' this runs, so it must be called again after a language switch for the new captions to show.
    ''' Standard controls take Text, while EditConfig_ controls take CName.
    ''' </summary>
    Sub Linguister()

        ' Only the two Chinese enum members have their own branches; any other Language value
        ' lands in Case Else and gets the English captions.
        Select Case (NorleNix.Common.Language)
            Case NorleNix.Common._Language.简体中文
                ' These 20 Technician checkboxes and the 20 Operator ones below are the
                ' per-setting access boxes that WriteValue hands to writeLevel. For example,
                ' CheckBox20 and CheckBox19 both go with ConfigList index 0.
                CheckBox20.Text = "技术员"
                CheckBox16.Text = "技术员"
                CheckBox18.Text = "技术员"
                CheckBox52.Text = "技术员"
                CheckBox22.Text = "技术员"
                CheckBox24.Text = "技术员"
                CheckBox26.Text = "技术员"
                CheckBox54.Text = "技术员"
                CheckBox56.Text = "技术员"
                CheckBox34.Text = "技术员"
                CheckBox36.Text = "技术员"
                CheckBox28.Text = "技术员"
                CheckBox30.Text = "技术员"
                CheckBox32.Text = "技术员"
                CheckBox38.Text = "技术员"
                CheckBox40.Text = "技术员"
                CheckBox48.Text = "技术员"
                CheckBox50.Text = "技术员"
                CheckBox63.Text = "技术员"
                CheckBox65.Text = "技术员"

                CheckBox19.Text = "操作员"
                CheckBox15.Text = "操作员"
                CheckBox17.Text = "操作员"
                CheckBox51.Text = "操作员"
                CheckBox21.Text = "操作员"
                CheckBox23.Text = "操作员"
                CheckBox25.Text = "操作员"
                CheckBox53.Text = "操作员"
                CheckBox55.Text = "操作员"
                CheckBox33.Text = "操作员"
                CheckBox35.Text = "操作员"
                CheckBox27.Text = "操作员"
                CheckBox29.Text = "操作员"
                CheckBox31.Text = "操作员"
                CheckBox37.Text = "操作员"
                CheckBox39.Text = "操作员"
                CheckBox47.Text = "操作员"
                CheckBox49.Text = "操作员"
                CheckBox64.Text = "操作员"
                CheckBox66.Text = "操作员"

                ' Captions for the general generator settings; in WriteValue these controls fill
                ' ConfigList indexes 0 to 8, plus 108 and 109 for the phase-choice combo and
                ' CheckBox4.
                GroupBox3.Text = "发电机选项"
                Label3.Text = "交流供电模式"
                EditConfig_0.CName = "额定电压"
                EditConfig_4.CName = "最小带载电压"
                EditConfig_21.CName = "最大带载电压"
                EditConfig_5.CName = "起动成功电压"
                EditConfig_6.CName = "额定频率"
                EditConfig_9.CName = "最小带载频率"
                EditConfig_22.CName = "最大带载频率"
                EditConfig_23.CName = "起动成功频率"
                Label4.Text = "相序选择"
                CheckBox4.Text = "谐波显示"

                ' PT group; WriteValue stores CheckBox3 as 1 or 0 at index 9, with primary and
                ' secondary values at 10 and 11.
                CheckBox3.Text = "电压互感器"
                EditConfig_8.CName = "初级电压"
                EditConfig_7.CName = "次级电压"
                ' Each alarm group has an enable checkbox, Auto-answer and Self-locking boxes, a
                ' delay and two combos. The Phase Loss group maps to ConfigList 102 to 104.
                CheckBox1.Text = "缺相"
                CheckBox11.Text = "自动应答"
                CheckBox2.Text = "报警自锁"
                EditConfig_3.CName = "延时"
                Label2.Text = "报警类型"
                Label1.Text = "有限范围"

                ' Reverse Phase group, which WriteValue stores at ConfigList 105 to 107. It has no
                ' threshold or return value, so it has three entries like Phase Loss.
                CheckBox12.Text = "逆相序"
                CheckBox14.Text = "自动应答"
                CheckBox13.Text = "报警自锁"
                EditConfig_17.CName = "延时"
                Label10.Text = "报警类型"
                Label9.Text = "有限范围"

                ' Vector Shift 1 adds threshold and return fields, making five ConfigList entries,
                ' 110 to 114. The same five-entry shape repeats for the groups below at 115, 92,
                ' 97, 121 and 126.
                CheckBox5.Text = "矢量漂移1"
                CheckBox7.Text = "自动应答"
                CheckBox6.Text = "报警自锁"
                EditConfig_11.CName = "阈值"
                EditConfig_2.CName = "返回值"
                EditConfig_10.CName = "延时"
                Label6.Text = "报警类型"
                Label5.Text = "有限范围"

                CheckBox8.Text = "矢量漂移2"
                CheckBox10.Text = "自动应答"
                CheckBox9.Text = "报警自锁"
                EditConfig_14.CName = "阈值"
                EditConfig_12.CName = "返回值"
                EditConfig_13.CName = "延时"
                Label8.Text = "报警类型"
                Label7.Text = "有限范围"

                CheckBox41.Text = "电压总谐波失真1"
                CheckBox43.Text = "自动应答"
                CheckBox42.Text = "报警自锁"
                EditConfig_16.CName = "阈值"
                EditConfig_1.CName = "返回值"
                EditConfig_15.CName = "延时"
                Label12.Text = "报警类型"
                Label11.Text = "有限范围"

                CheckBox44.Text = "电压总谐波失真2"
                CheckBox46.Text = "自动应答"
                CheckBox45.Text = "报警自锁"
                EditConfig_20.CName = "阈值"
                EditConfig_18.CName = "返回值"
                EditConfig_19.CName = "延时"
                Label14.Text = "报警类型"
                Label13.Text = "有限范围"

                CheckBox57.Text = "电压单次谐波失真1"
                CheckBox59.Text = "自动应答"
                CheckBox58.Text = "报警自锁"
                EditConfig_26.CName = "阈值"
                EditConfig_24.CName = "返回值"
                EditConfig_25.CName = "延时"
                Label16.Text = "报警类型"
                Label15.Text = "有限范围"

                CheckBox60.Text = "电压单次谐波失真2"
                CheckBox62.Text = "自动应答"
                CheckBox61.Text = "报警自锁"
                EditConfig_29.CName = "阈值"
                EditConfig_27.CName = "返回值"
                EditConfig_28.CName = "延时"
                Label18.Text = "报警类型"
                Label17.Text = "有限范围"
            ' Same controls in the same order as the branch above. A control missing from one
            ' branch would keep whatever caption the previous language gave it, so the three
            ' branches must stay aligned.
            Case NorleNix.Common._Language.繁体中文
                CheckBox20.Text = "技術員"
                CheckBox16.Text = "技術員"
                CheckBox18.Text = "技術員"
                CheckBox52.Text = "技術員"
                CheckBox22.Text = "技術員"
                CheckBox24.Text = "技術員"
                CheckBox26.Text = "技術員"
                CheckBox54.Text = "技術員"
                CheckBox56.Text = "技術員"
                CheckBox34.Text = "技術員"
                CheckBox36.Text = "技術員"
                CheckBox28.Text = "技術員"
                CheckBox30.Text = "技術員"
                CheckBox32.Text = "技術員"
                CheckBox38.Text = "技術員"
                CheckBox40.Text = "技術員"
                CheckBox48.Text = "技術員"
                CheckBox50.Text = "技術員"
                CheckBox63.Text = "技術員"
                CheckBox65.Text = "技術員"

                CheckBox19.Text = "操作員"
                CheckBox15.Text = "操作員"
                CheckBox17.Text = "操作員"
                CheckBox51.Text = "操作員"
                CheckBox21.Text = "操作員"
                CheckBox23.Text = "操作員"
                CheckBox25.Text = "操作員"
                CheckBox53.Text = "操作員"
                CheckBox55.Text = "操作員"
                CheckBox33.Text = "操作員"
                CheckBox35.Text = "操作員"
                CheckBox27.Text = "操作員"
                CheckBox29.Text = "操作員"
                CheckBox31.Text = "操作員"
                CheckBox37.Text = "操作員"
                CheckBox39.Text = "操作員"
                CheckBox47.Text = "操作員"
                CheckBox49.Text = "操作員"
                CheckBox64.Text = "操作員"
                CheckBox66.Text = "操作員"

                GroupBox3.Text = "發電機選項"
                Label3.Text = "交流供電模式"
                EditConfig_0.CName = "額定電壓"
                EditConfig_4.CName = "最小帶載電壓"
                EditConfig_21.CName = "最大帶載電壓"
                EditConfig_5.CName = "起動成功電壓"
                EditConfig_6.CName = "額定頻率"
                EditConfig_9.CName = "最小帶載頻率"
                EditConfig_22.CName = "最大帶載頻率"
                EditConfig_23.CName = "起動成功頻率"
                Label4.Text = "相序選擇"
                CheckBox4.Text = "諧波顯示"

                CheckBox3.Text = "電壓互感器"
                EditConfig_8.CName = "初級電壓"
                EditConfig_7.CName = "次級電壓"
                CheckBox1.Text = "缺相"
                CheckBox11.Text = "自動應答"
                CheckBox2.Text = "報警自鎖"
                EditConfig_3.CName = "延時"
                Label2.Text = "報警類型"
                Label1.Text = "有限範圍"

                CheckBox12.Text = "逆相序"
                CheckBox14.Text = "自動應答"
                CheckBox13.Text = "報警自鎖"
                EditConfig_17.CName = "延時"
                Label10.Text = "報警類型"
                Label9.Text = "有限範圍"

                CheckBox5.Text = "矢量漂移1"
                CheckBox7.Text = "自動應答"
                CheckBox6.Text = "報警自鎖"
                EditConfig_11.CName = "閾值"
                EditConfig_2.CName = "返回值"
                EditConfig_10.CName = "延時"
                Label6.Text = "報警類型"
                Label5.Text = "有限範圍"

                CheckBox8.Text = "矢量漂移2"
                CheckBox10.Text = "自動應答"
                CheckBox9.Text = "報警自鎖"
                EditConfig_14.CName = "閾值"
                EditConfig_12.CName = "返回值"
                EditConfig_13.CName = "延時"
                Label8.Text = "報警類型"
                Label7.Text = "有限範圍"

                CheckBox41.Text = "電壓總諧波失真1"
                CheckBox43.Text = "自動應答"
                CheckBox42.Text = "報警自鎖"
                EditConfig_16.CName = "閾值"
                EditConfig_1.CName = "返回值"
                EditConfig_15.CName = "延時"
                Label12.Text = "報警類型"
                Label11.Text = "有限範圍"

                CheckBox44.Text = "電壓總諧波失真2"
                CheckBox46.Text = "自動應答"
                CheckBox45.Text = "報警自鎖"
                EditConfig_20.CName = "閾值"
                EditConfig_18.CName = "返回值"
                EditConfig_19.CName = "延時"
                Label14.Text = "報警類型"
                Label13.Text = "有限範圍"

                CheckBox57.Text = "電壓單次諧波失真1"
                CheckBox59.Text = "自動應答"
                CheckBox58.Text = "報警自鎖"
                EditConfig_26.CName = "閾值"
                EditConfig_24.CName = "返回值"
                EditConfig_25.CName = "延時"
                Label16.Text = "報警類型"
                Label15.Text = "有限範圍"

                CheckBox60.Text = "電壓單次諧波失真2"
                CheckBox62.Text = "自動應答"
                CheckBox61.Text = "報警自鎖"
                EditConfig_29.CName = "閾值"
                EditConfig_27.CName = "返回值"
                EditConfig_28.CName = "延時"
                Label18.Text = "報警類型"
                Label17.Text = "有限範圍"
            ' English fallback. The threshold and return fields here are captioned Set and Return.
            Case Else
                CheckBox20.Text = "Technician"
                CheckBox16.Text = "Technician"
                CheckBox18.Text = "Technician"
                CheckBox52.Text = "Technician"
                CheckBox22.Text = "Technician"
                CheckBox24.Text = "Technician"
                CheckBox26.Text = "Technician"
                CheckBox54.Text = "Technician"
                CheckBox56.Text = "Technician"
                CheckBox34.Text = "Technician"
                CheckBox36.Text = "Technician"
                CheckBox28.Text = "Technician"
                CheckBox30.Text = "Technician"
                CheckBox32.Text = "Technician"
                CheckBox38.Text = "Technician"
                CheckBox40.Text = "Technician"
                CheckBox48.Text = "Technician"
                CheckBox50.Text = "Technician"
                CheckBox63.Text = "Technician"
                CheckBox65.Text = "Technician"

                CheckBox19.Text = "Operator"
                CheckBox15.Text = "Operator"
                CheckBox17.Text = "Operator"
                CheckBox51.Text = "Operator"
                CheckBox21.Text = "Operator"
                CheckBox23.Text = "Operator"
                CheckBox25.Text = "Operator"
                CheckBox53.Text = "Operator"
                CheckBox55.Text = "Operator"
                CheckBox33.Text = "Operator"
                CheckBox35.Text = "Operator"
                CheckBox27.Text = "Operator"
                CheckBox29.Text = "Operator"
                CheckBox31.Text = "Operator"
                CheckBox37.Text = "Operator"
                CheckBox39.Text = "Operator"
                CheckBox47.Text = "Operator"
                CheckBox49.Text = "Operator"
                CheckBox64.Text = "Operator"
                CheckBox66.Text = "Operator"

                ' GroupBox3 frames the general generator settings; Label3 and Label4 caption
                ' combos whose selected indexes WriteValue stores directly.
                GroupBox3.Text = "Gens Options"
                Label3.Text = "Power Supply System"
                EditConfig_0.CName = "Rated Volt"
                EditConfig_4.CName = "Min Load Volt"
                EditConfig_21.CName = "Max Load Volt"
                EditConfig_5.CName = "Start Success Volt"
                EditConfig_6.CName = "Rated Fre"
                EditConfig_9.CName = "Min Load Fre"
                EditConfig_22.CName = "Max Load Fre"
                EditConfig_23.CName = "Start Success Fre"
                Label4.Text = "Phase Choice"
                CheckBox4.Text = "THD Dispaly"

                CheckBox3.Text = "PT Fitted"
                EditConfig_8.CName = "PT Primary"
                EditConfig_7.CName = "PT Secondary"
                CheckBox1.Text = "Phase Loss"
                CheckBox11.Text = "Auto-answer"
                CheckBox2.Text = "Alarm Self-locking"
                EditConfig_3.CName = "Delay"
                Label2.Text = "Alarm Type"
                Label1.Text = "Effective Range"

                CheckBox12.Text = "Reverse Phase"
                CheckBox14.Text = "Auto-answer"
                CheckBox13.Text = "Alarm Self-locking"
                EditConfig_17.CName = "Delay"
                Label10.Text = "Alarm Type"
                Label9.Text = "Effective Range"

                CheckBox5.Text = "Vector Shift 1"
                CheckBox7.Text = "Auto-answer"
                CheckBox6.Text = "Alarm Self-locking"
                EditConfig_11.CName = "Set"
                EditConfig_2.CName = "Return"
                EditConfig_10.CName = "Delay"
                Label6.Text = "Alarm Type"
                Label5.Text = "Effective Range"

                CheckBox8.Text = "Vector Shift 2"
                CheckBox10.Text = "Auto-answer"
                CheckBox9.Text = "Alarm Self-locking"
                EditConfig_14.CName = "Set"
                EditConfig_12.CName = "Return"
                EditConfig_13.CName = "Delay"
                Label8.Text = "Alarm Type"
                Label7.Text = "Effective Range"

                CheckBox41.Text = "Voltage THD 1"
                CheckBox43.Text = "Auto-answer"
                CheckBox42.Text = "Alarm Self-locking"
                EditConfig_16.CName = "Set"
                EditConfig_1.CName = "Return"
                EditConfig_15.CName = "Delay"
                Label12.Text = "Alarm Type"
                Label11.Text = "Effective Range"

                CheckBox44.Text = "Voltage THD 2"
                CheckBox46.Text = "Auto-answer"
                CheckBox45.Text = "Alarm Self-locking"
                EditConfig_20.CName = "Set"
                EditConfig_18.CName = "Return"
                EditConfig_19.CName = "Delay"
                Label14.Text = "Alarm Type"
                Label13.Text = "Effective Range"

                ' SHD groups map to ConfigList 121 to 125 and 126 to 130, the highest indexes this
                ' page writes.
                CheckBox57.Text = "Voltage SHD1"
                CheckBox59.Text = "Auto-answer"
                CheckBox58.Text = "Alarm Self-locking"
                EditConfig_26.CName = "Set"
                EditConfig_24.CName = "Return"
                EditConfig_25.CName = "Delay"
                Label16.Text = "Alarm Type"
                Label15.Text = "Effective Range"

                CheckBox60.Text = "Voltage SHD2"
                CheckBox62.Text = "Auto-answer"
                CheckBox61.Text = "Alarm Self-locking"
                EditConfig_29.CName = "Set"
                EditConfig_27.CName = "Return"
                EditConfig_28.CName = "Delay"
                Label18.Text = "Alarm Type"
                Label17.Text = "Effective Range"
        End Select

    End Sub

    ''' <summary>
    ''' Copies the page into BigConfig_1150.ConfigList through IndataValue. Only the in-memory list
    ''' changes here; nothing in this method sends it anywhere.
    ''' </summary>
    Private Sub WriteValue()
        ' An exception from any step ends the remaining assignments and is caught with nothing
        ' reported, so ConfigList can be left with only the earlier entries updated.
        Try
            ' The writeLevel calls run only when UserQX equals exactly 9. For any other value the
            ' access checkboxes are not written, but the settings below still are.
            If NorleNix.Common.UserQX = 9 Then
                ' Arguments are the ConfigList index of a setting's first entry, BigConfig_5000
                ' with the Technician box or BigConfig_5500 with the Operator box, the fixed 11,
                ' the checkbox state, and an entry count. Each count matches the number of
                ' consecutive ConfigList entries WriteValue fills for that setting: 1 here for
                ' index 0.
                writeLevel(BigConfig_1150, 0, BigConfig_5000, 11, CheckBox20.Checked, 1)
                writeLevel(BigConfig_1150, 0, BigConfig_5500, 11, CheckBox19.Checked, 1)
                writeLevel(BigConfig_1150, 1, BigConfig_5000, 11, CheckBox16.Checked, 1)
                writeLevel(BigConfig_1150, 1, BigConfig_5500, 11, CheckBox15.Checked, 1)
                writeLevel(BigConfig_1150, 2, BigConfig_5000, 11, CheckBox18.Checked, 1)
                writeLevel(BigConfig_1150, 2, BigConfig_5500, 11, CheckBox17.Checked, 1)
                writeLevel(BigConfig_1150, 3, BigConfig_5000, 11, CheckBox52.Checked, 1)
                writeLevel(BigConfig_1150, 3, BigConfig_5500, 11, CheckBox51.Checked, 1)
                writeLevel(BigConfig_1150, 4, BigConfig_5000, 11, CheckBox22.Checked, 1)
                writeLevel(BigConfig_1150, 4, BigConfig_5500, 11, CheckBox21.Checked, 1)
                writeLevel(BigConfig_1150, 5, BigConfig_5000, 11, CheckBox24.Checked, 1)
                writeLevel(BigConfig_1150, 5, BigConfig_5500, 11, CheckBox23.Checked, 1)
                writeLevel(BigConfig_1150, 6, BigConfig_5000, 11, CheckBox26.Checked, 1)
                writeLevel(BigConfig_1150, 6, BigConfig_5500, 11, CheckBox25.Checked, 1)
                writeLevel(BigConfig_1150, 7, BigConfig_5000, 11, CheckBox54.Checked, 1)
                writeLevel(BigConfig_1150, 7, BigConfig_5500, 11, CheckBox53.Checked, 1)
                writeLevel(BigConfig_1150, 8, BigConfig_5000, 11, CheckBox56.Checked, 1)
                writeLevel(BigConfig_1150, 8, BigConfig_5500, 11, CheckBox55.Checked, 1)
                ' Count 3 covers a three-entry group: index 9 spans 9 to 11 (PT), 102 spans 102 to
                ' 104 and 105 spans 105 to 107.
                writeLevel(BigConfig_1150, 9, BigConfig_5000, 11, CheckBox28.Checked, 3)
                writeLevel(BigConfig_1150, 9, BigConfig_5500, 11, CheckBox27.Checked, 3)
                writeLevel(BigConfig_1150, 102, BigConfig_5000, 11, CheckBox30.Checked, 3)
                writeLevel(BigConfig_1150, 102, BigConfig_5500, 11, CheckBox29.Checked, 3)
                writeLevel(BigConfig_1150, 105, BigConfig_5000, 11, CheckBox32.Checked, 3)
                writeLevel(BigConfig_1150, 105, BigConfig_5500, 11, CheckBox31.Checked, 3)
                ' Indexes 108 and 109 are single entries, ComboBox4 and CheckBox4, so their count
                ' is 1.
                writeLevel(BigConfig_1150, 108, BigConfig_5000, 11, CheckBox34.Checked, 1)
                writeLevel(BigConfig_1150, 108, BigConfig_5500, 11, CheckBox33.Checked, 1)
                writeLevel(BigConfig_1150, 109, BigConfig_5000, 11, CheckBox36.Checked, 1)
                writeLevel(BigConfig_1150, 109, BigConfig_5500, 11, CheckBox35.Checked, 1)
                ' Count 5 covers the five-entry alarm groups, such as 110 to 114. The same applies
                ' to 115, 92, 97, 121 and 126.
                writeLevel(BigConfig_1150, 110, BigConfig_5000, 11, CheckBox38.Checked, 5)
                writeLevel(BigConfig_1150, 110, BigConfig_5500, 11, CheckBox37.Checked, 5)
                writeLevel(BigConfig_1150, 115, BigConfig_5000, 11, CheckBox39.Checked, 5)
                writeLevel(BigConfig_1150, 115, BigConfig_5500, 11, CheckBox40.Checked, 5)
                writeLevel(BigConfig_1150, 92, BigConfig_5000, 11, CheckBox48.Checked, 5)
                writeLevel(BigConfig_1150, 92, BigConfig_5500, 11, CheckBox47.Checked, 5)
                writeLevel(BigConfig_1150, 97, BigConfig_5000, 11, CheckBox50.Checked, 5)
                writeLevel(BigConfig_1150, 97, BigConfig_5500, 11, CheckBox49.Checked, 5)
                writeLevel(BigConfig_1150, 121, BigConfig_5000, 11, CheckBox63.Checked, 5)
                writeLevel(BigConfig_1150, 121, BigConfig_5500, 11, CheckBox64.Checked, 5)
                writeLevel(BigConfig_1150, 126, BigConfig_5000, 11, CheckBox65.Checked, 5)
                writeLevel(BigConfig_1150, 126, BigConfig_5500, 11, CheckBox66.Checked, 5)

            End If

            ' The selected position is stored, not the item text, so the item order in ComboBox3
            ' defines the stored code. With nothing selected, SelectedIndex is -1 and that is what
            ' gets written.
            BigConfig_1150.ConfigList(0).IndataValue = ComboBox3.SelectedIndex
            ' EditConfig_ values go in as CValue, unchanged by this method; any scaling happens
            ' elsewhere.
            BigConfig_1150.ConfigList(1).IndataValue = EditConfig_0.CValue
            BigConfig_1150.ConfigList(2).IndataValue = EditConfig_4.CValue
            BigConfig_1150.ConfigList(3).IndataValue = EditConfig_21.CValue
            BigConfig_1150.ConfigList(4).IndataValue = EditConfig_5.CValue
            BigConfig_1150.ConfigList(5).IndataValue = EditConfig_6.CValue

            ' These are written out of index order, but the indexes follow the caption order: 6 is
            ' minimum-load frequency, 7 maximum-load and 8 start-success.
            BigConfig_1150.ConfigList(8).IndataValue = EditConfig_23.CValue
            BigConfig_1150.ConfigList(6).IndataValue = EditConfig_9.CValue
            BigConfig_1150.ConfigList(7).IndataValue = EditConfig_22.CValue

            ' IIf evaluates both branches and returns Object; with the constants 1 and 0 this
            ' stores 1 when PT Fitted is checked and 0 otherwise.
            BigConfig_1150.ConfigList(9).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_1150.ConfigList(10).IndataValue = EditConfig_8.CValue
            BigConfig_1150.ConfigList(11).IndataValue = EditConfig_7.CValue

            ' The argument order is enable box, then Auto-answer, then Self-locking. Here that is
            ' CheckBox1, CheckBox11 and CheckBox2, not numeric order, and every alarm group below
            ' follows the same pattern.
            BigConfig_1150.ConfigList(102).IndataValue = setEnableInfo(CheckBox1.Checked, CheckBox11.Checked, CheckBox2.Checked)
            BigConfig_1150.ConfigList(103).IndataValue = EditConfig_3.CValue
            ' Packs two combo positions into one word: the first shifted into the high byte, the
            ' second in the low byte. For example, indexes 2 and 1 give 2*256+1 = 513. The low
            ' index must stay below 256 so it does not spill into the high byte, and a -1 from an
            ' empty selection changes both parts, e.g. 2 and -1 give 511.
            BigConfig_1150.ConfigList(104).IndataValue = (ComboBox1.SelectedIndex << 8) + ComboBox2.SelectedIndex

            ' Reverse Phase uses the same three-word layout as Phase Loss: flags, delay, then the
            ' packed combo pair.
            BigConfig_1150.ConfigList(105).IndataValue = setEnableInfo(CheckBox12.Checked, CheckBox14.Checked, CheckBox13.Checked)
            BigConfig_1150.ConfigList(106).IndataValue = EditConfig_17.CValue
            BigConfig_1150.ConfigList(107).IndataValue = (ComboBox9.SelectedIndex << 8) + ComboBox10.SelectedIndex

            ' Single entries whose positions match the count-1 writeLevel calls for 108 and 109.
            BigConfig_1150.ConfigList(108).IndataValue = ComboBox4.SelectedIndex
            BigConfig_1150.ConfigList(109).IndataValue = IIf(CheckBox4.Checked, 1, 0)

            ' Vector Shift 1 layout: flags at 110, threshold 111, return 112, delay 113, packed
            ' combos 114. Vector Shift 2 repeats it at 115 to 119.
            BigConfig_1150.ConfigList(110).IndataValue = setEnableInfo(CheckBox5.Checked, CheckBox7.Checked, CheckBox6.Checked)
            BigConfig_1150.ConfigList(111).IndataValue = EditConfig_11.CValue
            BigConfig_1150.ConfigList(112).IndataValue = EditConfig_2.CValue
            BigConfig_1150.ConfigList(113).IndataValue = EditConfig_10.CValue
            BigConfig_1150.ConfigList(114).IndataValue = (ComboBox5.SelectedIndex << 8) + ComboBox6.SelectedIndex
            BigConfig_1150.ConfigList(115).IndataValue = setEnableInfo(CheckBox8.Checked, CheckBox10.Checked, CheckBox9.Checked)
            BigConfig_1150.ConfigList(116).IndataValue = EditConfig_14.CValue
            BigConfig_1150.ConfigList(117).IndataValue = EditConfig_12.CValue
            BigConfig_1150.ConfigList(118).IndataValue = EditConfig_13.CValue
            BigConfig_1150.ConfigList(119).IndataValue = (ComboBox7.SelectedIndex << 8) + ComboBox8.SelectedIndex
            ' The THD groups sit below the vector-shift ones in the list (92 to 101) even though
            ' they are written after them. The fixed indexes, not the statement order, decide
            ' where each value lands.
            BigConfig_1150.ConfigList(92).IndataValue = setEnableInfo(CheckBox41.Checked, CheckBox43.Checked, CheckBox42.Checked)
            BigConfig_1150.ConfigList(93).IndataValue = EditConfig_16.CValue
            BigConfig_1150.ConfigList(94).IndataValue = EditConfig_1.CValue
            BigConfig_1150.ConfigList(95).IndataValue = EditConfig_15.CValue
            BigConfig_1150.ConfigList(96).IndataValue = (ComboBox11.SelectedIndex << 8) + ComboBox12.SelectedIndex
            BigConfig_1150.ConfigList(97).IndataValue = setEnableInfo(CheckBox44.Checked, CheckBox46.Checked, CheckBox45.Checked)
            BigConfig_1150.ConfigList(98).IndataValue = EditConfig_20.CValue
            BigConfig_1150.ConfigList(99).IndataValue = EditConfig_18.CValue
            BigConfig_1150.ConfigList(100).IndataValue = EditConfig_19.CValue
            BigConfig_1150.ConfigList(101).IndataValue = (ComboBox13.SelectedIndex << 8) + ComboBox14.SelectedIndex

            ' SHD groups use the same five-word layout at 121 to 125 and 126 to 130. Index 120
            ' lies between the groups and is not written by this method.
            BigConfig_1150.ConfigList(121).IndataValue = setEnableInfo(CheckBox57.Checked, CheckBox59.Checked, CheckBox58.Checked)
            BigConfig_1150.ConfigList(122).IndataValue = EditConfig_26.CValue
            BigConfig_1150.ConfigList(123).IndataValue = EditConfig_24.CValue
            BigConfig_1150.ConfigList(124).IndataValue = EditConfig_25.CValue
            BigConfig_1150.ConfigList(125).IndataValue = (ComboBox15.SelectedIndex << 8) + ComboBox16.SelectedIndex
            BigConfig_1150.ConfigList(126).IndataValue = setEnableInfo(CheckBox60.Checked, CheckBox62.Checked, CheckBox61.Checked)
            BigConfig_1150.ConfigList(127).IndataValue = EditConfig_29.CValue
            BigConfig_1150.ConfigList(128).IndataValue = EditConfig_27.CValue
            BigConfig_1150.ConfigList(129).IndataValue = EditConfig_28.CValue
            BigConfig_1150.ConfigList(130).IndataValue = (ComboBox17.SelectedIndex << 8) + ComboBox18.SelectedIndex

        Catch ex As System.Exception

        End Try
    End Sub
End Class
