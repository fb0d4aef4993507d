' Localises the generator options page and keeps its dependent controls in step with one another.
' Linguister picks one of three caption sets from NorleNix.Common.Language: simplified Chinese,
' traditional Chinese, or the English fallback. It writes Text on standard controls and CName on
' EditConfig_ controls. Each CheckedChanged handler makes a panel's Enabled state follow one
' checkbox. The CValueChange handlers rebuild the CView text of the load and start thresholds as a
' percentage plus an absolute value worked out from the rated voltage in EditConfig_0 or the rated
' frequency in EditConfig_6.
Partial Public Class Frm_Gen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GroupBox3 takes the page title from Linguister in each language branch.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each panel declared here is enabled by one checkbox's CheckedChanged handler further down.
    ''' The pairs are Panel3/CheckBox3, Panel4/CheckBox1, Panel5/CheckBox12, Panel6/CheckBox5,
    ''' Panel7/CheckBox8, Panel8/CheckBox41, Panel9/CheckBox44, Panel13/CheckBox57 and
    ''' Panel14/CheckBox60.
    ''' </summary>
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Label pairs such as Label13/Label14 get the "Alarm Type" and "Effective Range" captions (or
    ''' their Chinese forms) for one alarm group in Linguister. The higher number of each pair takes
    ''' the type caption.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sets every caption on the page from NorleNix.Common.Language. The language is read only when
    ''' this runs, so it must be called again after a language switch for the new captions to show.
    ''' Standard controls take Text, while EditConfig_ controls take CName.
    ''' </summary>
    Sub Linguister()

        ' Only the two Chinese values are matched explicitly; every other language value,
        ' including English, falls to Case Else. A new language therefore shows English captions
        ' until it gets its own branch.
        Select Case (NorleNix.Common.Language)
            Case NorleNix.Common._Language.简体中文
                ' These 20 checkboxes get the technician caption and the 20 below get the operator
                ' caption. Each alarm group has one of each. All three branches list the same
                ' controls, so a control added to the page must be added to every branch, or it
                ' keeps its previous caption after a switch.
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

                ' The rated and load-limit fields are EditConfig_ controls, so their captions go
                ' through CName rather than Text. Only their caption is set here; the percentage
                ' and value text in CView is built by the CValueChange handlers.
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

                ' CheckBox3 switches the transformer ratio fields EditConfig_8 and EditConfig_7 on
                ' and off by enabling Panel3.
                CheckBox3.Text = "电压互感器"
                EditConfig_8.CName = "初级电压"
                EditConfig_7.CName = "次级电压"
                ' Each alarm block from here on follows one shape: an enabling checkbox, an
                ' auto-answer checkbox, a self-lock checkbox, its numeric fields, then the
                ' alarm-type and range labels. The phase-loss and reverse-phase blocks have only a
                ' delay field.
                CheckBox1.Text = "缺相"
                CheckBox11.Text = "自动应答"
                CheckBox2.Text = "报警自锁"
                EditConfig_3.CName = "延时"
                Label2.Text = "报警类型"
                Label1.Text = "有限范围"

                CheckBox12.Text = "逆相序"
                CheckBox14.Text = "自动应答"
                CheckBox13.Text = "报警自锁"
                EditConfig_17.CName = "延时"
                Label10.Text = "报警类型"
                Label9.Text = "有限范围"

                ' The vector shift, THD and single-harmonic blocks add threshold and return fields
                ' ahead of the delay. The English branch captions these "Set" and "Return".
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
            ' Mirrors the simplified Chinese branch control for control, in the same order, with
            ' traditional characters. Keep the two in step when captions change.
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
            ' English captions and the fallback for any unmatched language value.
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
    ''' CheckedChanged fires only when Checked actually changes. If Checked is set to the value it
    ''' already holds, Panel3 keeps whatever Enabled state it had from the designer.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' Enables the phase-loss settings in Panel4 only while CheckBox1 is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel4.Enabled = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Enables the reverse-phase settings in Panel5 only while CheckBox12 is ticked.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        Panel5.Enabled = CheckBox12.Checked
    End Sub

    ''' <summary>
    ''' Enables the first vector shift group in Panel6 while CheckBox5 is ticked.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel6.Enabled = CheckBox5.Checked
    End Sub

    ''' <summary>
    ''' Enables the second vector shift group in Panel7 while CheckBox8 is ticked.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        Panel7.Enabled = CheckBox8.Checked
    End Sub

    ''' <summary>
    ''' CValue is treated as tenths of a percent of the rated value held in EditConfig_0. For
    ''' example, with EditConfig_0.CValue 400 and this CValue 900, the text becomes "90.0%(" plus
    ''' GetDoubleNum of 400*900/1000 = 360 with one digit and Cut, then "V)". The same expression is
    ''' repeated in EditConfig_0_CValueChange, so a format change must be made in both.
    ''' </summary>
    Private Sub EditConfig_4_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange
        ' The sender is cast to EditConfig_ so the same body can read CValue and write CView on
        ' whichever control raised the event. Here that is always EditConfig_4, since it is the
        ' only control in the Handles clause.
        Dim EditConfig As UserControl.EditConfig_ = sender
        EditConfig.CView = Format(EditConfig.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_0.CValue * EditConfig.CValue / 1000, 1, NorleNix.SharedFun.Add_Cut.Cut) & "V)"
    End Sub

    ''' <summary>
    ''' A new rated voltage changes the absolute part of every dependent threshold, so this handler
    ''' refreshes EditConfig_4, EditConfig_5 and EditConfig_21 together. Otherwise their CView text
    ''' would keep volts computed from the old rating.
    ''' </summary>
    Private Sub EditConfig_0_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_0.CValueChange
        ' Same formula as in EditConfig_4_CValueChange: the percentage is CValue/10 and the volts
        ' are rated*CValue/1000.
        EditConfig_4.CView = Format(EditConfig_4.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_0.CValue * EditConfig_4.CValue / 1000, 1, NorleNix.SharedFun.Add_Cut.Cut) & "V)"
        ' The start-success voltage uses the same per-mille scaling. With a rating of 400 and a
        ' CValue of 850, it shows "85.0%(" plus GetDoubleNum of 340 and "V)".
        EditConfig_5.CView = Format(EditConfig_5.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_0.CValue * EditConfig_5.CValue / 1000, 1, NorleNix.SharedFun.Add_Cut.Cut) & "V)"
        EditConfig_21.CView = Format(EditConfig_21.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_0.CValue * EditConfig_21.CValue / 1000, 1, NorleNix.SharedFun.Add_Cut.Cut) & "V)"
    End Sub

    ''' <summary>
    ''' Enables the first voltage THD group in Panel8 while CheckBox41 is ticked.
    ''' </summary>
    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        Panel8.Enabled = CheckBox41.Checked
    End Sub

    ''' <summary>
    ''' Enables the second voltage THD group in Panel9 while CheckBox44 is ticked.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        Panel9.Enabled = CheckBox44.Checked
    End Sub

    ''' <summary>
    ''' Unlike the voltage case, the rated frequency CValue is divided by 10 first and the result
    ''' gets two digits. For example, with EditConfig_6.CValue 500 (50) and this CValue 950, the
    ''' text is "95.0%(" plus GetDoubleNum of 50*950/1000 = 47.5 and "Hz)".
    ''' </summary>
    Private Sub EditConfig_9_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_9.CValueChange
        Dim EditConfig As UserControl.EditConfig_ = sender
        EditConfig.CView = Format(EditConfig.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_6.CValue / 10 * EditConfig.CValue / 1000, 2, NorleNix.SharedFun.Add_Cut.Cut) & "Hz)"
    End Sub

    ''' <summary>
    ''' Keeps the minimum, maximum and start-success frequency texts in step with the rated
    ''' frequency, in the same way EditConfig_0_CValueChange does for voltage.
    ''' </summary>
    Private Sub EditConfig_6_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange
        ' Same expression as in EditConfig_9_CValueChange; both must change together if the
        ' display format changes.
        EditConfig_9.CView = Format(EditConfig_9.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_6.CValue / 10 * EditConfig_9.CValue / 1000, 2, NorleNix.SharedFun.Add_Cut.Cut) & "Hz)"
        EditConfig_22.CView = Format(EditConfig_22.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_6.CValue / 10 * EditConfig_22.CValue / 1000, 2, NorleNix.SharedFun.Add_Cut.Cut) & "Hz)"
        ' With EditConfig_6.CValue 500 and EditConfig_23.CValue 1020, this shows "102.0%(" plus
        ' GetDoubleNum of 51 and "Hz)".
        EditConfig_23.CView = Format(EditConfig_23.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum(EditConfig_6.CValue / 10 * EditConfig_23.CValue / 1000, 2, NorleNix.SharedFun.Add_Cut.Cut) & "Hz)"
    End Sub

    ''' <summary>
    ''' Enables the first single-harmonic group in Panel13 while CheckBox57 is ticked.
    ''' </summary>
    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        Panel13.Enabled = CheckBox57.Checked
    End Sub

    ''' <summary>
    ''' Enables the second single-harmonic group in Panel14 while CheckBox60 is ticked.
    ''' </summary>
    Private Sub CheckBox60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox60.CheckedChanged
        Panel14.Enabled = CheckBox60.Checked
    End Sub

End Class
