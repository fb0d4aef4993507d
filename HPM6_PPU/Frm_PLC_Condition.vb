' Modal editor for one PLC_Condition_Node: the caller assigns EditNode, shows the form, and reads
' the node back when DialogResult is OK. Load fills the condition-type and polarity lists for the
' current language and sets default captions, then selects the node's condition type. That
' selection fires Cbo_ConditionType_SelectedIndexChanged, which shows the matching panels and
' copies the node's stored fields into the controls. The instrument list, operator list, numeric
' boxes and trackbars then work through change handlers that set units, decimal places and ranges
' and keep value 1 below value 2. Btn_OK_Click writes the controls back into EditNode, undoing the
' scaling and packing applied on load, and rebuilds the node's top and bottom caption labels;
' Cancel closes without writing to the node.
Imports NorleNix
Public Class Frm_PLC_Condition
    ''' <summary>
    ''' Node being edited. It must be assigned before the form is shown because Load reads it at
    ''' once, and Btn_OK_Click writes the results straight into its fields and caption labels.
    ''' </summary>
    Public EditNode As PLC_Condition_Node
    Dim IsLoad As Boolean = False

    ''' <summary>
    ''' Runs once when the dialog opens. Items are added to both lists before SelectedIndex is
    ''' assigned at the end, because assigning an index into an empty ComboBox throws. Linguister
    ''' runs before the type is selected, so the per-type captions set by the selection handler
    ''' replace its generic ones, for example the generic Lbl_Source caption.
    ''' </summary>
    Private Sub Frm_PLC_Condition_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Each language branch loads its own arrays. Their item order is the index stored in
        ' NodeConditionType and NodePolarity, and the Select Case numbers used throughout this
        ' form rely on that order. The label is placed at 48 for both Chinese captions and at 8
        ' for the English one.
        If Common.Language = Common._Language.简体中文 Then
            '条件类型
            Lbl_ConditionType.Left = 48
            Cbo_ConditionType.Items.AddRange(PLC_Define.Str_ConditionType_C)
            '极性
            Cbo_Polarity.Items.AddRange(PLC_Define.Str_Polarity_C)
        ElseIf Common.Language = Common._Language.繁体中文 Then

            Lbl_ConditionType.Left = 48
            Cbo_ConditionType.Items.AddRange(PLC_Define.Str_ConditionType_TW)

            Cbo_Polarity.Items.AddRange(PLC_Define.Str_Polarity_TW)

        Else
            Lbl_ConditionType.Left = 8
            Cbo_ConditionType.Items.AddRange(PLC_Define.Str_ConditionType_E)

            Cbo_Polarity.Items.AddRange(PLC_Define.Str_Polarity_E)
        End If
        '按照语言排列文字
        Linguister()

        ' Setting SelectedIndex fires Cbo_ConditionType_SelectedIndexChanged, which builds the
        ' rest of the form from EditNode. The stored type must be a valid index into the list just
        ' filled, or the assignment throws.
        Cbo_ConditionType.SelectedIndex = EditNode.NodeConditionType
        Cbo_Polarity.SelectedIndex = EditNode.NodePolarity
    End Sub

    ''' <summary>
    ''' Rebuilds the form for the chosen condition type. It hides every value panel and resets both
    ''' numeric boxes to whole-number steps, then one branch shows its panels, resizes the form,
    ''' sets the picture and loads the node's stored fields. Each branch reads from EditNode, so
    ''' switching to another type and back discards edits not yet saved with OK. The form is 185
    ''' high for single-field types, 270 for comparison types and 280 for check-list types.
    ''' </summary>
    Private Sub Cbo_ConditionType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_ConditionType.SelectedIndexChanged
        Pnl_Source.Visible = False
        Pnl_Counter.Visible = False
        Pnl_Instrumentation.Visible = False
        Pnl_Test.Visible = False
        Pnl_Value.Visible = False
        Pnl_Time.Visible = False
        Pnl_Day.Visible = False
        ' Loop counter for the forty variable names filled in type 4; a Byte covers 0 to 39.
        Dim i As Byte

        ' Resetting here stops an earlier instrument's one- or two-decimal setting from carrying
        ' into a type that shows whole numbers.
        Nud_Value1.DecimalPlaces = 0
        Nud_Value1.Increment = 1

        Nud_Value2.DecimalPlaces = 0
        Nud_Value2.Increment = 1

        ' The alarm/function choice only applies to type 0, which turns both buttons back on.
        RadioButton1.Visible = False
        RadioButton2.Visible = False
        Select Case Cbo_ConditionType.SelectedIndex

            Case 0
                RadioButton1.Visible = True
                RadioButton2.Visible = True

                Cbo_Source.Items.Clear()
                ' A Source of 500 or more marks a function output, and its list index is Source
                ' minus 500. Source 503 selects function item 3, while Source 3 selects alarm item
                ' 3. Btn_OK_Click adds the 500 back for function outputs.
                If EditNode.Source >= 500 Then
                    If Common.Language = Common._Language.简体中文 Then
                        Lbl_Source.Text = "输出口"
                        Cbo_Source.Items.AddRange(ParaSet_HPM6.Output_C)
                    ElseIf Common.Language = Common._Language.繁体中文 Then
                        Lbl_Source.Text = "輸出口"
                        Cbo_Source.Items.AddRange(ParaSet_HPM6.Output_TW)
                    Else
                        Lbl_Source.Text = "Source"
                        Cbo_Source.Items.AddRange(ParaSet_HPM6.Output_E)
                    End If
                    ' Changing Checked fires RadioButton2_CheckedChanged, which refills the list
                    ' and selects item 0, so the stored index is applied after this line. The
                    ' AddRange above still matters when the button was already checked, because
                    ' the handler then does not run.
                    RadioButton2.Checked = True
                    Me.Height = 185
                    Pic1.Image = My.Resources.Resources.flag
                    Pnl_Source.Visible = True
                    ' The stored offset index must fall inside the function list or the assignment
                    ' throws.
                    Cbo_Source.SelectedIndex = EditNode.Source - 500

                Else
                    If Common.Language = Common._Language.简体中文 Then
                        Lbl_Source.Text = "输出口"
                        Cbo_Source.Items.AddRange(ParaSet_HPM6.OutputAlarm_C)
                    ElseIf Common.Language = Common._Language.繁体中文 Then
                        Lbl_Source.Text = "輸出口"
                        Cbo_Source.Items.AddRange(ParaSet_HPM6.OutputAlarm_TW)
                    Else
                        Lbl_Source.Text = "Source"
                        Cbo_Source.Items.AddRange(ParaSet_HPM6.OutputAlarm_E)
                    End If
                    ' Alarm outputs use Source directly as the list index;
                    ' RadioButton1_CheckedChanged resets the selection to 0 when it fires, so the
                    ' stored index is assigned afterwards.
                    RadioButton1.Checked = True
                    Me.Height = 185
                    Pic1.Image = My.Resources.Resources.flag
                    Pnl_Source.Visible = True
                    Cbo_Source.SelectedIndex = EditNode.Source


                End If
            ' Counters are stored zero-based and shown one-based, limited to 1 to 20. Counter 0
            ' appears as 1, and Btn_OK_Click subtracts 1 again when saving.
            Case 1

                Me.Height = 185
                Pic1.Image = My.Resources.Resources.Counter
                Pnl_Counter.Visible = True
                ' Minimum and Maximum are set before Value because NumericUpDown throws for a
                ' value outside its current range.
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Nud_Counter.Value = EditNode.Counter + 1

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"
                End If


            ' Timer condition: same shared Nud_Counter and one-based display as the counter type,
            ' but the value comes from EditNode.Timer.
            Case 2
                Me.Height = 185
                Pic1.Image = My.Resources.Resources.Timer
                Pnl_Counter.Visible = True
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Nud_Counter.Value = EditNode.Timer + 1

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "定时器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "定時器"
                Else
                    Lbl_Counter.Text = "Timer#"
                End If
 
            ' Instrument comparison: shows the instrument, operator and value panels together.
            Case 3
                Me.Height = 270
                Pic1.Image = My.Resources.Resources.Instrument
                Pnl_Instrumentation.Visible = True
                Pnl_Test.Visible = True
                Pnl_Value.Visible = True
                ' The list is filled from the three language arrays. Setting its SelectedIndex
                ' below fires Cbo_Instrumentation_SelectedIndexChanged when the index changes.
                ' That handler picks trackbars or numeric boxes and sets ranges, decimals and unit
                ' labels before the stored values are written here.
                Common_HPM6.AddComboItem(Cbo_Instrumentation, _
                PLC_Define.Str_Instrument_HGM9420N_C, _
                PLC_Define.Str_Instrument_HGM9420N_TW, _
                PLC_Define.Str_Instrument_HGM9420N_E)
                Cbo_Test.Items.Clear()
                ' The operator list is the same array for every language; the entry text "< X <"
                ' is what the range checks in this form compare against.
                Cbo_Test.Items.AddRange(PLC_Define.Str_Operator_C)
                Cbo_Instrumentation.SelectedIndex = EditNode.Instrument
                ' Setting the operator fires Cbo_Test_SelectedIndexChanged, which shows Panel3
                ' only for the range operator.
                Cbo_Test.SelectedIndex = EditNode.InstrumentOperator_ID

                ' Trackbar instruments take the raw stored integer directly. Numeric boxes take
                ' the stored integer divided by the scale chosen below.
                If Tkb_Value1.Visible = True Then
                    Tkb_Value1.Value = EditNode.Operator_Value1
                    Tkb_Value2.Value = EditNode.Operator_Value2
                Else

                    Select Case Cbo_Instrumentation.SelectedIndex

                        ' For these instruments the stored integers are tenths, so 2305 is shown
                        ' as 230.5. Btn_OK_Click multiplies by 10 using the same index list, so
                        ' the two lists must change together. DecimalPlaces is set here as well,
                        ' because the instrument handler does not run when the instrument index is
                        ' unchanged, and the reset above has just set it to 0.
                        Case 14 To 16, 18 To 29, 35 To 37, 41 To 47, 50 To 52, 54 To 58
                            '1位小数
                            Nud_Value1.DecimalPlaces = 1
                            Nud_Value1.Increment = 0.1
                            Nud_Value2.DecimalPlaces = 1
                            Nud_Value2.Increment = 0.1
                            Nud_Value1.Value = EditNode.Operator_Value1 / 10
                            Nud_Value2.Value = EditNode.Operator_Value2 / 10
                        ' Hundredths: a stored 5000 is shown as 50.00 for these indices and is
                        ' multiplied by 100 again on OK.
                        Case 6, 13, 30 To 33
                            '2位小数
                            Nud_Value1.DecimalPlaces = 2
                            Nud_Value1.Increment = 0.01
                            Nud_Value2.DecimalPlaces = 2
                            Nud_Value2.Increment = 0.01
                            Nud_Value1.Value = EditNode.Operator_Value1 / 100
                            Nud_Value2.Value = EditNode.Operator_Value2 / 100
                        Case 63
                            ' Instrument 63's scale depends on the first entry of
                            ' BigConfig_1650.ConfigList. Values 1 and 2 mean tenths; 3, 4 and any
                            ' other value mean whole numbers. The 3-or-4 branch and the final
                            ' branch do the same thing.
                            If Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                                '功率小数点
                                Nud_Value1.DecimalPlaces = 1
                                Nud_Value1.Increment = 0.1
                                Nud_Value2.DecimalPlaces = 1
                                Nud_Value2.Increment = 0.1
                                Nud_Value1.Value = EditNode.Operator_Value1 / 10
                                Nud_Value2.Value = EditNode.Operator_Value2 / 10
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                                '功率小数点
                                Nud_Value1.DecimalPlaces = 0
                                Nud_Value1.Increment = 1
                                Nud_Value2.DecimalPlaces = 0
                                Nud_Value2.Increment = 1
                                Nud_Value1.Value = EditNode.Operator_Value1
                                Nud_Value2.Value = EditNode.Operator_Value2
                            Else
                                Nud_Value1.DecimalPlaces = 0
                                Nud_Value1.Increment = 1
                                Nud_Value2.DecimalPlaces = 0
                                Nud_Value2.Increment = 1
                                Nud_Value1.Value = EditNode.Operator_Value1
                                Nud_Value2.Value = EditNode.Operator_Value2
                            End If
                        Case 64
                            ' Instrument 64 follows the same rule as 63 but reads configuration
                            ' entry 43.
                            If Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                                '功率小数点
                                Nud_Value1.DecimalPlaces = 1
                                Nud_Value1.Increment = 0.1
                                Nud_Value2.DecimalPlaces = 1
                                Nud_Value2.Increment = 0.1
                                Nud_Value1.Value = EditNode.Operator_Value1 / 10
                                Nud_Value2.Value = EditNode.Operator_Value2 / 10
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                                '功率小数点
                                Nud_Value1.DecimalPlaces = 0
                                Nud_Value1.Increment = 1
                                Nud_Value2.DecimalPlaces = 0
                                Nud_Value2.Increment = 1
                                Nud_Value1.Value = EditNode.Operator_Value1
                                Nud_Value2.Value = EditNode.Operator_Value2
                            Else
                                Nud_Value1.DecimalPlaces = 0
                                Nud_Value1.Increment = 1
                                Nud_Value2.DecimalPlaces = 0
                                Nud_Value2.Increment = 1
                                Nud_Value1.Value = EditNode.Operator_Value1
                                Nud_Value2.Value = EditNode.Operator_Value2
                            End If
                        Case Else

                            ' Other instruments store the displayed number unscaled. The value
                            ' must fit the range set by the instrument handler, since
                            ' NumericUpDown throws for values outside Minimum and Maximum.
                            Nud_Value1.Value = EditNode.Operator_Value1
                            Nud_Value2.Value = EditNode.Operator_Value2
                    End Select

                End If
            ' Variable comparison against one of forty variables named X1 to X40.
            Case 4
                Cbo_Source.Items.Clear()
                For i = 0 To 39
                    ' Addition binds tighter than &, so i + 1 is computed first. i = 0 gives "X1"
                    ' and i = 39 gives "X40". VariableNum holds the zero-based list index.
                    Cbo_Source.Items.Add("X" & i + 1)
                Next

                Cbo_Test.Items.Clear()
                Cbo_Test.Items.AddRange(PLC_Define.Str_Operator_C)

                If Common.Language = Common._Language.简体中文 Then

                    Lbl_Source.Text = "变量"
                    Lbl_Test.Text = "比较符"
                    Lbl_Value1.Text = "值1"
                    Lbl_Value2.Text = "值2"
                ElseIf Common.Language = Common._Language.繁体中文 Then

                    Lbl_Source.Text = "變量"
                    Lbl_Test.Text = "比較符"
                    Lbl_Value1.Text = "值1"
                    Lbl_Value2.Text = "值2"

                Else
                    Lbl_Source.Text = "Variable"
                    Lbl_Test.Text = "Test"
                    Lbl_Value1.Text = "Value 1"
                    Lbl_Value2.Text = "Value 2"

                End If
                Me.Height = 270
                Pic1.Image = My.Resources.Resources.Variable
                Pnl_Source.Visible = True
                Pnl_Test.Visible = True
                Pnl_Value.Visible = True
                ' VariableNum must be 0 to 39 here; type 14 reuses the same field for a different
                ' list.
                Cbo_Source.SelectedIndex = EditNode.VariableNum
                Cbo_Test.SelectedIndex = EditNode.VariableOperator_ID


                ' Variable values always use the numeric boxes, so trackbars left visible by an
                ' earlier instrument are hidden.
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                ' The range is set before the stored values so they are accepted. It allows whole
                ' numbers from 0 to 999999, because DecimalPlaces was reset to 0 above.
                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                ' Each assignment fires its ValueChanged handler, which keeps value 1 below value
                ' 2 while the boxes are visible. A stored pair of 50 and 50 therefore ends as 49
                ' and 50 after the second assignment.
                Nud_Value1.Value = EditNode.VariableValue1
                Nud_Value2.Value = EditNode.VariableValue2

            ' Start and end times are packed as hour times 256 plus minute. 08:30 is stored as
            ' 2078 (0x081E), so >> 8 gives 8 and And &HFF gives 30. The fixed date 2000-01-01 only
            ' carries the time of day for the pickers. An hour above 23 or a minute above 59 makes
            ' the Date constructor throw.
            Case 5
                Me.Height = 185
                Pic1.Image = My.Resources.Resources.Time
                Pnl_Time.Visible = True
                DTP_Start.Value = New Date(2000, 1, 1, CUShort(EditNode.StartTime >> 8), (EditNode.StartTime And &HFF), 0)
                DPT_Duration.Value = New Date(2000, 1, 1, CUShort(EditNode.EndTime >> 8), (EditNode.EndTime And &HFF), 0)

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Start.Text = "开始"
                    Lbl_End.Text = "截止"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Start.Text = "開始"
                    Lbl_End.Text = "截止"
                Else
                    Lbl_Start.Text = "Start"
                    Lbl_End.Text = "End"
                End If
            ' The check-list types (6 to 9 and 11) share Pnl_Day and CboChkList1. The list is
            ' cleared and refilled for the language, then the node's stored value is assigned;
            ' Btn_OK_Click reads CboChkList1.Value back into the same node field.
            Case 6
                Me.Height = 280
                ' Pnl_Day is given a fixed height of 120 for every check-list type.
                Pnl_Day.Height = 120
                Pic1.Image = My.Resources.Resources.DayOfWeek
                Pnl_Day.Visible = True

                CboChkList1.ClearItems()
                If Common.Language = Common._Language.简体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Week_C)
                    Lbl_Day.Text = "星期"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Week_TW)
                    Lbl_Day.Text = "星期"
                Else
                    CboChkList1.AddRangeItem(PLC_Define.Str_Week_E)
                    Lbl_Day.Text = "Weekly(s)"
                End If
                CboChkList1.Value = EditNode.DayOfWeek

            ' Days of the month, following the same check-list pattern and stored in DayOfMonth.
            Case 7
                Me.Height = 280
                Pnl_Day.Height = 120
                Pic1.Image = My.Resources.Resources.DayOfMonth
                Pnl_Day.Visible = True
                CboChkList1.ClearItems()
                If Common.Language = Common._Language.简体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Day_C)
                    Lbl_Day.Text = "日期"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Day_TW)
                    Lbl_Day.Text = "日期"
                Else
                    CboChkList1.AddRangeItem(PLC_Define.Str_Day_E)
                    Lbl_Day.Text = "Day(s)"
                End If
                CboChkList1.Value = EditNode.DayOfMonth

            ' Weeks within the month, following the same check-list pattern and stored in
            ' WeekInMonth.
            Case 8
                Me.Height = 280
                Pnl_Day.Height = 120
                Pic1.Image = My.Resources.Resources.WeekInMonth
                Pnl_Day.Visible = True
                CboChkList1.ClearItems()
                If Common.Language = Common._Language.简体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_WeekInMonth_C)
                    Lbl_Day.Text = "第几周"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_WeekInMonth_TW)
                    Lbl_Day.Text = "第幾周"
                Else
                    CboChkList1.AddRangeItem(PLC_Define.Str_WeekInMonth_E)
                    Lbl_Day.Text = "Week(s)"
                End If
                CboChkList1.Value = EditNode.WeekInMonth

            ' Months of the year, following the same check-list pattern and stored in Month.
            Case 9
                Me.Height = 280
                Pnl_Day.Height = 120
                Pic1.Image = My.Resources.Resources.Month
                Pnl_Day.Visible = True
                CboChkList1.ClearItems()
                If Common.Language = Common._Language.简体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Month_C)
                    Lbl_Day.Text = "月份"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Month_TW)
                    Lbl_Day.Text = "月份"
                Else
                    CboChkList1.AddRangeItem(PLC_Define.Str_Month_E)
                    Lbl_Day.Text = "Month(s)"
                End If
                CboChkList1.Value = EditNode.Month


            ' The year is stored as the two digits after 2000 and shown in the range 2001 to 2099.
            ' A stored 0 means no year has been set, so the current year is proposed instead.
            Case 10
                Me.Height = 185
                '年
                Pic1.Image = My.Resources.Resources.Year
                Pnl_Counter.Visible = True
                Nud_Counter.Minimum = 2001
                Nud_Counter.Maximum = 2099
                If EditNode.Year = 0 Then
                    If Now.Year = 2099 Then
                        Nud_Counter.Value = 2099
                    Else
                        Nud_Counter.Value = Now.Year
                    End If
                Else
                    ' Rebuilds the four-digit year from text: Year 7 formats as "07", giving
                    ' "2007", and Val returns 2007. Btn_OK_Click stores Nud_Counter.Value minus
                    ' 2000, so 2024 becomes 24.
                    Nud_Counter.Value = Val("20" & Format(EditNode.Year, "00"))
                End If

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "年"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "年"
                Else
                    Lbl_Counter.Text = "Year"
                End If

            ' Button selection follows the check-list pattern with the button-name arrays and
            ' EditNode.Buttons.
            Case 11

                Me.Height = 280
                Pnl_Day.Height = 120
                Pic1.Image = My.Resources.Resources.Button
                Pnl_Day.Visible = True
                CboChkList1.ClearItems()
                If Common.Language = Common._Language.简体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Button_20_C)
                    Lbl_Day.Text = "按钮"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    CboChkList1.AddRangeItem(PLC_Define.Str_Button_20_TW)
                    Lbl_Day.Text = "按鈕"
                Else
                    CboChkList1.AddRangeItem(PLC_Define.Str_Button_20_E)
                    Lbl_Day.Text = "Buttons"
                End If
                CboChkList1.Value = EditNode.Buttons


            ' Parameter comparison: a raw address is entered in the shared Nud_Counter, widened
            ' here to 0 to 65535. It is compared against the same VariableValue fields that types
            ' 4 and 14 use.
            Case 12 'PLC--变量，自己定义
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "地址"
                    Lbl_Test.Text = "比较符"
                    Lbl_Value1.Text = "值1"
                    Lbl_Value2.Text = "值2"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "地址"
                    Lbl_Test.Text = "比較符"
                    Lbl_Value1.Text = "值1"
                    Lbl_Value2.Text = "值2"

                Else
                    Lbl_Counter.Text = "Address"
                    Lbl_Test.Text = "Test"
                    Lbl_Value1.Text = "Value 1"
                    Lbl_Value2.Text = "Value 2"

                End If
                Me.Height = 270
                Pic1.Image = My.Resources.Resources.para
                Pnl_Counter.Visible = True
                Pnl_Test.Visible = True
                Pnl_Value.Visible = True
                Cbo_Test.Items.Clear()
                Cbo_Test.Items.AddRange(PLC_Define.Str_Operator_C)

                ' VariableOperator_ID is shared with types 4 and 14, so switching among them keeps
                ' the same operator.
                Cbo_Test.SelectedIndex = EditNode.VariableOperator_ID


                Nud_Counter.Minimum = 0
                Nud_Counter.Maximum = &HFFFF
                Nud_Counter.Value = EditNode.Parameter_Address

                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Nud_Value1.Value = EditNode.VariableValue1
                Nud_Value2.Value = EditNode.VariableValue2
            ' The cycle timer writes the same Timer field as type 2 and uses the same one-based
            ' display, 1 to 20.
            Case 13
                Me.Height = 185
                'TIMER
                Pic1.Image = My.Resources.Resources.zqtimer
                Pnl_Counter.Visible = True
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Nud_Counter.Value = EditNode.Timer + 1

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "周期定时器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "周期定時器"
                Else
                    Lbl_Counter.Text = "Cycle Timer#"
                End If
            ' Communication value comparison. The layout matches the variable type, but the source
            ' list comes from Str_CommRT and values may go up to Int32.MaxValue.
            Case 14
                '通信量
                Cbo_Source.Items.Clear()
                Cbo_Source.Items.AddRange(PLC_Define.Str_CommRT)

                Cbo_Test.Items.Clear()
                Cbo_Test.Items.AddRange(PLC_Define.Str_Operator_C)

                If Common.Language = Common._Language.简体中文 Then

                    Lbl_Source.Text = "通信量"
                    Lbl_Test.Text = "比较符"
                    Lbl_Value1.Text = "值1"
                    Lbl_Value2.Text = "值2"
                ElseIf Common.Language = Common._Language.繁体中文 Then

                    Lbl_Source.Text = "通信量"
                    Lbl_Test.Text = "比較符"
                    Lbl_Value1.Text = "值1"
                    Lbl_Value2.Text = "值2"

                Else
                    Lbl_Source.Text = "Communication"
                    Lbl_Test.Text = "Test"
                    Lbl_Value1.Text = "Value 1"
                    Lbl_Value2.Text = "Value 2"

                End If
                Me.Height = 270
                Pic1.Image = My.Resources.Resources.commr
                Pnl_Source.Visible = True
                Pnl_Test.Visible = True
                Pnl_Value.Visible = True
                ' VariableNum is reused as the index into the communication list, so it must fit
                ' that list's length.
                Cbo_Source.SelectedIndex = EditNode.VariableNum
                Cbo_Test.SelectedIndex = EditNode.VariableOperator_ID


                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = Int32.MaxValue

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Nud_Value1.Value = EditNode.VariableValue1
                Nud_Value2.Value = EditNode.VariableValue2
        End Select
    End Sub

    ''' <summary>
    ''' A mouse press on the form background, its labels, panels, picture or buttons calls
    ''' CboChkList1.HideCheckedListBox. A press almost anywhere outside the check list therefore
    ''' reaches it.
    ''' </summary>
    Private Sub HideList_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, Lbl_ConditionType.MouseDown, Cbo_ConditionType.MouseDown, Pic1.MouseDown, Lbl_Polarity.MouseDown, Cbo_Polarity.MouseDown, FlowLayoutPanel1.MouseDown, Pnl_Polarity.MouseDown, Pnl_Day.MouseDown, Lbl_Day.MouseDown, Panel4.MouseDown, Btn_Cancel.MouseDown, Btn_OK.MouseDown
        CboChkList1.HideCheckedListBox()
    End Sub

    ''' <summary>
    ''' Leaves EditNode unchanged; the caller sees DialogResult.Cancel.
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' Copies the controls back into EditNode for the selected type and rebuilds the node's
    ''' captions. LblTop gets the main description; LblBottom gets the comparison text and is hidden
    ''' for types without one. Assigning DialogResult at the end closes a form shown modally, so no
    ''' Close call is needed.
    ''' </summary>
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click


        ' Type and polarity are saved for every type. Fields that belong to other types keep
        ' whatever values they had.
        EditNode.NodeConditionType = Cbo_ConditionType.SelectedIndex
        EditNode.NodePolarity = Cbo_Polarity.SelectedIndex

        Select Case Cbo_ConditionType.SelectedIndex
            Case 0
                ' If neither radio button is checked, neither branch runs and Source keeps its old
                ' value.
                If RadioButton1.Checked Then
                    EditNode.Source = Cbo_Source.SelectedIndex
                    If Common.Language = Common._Language.简体中文 Then
                        EditNode.LblTop.Text = ParaSet_HPM6.OutputAlarm_C(EditNode.Source)
                    ElseIf Common.Language = Common._Language.繁体中文 Then
                        EditNode.LblTop.Text = ParaSet_HPM6.OutputAlarm_TW(EditNode.Source)
                    Else
                        EditNode.LblTop.Text = ParaSet_HPM6.OutputAlarm_E(EditNode.Source)
                    End If
                    EditNode.LblBottom.Visible = False
                ElseIf RadioButton2.Checked Then
                    ' Source is first set to the plain list index so it can pick the caption from
                    ' the function list, and only then is 500 added. Swapping these two steps
                    ' would index the caption array with 500 or more.
                    EditNode.Source = Cbo_Source.SelectedIndex
                    If Common.Language = Common._Language.简体中文 Then
                        EditNode.LblTop.Text = ParaSet_HPM6.Output_C(EditNode.Source)
                    ElseIf Common.Language = Common._Language.繁体中文 Then
                        EditNode.LblTop.Text = ParaSet_HPM6.Output_TW(EditNode.Source)
                    Else
                        EditNode.LblTop.Text = ParaSet_HPM6.Output_E(EditNode.Source)
                    End If
                    EditNode.Source = Cbo_Source.SelectedIndex + 500
                    EditNode.LblBottom.Visible = False

                End If
 

            Case 1
                ' Converts the one-based display back to the zero-based counter number, so display
                ' 1 is stored as 0. The caption reuses the language's counter label, for example
                ' "Counter# 1".
                EditNode.Counter = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
                EditNode.LblBottom.Visible = False

            Case 2
                EditNode.Timer = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
                EditNode.LblBottom.Visible = False


            ' Reverses the load scaling using the same index lists: 230.5 for a tenths instrument
            ' is stored as 2305. Trackbar instruments store the trackbar integer unchanged.
            Case 3
                EditNode.Instrument = Cbo_Instrumentation.SelectedIndex
                EditNode.InstrumentOperator_ID = Cbo_Test.SelectedIndex
                If Tkb_Value1.Visible = True Then
                    EditNode.Operator_Value1 = Tkb_Value1.Value
                    EditNode.Operator_Value2 = Tkb_Value2.Value
                Else
                    Select Case Cbo_Instrumentation.SelectedIndex

                        Case 14 To 16, 18 To 29, 35 To 37, 41 To 47, 50 To 52, 54 To 58
                            EditNode.Operator_Value1 = Nud_Value1.Value * 10
                            EditNode.Operator_Value2 = Nud_Value2.Value * 10
                        Case 6, 13, 30 To 33
                            EditNode.Operator_Value1 = Nud_Value1.Value * 100
                            EditNode.Operator_Value2 = Nud_Value2.Value * 100
                        Case 63
                            ' This configuration test matches the one used on load. The two must
                            ' stay identical, or a value would be saved with a different scale
                            ' than it was shown with.
                            If Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                                EditNode.Operator_Value1 = Nud_Value1.Value * 10
                                EditNode.Operator_Value2 = Nud_Value2.Value * 10
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                                EditNode.Operator_Value1 = Nud_Value1.Value
                                EditNode.Operator_Value2 = Nud_Value2.Value
                            Else
                                EditNode.Operator_Value1 = Nud_Value1.Value
                                EditNode.Operator_Value2 = Nud_Value2.Value
                            End If
                        Case 64
                            ' Same pairing with the load code as for instrument 63, using
                            ' configuration entry 43.
                            If Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                                EditNode.Operator_Value1 = Nud_Value1.Value * 10
                                EditNode.Operator_Value2 = Nud_Value2.Value * 10
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                                EditNode.Operator_Value1 = Nud_Value1.Value
                                EditNode.Operator_Value2 = Nud_Value2.Value
                            Else
                                EditNode.Operator_Value1 = Nud_Value1.Value
                                EditNode.Operator_Value2 = Nud_Value2.Value
                            End If
                        Case Else

                            EditNode.Operator_Value1 = Nud_Value1.Value
                            EditNode.Operator_Value2 = Nud_Value2.Value
                    End Select

                End If
                ' The top caption is the instrument name in the current language, indexed by the
                ' stored instrument number.
                If Common.Language = Common._Language.简体中文 Then
                    EditNode.LblTop.Text = PLC_Define.Str_Instrument_HGM9420N_C(EditNode.Instrument)
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    EditNode.LblTop.Text = PLC_Define.Str_Instrument_HGM9420N_TW(EditNode.Instrument)
                Else
                    EditNode.LblTop.Text = PLC_Define.Str_Instrument_HGM9420N_E(EditNode.Instrument)
                End If

                ' For the range operator, the bottom caption reads value 1, operator, value 2.
                ' With view labels reading 10 and 20 it becomes "10< X <20"; otherwise it is the
                ' operator followed by value 1. It is built from the view labels, so it carries
                ' whatever formatted number and unit they last showed.
                If Cbo_Test.Text = "< X <" Then
                    EditNode.LblBottom.Text = Lbl_Value1_View.Text & PLC_Define.Str_Operator_C(EditNode.InstrumentOperator_ID) & Lbl_Value2_View.Text
                Else
                    EditNode.LblBottom.Text = PLC_Define.Str_Operator_C(EditNode.InstrumentOperator_ID) & Lbl_Value1_View.Text
                End If
                EditNode.LblBottom.Visible = True
            Case 4
                ' The variable type stores the list index, the operator and two whole-number
                ' values. The top caption is the variable name, such as X1.
                EditNode.VariableNum = Cbo_Source.SelectedIndex
                EditNode.VariableOperator_ID = Cbo_Test.SelectedIndex
                EditNode.LblTop.Text = Cbo_Source.Text
                EditNode.VariableValue1 = Nud_Value1.Value
                EditNode.VariableValue2 = Nud_Value2.Value

                If Cbo_Test.Text = "< X <" Then
                    EditNode.LblBottom.Text = Lbl_Value1_View.Text & PLC_Define.Str_Operator_C(EditNode.VariableOperator_ID) & Lbl_Value2_View.Text
                Else
                    EditNode.LblBottom.Text = PLC_Define.Str_Operator_C(EditNode.VariableOperator_ID) & Lbl_Value1_View.Text
                End If
                EditNode.LblBottom.Visible = True
            Case 5

                ' Packs hour and minute as hour times 256 plus minute, matching the unpacking on
                ' load, so 08:30 gives 2078. The caption formats both halves with two digits, for
                ' example "08:30->17:00".
                EditNode.StartTime = (DTP_Start.Value.Hour << 8) + (DTP_Start.Value.Minute)

                EditNode.EndTime = (DPT_Duration.Value.Hour << 8) + (DPT_Duration.Value.Minute)
                EditNode.LblTop.Text = Format((EditNode.StartTime >> 8), "00") & ":" & _
                Format((EditNode.StartTime And &HFF), "00") & "->" & _
                Format((EditNode.EndTime >> 8), "00") & ":" & _
                Format((EditNode.EndTime And &HFF), "00")

                EditNode.LblBottom.Visible = False
            Case 6
                ' Check-list types store CboChkList1.Value and use the text in the control's text
                ' box as the caption.
                EditNode.DayOfWeek = CboChkList1.Value
                EditNode.LblTop.Text = CboChkList1.TextBox1.Text
                EditNode.LblBottom.Visible = False

            Case 7
                EditNode.DayOfMonth = CboChkList1.Value
                EditNode.LblTop.Text = CboChkList1.TextBox1.Text
                EditNode.LblBottom.Visible = False
            Case 8
                EditNode.WeekInMonth = CboChkList1.Value
                EditNode.LblTop.Text = CboChkList1.TextBox1.Text
                EditNode.LblBottom.Visible = False
            Case 9
                EditNode.Month = CboChkList1.Value
                EditNode.LblTop.Text = CboChkList1.TextBox1.Text
                EditNode.LblBottom.Visible = False
            Case 10
                ' Stores the year as an offset from 2000, the inverse of the load conversion; the
                ' caption shows the full year.
                EditNode.Year = Nud_Counter.Value - 2000
                EditNode.LblTop.Text = Nud_Counter.Value

                EditNode.LblBottom.Visible = False

            Case 11
                EditNode.Buttons = CboChkList1.Value
                EditNode.LblTop.Text = CboChkList1.TextBox1.Text
                EditNode.LblBottom.Visible = False

            Case 12
                ' The caption is the address prefixed with P, for example P100.
                EditNode.Parameter_Address = Nud_Counter.Value
                EditNode.VariableOperator_ID = Cbo_Test.SelectedIndex
                EditNode.LblTop.Text = "P" & Nud_Counter.Value

                EditNode.VariableValue1 = Nud_Value1.Value
                EditNode.VariableValue2 = Nud_Value2.Value

                If Cbo_Test.Text = "< X <" Then
                    EditNode.LblBottom.Text = Lbl_Value1_View.Text & PLC_Define.Str_Operator_C(EditNode.VariableOperator_ID) & Lbl_Value2_View.Text
                Else
                    EditNode.LblBottom.Text = PLC_Define.Str_Operator_C(EditNode.VariableOperator_ID) & Lbl_Value1_View.Text
                End If
                EditNode.LblBottom.Visible = True

            Case 13
                ' Unlike type 2, the caption uses the selected condition-type name rather than
                ' Lbl_Counter.
                EditNode.Timer = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Cbo_ConditionType.Text & " " & Nud_Counter.Value

                EditNode.LblBottom.Visible = False
            Case 14

                ' Communication values are saved into the same fields as the variable type, with
                ' the same caption rules.
                EditNode.VariableNum = Cbo_Source.SelectedIndex
                EditNode.VariableOperator_ID = Cbo_Test.SelectedIndex
                EditNode.LblTop.Text = Cbo_Source.Text
                EditNode.VariableValue1 = Nud_Value1.Value
                EditNode.VariableValue2 = Nud_Value2.Value

                If Cbo_Test.Text = "< X <" Then
                    EditNode.LblBottom.Text = Lbl_Value1_View.Text & PLC_Define.Str_Operator_C(EditNode.VariableOperator_ID) & Lbl_Value2_View.Text
                Else
                    EditNode.LblBottom.Text = PLC_Define.Str_Operator_C(EditNode.VariableOperator_ID) & Lbl_Value1_View.Text
                End If
                EditNode.LblBottom.Visible = True
        End Select

        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Shows Panel3 only when the range operator "&lt; X &lt;" is chosen for comparison types 3, 4,
    ''' 12 and 14; every other type leaves it visible. The match is on the displayed text, so if
    ''' that entry in Str_Operator_C were renamed, Panel3 would be hidden for every operator in
    ''' those types.
    ''' </summary>
    Private Sub Cbo_Test_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_Test.SelectedIndexChanged
        ' Visible by default; only the four comparison types below can hide it.
        Panel3.Visible = True
        Select Case Cbo_ConditionType.SelectedIndex
            Case 0
            Case 1
            Case 2
            Case 3
                Select Case Cbo_Test.Text
                    Case "< X <"
                        Panel3.Visible = True
                    Case Else
                        Panel3.Visible = False
                End Select
            Case 4
                Select Case Cbo_Test.Text
                    Case "< X <"
                        Panel3.Visible = True
                    Case Else
                        Panel3.Visible = False
                End Select
            Case 5

            Case 6

            Case 7

            Case 8

            Case 9

            Case 10

            Case 11

            Case 12
                Select Case Cbo_Test.Text
                    Case "< X <"
                        Panel3.Visible = True
                    Case Else
                        Panel3.Visible = False
                End Select
            Case 13

            Case 14
                Select Case Cbo_Test.Text
                    Case "< X <"
                        Panel3.Visible = True
                    Case Else
                        Panel3.Visible = False
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Sets up the value editors for the chosen instrument. Trackbars are used for indices 30 to
    ''' 33, 35, 36, 37, 54 and 55; the other listed cases use numeric boxes. Each case sets the
    ''' range, decimal places and the unit shown in the view labels. Decimals are reset first, so
    ''' only the groups that need 1 or 2 set them. Indices with no case, such as 17, 34 and 40, get
    ''' only that reset.
    ''' </summary>
    Private Sub Cbo_Instrumentation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_Instrumentation.SelectedIndexChanged
        Nud_Value1.DecimalPlaces = 0
        Nud_Value1.Increment = 1

        Nud_Value2.DecimalPlaces = 0
        Nud_Value2.Increment = 1
        Select Case Cbo_Instrumentation.SelectedIndex

            ' Voltages in whole volts, from 0 to 60000.
            Case 0, 1, 2, 3, 4, 5, 7, 8, 9, 10, 11, 12 '电压
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 60000

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum
                Lbl_Value1_View.Text = Nud_Value1.Value & "V"
                Lbl_Value2_View.Text = Nud_Value2.Value & "V"
            ' Frequencies use two decimals, with a box range of 0 to 10000 in displayed units. The
            ' stored value is 100 times the box value.
            Case 6, 13
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 10000

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '2位小数
                Nud_Value1.DecimalPlaces = 2
                Nud_Value1.Increment = 0.01
                Nud_Value2.DecimalPlaces = 2
                Nud_Value2.Increment = 0.01

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.00") & "Hz"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.00") & "Hz"

            ' Currents use one decimal, with a box range up to 8000.0; the stored value is 10
            ' times that.
            Case 14 To 16 '电流1位小数
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 8000

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "A"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "A"

            ' Power groups use tenths with a box range up to 999999, and each group shows its own
            ' unit.
            Case 18 To 21 '功率1位小数
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '功率1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kW"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kW"

            Case 22 To 25 '功率
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '功率1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kvar"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kvar"

            Case 26 To 29 '功率
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '功率1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kVA"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kVA"

            ' Power factor uses a 0 to 1000 trackbar read as thousandths, so 850 shows as 0.850.
            ' Btn_OK_Click stores the trackbar integer unscaled.
            Case 30 To 33 '功率因数
                Tkb_Value1.Visible = True
                Tkb_Value2.Visible = True

                Nud_Value1.Visible = False
                Nud_Value2.Visible = False

                Tkb_Value1.Minimum = 0
                Tkb_Value1.Maximum = 1000

                Tkb_Value2.Minimum = Tkb_Value1.Minimum
                Tkb_Value2.Maximum = Tkb_Value1.Maximum
                Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 1000, "0.000")
                Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 1000, "0.000")

            ' Battery voltage uses a 0 to 600 trackbar in tenths, so 245 shows as 24.5V.
            Case 35 '电池电压 1位
                Tkb_Value1.Visible = True
                Tkb_Value2.Visible = True

                Nud_Value1.Visible = False
                Nud_Value2.Visible = False

                Tkb_Value1.Minimum = 0
                Tkb_Value1.Maximum = 600

                Tkb_Value2.Minimum = Tkb_Value1.Minimum
                Tkb_Value2.Maximum = Tkb_Value1.Maximum
                Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "V"
                Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "V"

            ' Percentages use a 0 to 1000 trackbar in tenths, so 755 shows as 75.5%.
            Case 36 To 37, 54 To 55  '%负载
                Tkb_Value1.Visible = True
                Tkb_Value2.Visible = True

                Nud_Value1.Visible = False
                Nud_Value2.Visible = False

                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Tkb_Value1.Minimum = 0
                Tkb_Value1.Maximum = 1000

                Tkb_Value2.Minimum = Tkb_Value1.Minimum
                Tkb_Value2.Maximum = Tkb_Value1.Maximum
                Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "%"
                Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "%"
            ' Energy counters use one decimal with a box range up to 99999999; the stored value is
            ' 10 times the box value.
            Case 41, 44, 56
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kWh"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kWh"
            Case 42, 45, 57
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kvarh"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kvarh"
            Case 43, 46, 58
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kVAh"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kVAh"
            ' Running hours use one decimal, up to 65535. The view text appends the raw value
            ' without a fixed format.
            Case 47 '运行小时 1位小数点
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = &HFFFF

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Nud_Value1.Value & "h"
                Lbl_Value2_View.Text = Nud_Value2.Value & "h"

            Case 48

                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = &HFFFF

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Lbl_Value1_View.Text = Nud_Value1.Value
                Lbl_Value2_View.Text = Nud_Value2.Value

            ' Whole numbers from 0 to 16, shown without a unit.
            Case 49

                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 16

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Lbl_Value1_View.Text = Nud_Value1.Value
                Lbl_Value2_View.Text = Nud_Value2.Value

            Case 50 To 52

                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                '功率1位小数
                Nud_Value1.DecimalPlaces = 1
                Nud_Value1.Increment = 0.1
                Nud_Value2.DecimalPlaces = 1
                Nud_Value2.Increment = 0.1

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & "kW"
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & "kW"
            Case 53
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum


                Lbl_Value1_View.Text = Nud_Value1.Value & "kW"
                Lbl_Value2_View.Text = Nud_Value2.Value & "kW"
            ' Whole numbers from 0 to 128, shown without a unit.
            Case 59 To 62 '未定义

                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 128

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Lbl_Value1_View.Text = Nud_Value1.Value
                Lbl_Value2_View.Text = Nud_Value2.Value

            ' Unit and decimals follow configuration entry 0. A value of 1 gives tenths in kW and
            ' 2 gives tenths in kvar; 3 gives whole numbers labelled kW/kVA and 4 gives whole
            ' numbers in ℃. Any other value leaves the plain number. This is the same rule used
            ' for scaling on load and in Btn_OK_Click.
            Case 63
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True

                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Lbl_Value1_View.Text = Nud_Value1.Value
                Lbl_Value2_View.Text = Nud_Value2.Value

                '按配置决定小数位和单位
                If Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 1 Then
                    Nud_Value1.DecimalPlaces = 1
                    Nud_Value1.Increment = 0.1

                    Nud_Value2.DecimalPlaces = 1
                    Nud_Value2.Increment = 0.1

                    Lbl_Value1_View.Text = Nud_Value1.Value & "kW"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "kW"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                    Nud_Value1.DecimalPlaces = 1
                    Nud_Value1.Increment = 0.1

                    Nud_Value2.DecimalPlaces = 1
                    Nud_Value2.Increment = 0.1

                    Lbl_Value1_View.Text = Nud_Value1.Value & "kvar"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "kvar"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 3 Then
                    Lbl_Value1_View.Text = Nud_Value1.Value & "kW/kVA"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "kW/kVA"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                    Lbl_Value1_View.Text = Nud_Value1.Value & "℃"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "℃"
                End If

            ' Same rule as instrument 63, driven by configuration entry 43.
            Case 64
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True

                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 99999999

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Lbl_Value1_View.Text = Nud_Value1.Value
                Lbl_Value2_View.Text = Nud_Value2.Value

                '按配置决定小数位和单位
                If Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 1 Then
                    Nud_Value1.DecimalPlaces = 1
                    Nud_Value1.Increment = 0.1

                    Nud_Value2.DecimalPlaces = 1
                    Nud_Value2.Increment = 0.1

                    Lbl_Value1_View.Text = Nud_Value1.Value & "kW"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "kW"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                    Nud_Value1.DecimalPlaces = 1
                    Nud_Value1.Increment = 0.1

                    Nud_Value2.DecimalPlaces = 1
                    Nud_Value2.Increment = 0.1

                    Lbl_Value1_View.Text = Nud_Value1.Value & "kvar"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "kvar"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 3 Then
                    Lbl_Value1_View.Text = Nud_Value1.Value & "kW/kVA"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "kW/kVA"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                    Lbl_Value1_View.Text = Nud_Value1.Value & "℃"
                    Lbl_Value2_View.Text = Nud_Value2.Value & "℃"
                End If
            ' System state code from 0 to 10. The view shows the number plus the name that
            ' Common_HPM6.GetLanString picks from the three language tables.
            Case 38 '系统状态
                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 10

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum

                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value1.Value), ParaSet_HPM6.SystemState_C, ParaSet_HPM6.SystemState_TW, ParaSet_HPM6.SystemState_E)
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value2.Value), ParaSet_HPM6.SystemState_C, ParaSet_HPM6.SystemState_TW, ParaSet_HPM6.SystemState_E)

            ' Breaker state code from 0 to 10, shown the same way with the GB1State tables.
            Case 39 '断路器状态

                Tkb_Value1.Visible = False
                Tkb_Value2.Visible = False

                Nud_Value1.Visible = True
                Nud_Value2.Visible = True


                Nud_Value1.Minimum = 0
                Nud_Value1.Maximum = 10

                Nud_Value2.Minimum = Nud_Value1.Minimum
                Nud_Value2.Maximum = Nud_Value1.Maximum


                Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value1.Value), ParaSet_HPM6.GB1State_C, ParaSet_HPM6.GB1State_TW, ParaSet_HPM6.GB1State_E)
                Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value2.Value), ParaSet_HPM6.GB1State_C, ParaSet_HPM6.GB1State_TW, ParaSet_HPM6.GB1State_E)
        End Select
    End Sub

    ''' <summary>
    ''' Keeps value 1 strictly below value 2 while the numeric boxes are in use. When value 1
    ''' reaches or passes value 2, value 2 becomes value 1 plus 1, or its maximum if that would not
    ''' fit. The step is 1 even with decimals, so 20.5 pushes value 2 to 21.5. Setting value 2 fires
    ''' its own handler, which then lowers value 1: with maximum 16, value 2 at 10 and value 1 set
    ''' to 16, value 2 becomes 16 and value 1 becomes 15.
    ''' </summary>
    Private Sub Nud_Value1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nud_Value1.ValueChanged
        ' Skipped while the boxes are hidden, as when an instrument uses the trackbars.
        If Nud_Value1.Visible = False Then Exit Sub
        If Nud_Value1.Value >= Nud_Value2.Value Then
            If Nud_Value1.Value + 1 < Nud_Value2.Maximum Then
                Nud_Value2.Value = Nud_Value1.Value + 1
            Else
                Nud_Value2.Value = Nud_Value2.Maximum
            End If
        End If
        ' Writes the generic label text first; the state instruments 38 and 39 then replace it
        ' with the code plus its name.
        Set_Value_View_Text()
        If Cbo_Instrumentation.SelectedIndex = 38 Then
            '系统状态
            Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value1.Value), ParaSet_HPM6.SystemState_C, ParaSet_HPM6.SystemState_TW, ParaSet_HPM6.SystemState_E)
            Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value2.Value), ParaSet_HPM6.SystemState_C, ParaSet_HPM6.SystemState_TW, ParaSet_HPM6.SystemState_E)
        ElseIf Cbo_Instrumentation.SelectedIndex = 39 Then
            '断路器状态
            Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value1.Value), ParaSet_HPM6.GB1State_C, ParaSet_HPM6.GB1State_TW, ParaSet_HPM6.GB1State_E)
            Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value2.Value), ParaSet_HPM6.GB1State_C, ParaSet_HPM6.GB1State_TW, ParaSet_HPM6.GB1State_E)
        End If

    End Sub

    ''' <summary>
    ''' The same rule seen from value 2. When value 2 drops to or below value 1, value 1 becomes
    ''' value 2 minus 1, or its minimum. With minimum 0, value 1 at 3 and value 2 set to 1, the test
    ''' 0 &gt; 0 fails, so value 1 becomes 0. If value 2 is set to the minimum itself, the two end
    ''' up equal.
    ''' </summary>
    Private Sub Nud_Value2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nud_Value2.ValueChanged
        ' Tests Nud_Value1's visibility because both boxes are always shown and hidden together.
        If Nud_Value1.Visible = False Then Exit Sub
        If Nud_Value1.Value >= Nud_Value2.Value Then
            If Nud_Value2.Value - 1 > Nud_Value1.Minimum Then
                Nud_Value1.Value = Nud_Value2.Value - 1
            Else
                Nud_Value1.Value = Nud_Value1.Minimum
            End If
        End If

        Set_Value_View_Text()

        If Cbo_Instrumentation.SelectedIndex = 38 Then
            '系统状态
            Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value1.Value), ParaSet_HPM6.SystemState_C, ParaSet_HPM6.SystemState_TW, ParaSet_HPM6.SystemState_E)
            Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value2.Value), ParaSet_HPM6.SystemState_C, ParaSet_HPM6.SystemState_TW, ParaSet_HPM6.SystemState_E)
        ElseIf Cbo_Instrumentation.SelectedIndex = 39 Then
            '断路器状态
            Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value1.Value), ParaSet_HPM6.GB1State_C, ParaSet_HPM6.GB1State_TW, ParaSet_HPM6.GB1State_E)
            Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & " " & Common_HPM6.GetLanString(CInt(Nud_Value2.Value), ParaSet_HPM6.GB1State_C, ParaSet_HPM6.GB1State_TW, ParaSet_HPM6.GB1State_E)
        End If
 
 
    End Sub

    ''' <summary>
    ''' Refreshes the two view labels from the numeric boxes. For instrument conditions, the number
    ''' format follows the box's current decimal places, so 230.5 with one decimal formats as 230.5,
    ''' and Mod_PLCReadWrite.GetUnit supplies the unit for the instrument index. Variable, parameter
    ''' and communication types show whole numbers with no unit. Other types leave the labels as
    ''' they are.
    ''' </summary>
    Private Sub Set_Value_View_Text()
        If Cbo_ConditionType.SelectedIndex = 3 Then
            Select Case Nud_Value1.DecimalPlaces
                Case 1
                    Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.0") & Mod_PLCReadWrite.GetUnit(Cbo_Instrumentation.SelectedIndex)
                    Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.0") & Mod_PLCReadWrite.GetUnit(Cbo_Instrumentation.SelectedIndex)
                Case 2
                    Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0.00") & Mod_PLCReadWrite.GetUnit(Cbo_Instrumentation.SelectedIndex)
                    Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0.00") & Mod_PLCReadWrite.GetUnit(Cbo_Instrumentation.SelectedIndex)
                Case Else
                    Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0") & Mod_PLCReadWrite.GetUnit(Cbo_Instrumentation.SelectedIndex)
                    Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0") & Mod_PLCReadWrite.GetUnit(Cbo_Instrumentation.SelectedIndex)
            End Select
        ElseIf Cbo_ConditionType.SelectedIndex = 4 Or Cbo_ConditionType.SelectedIndex = 12 Or Cbo_ConditionType.SelectedIndex = 14 Then
            Lbl_Value1_View.Text = Format(Nud_Value1.Value, "0")
            Lbl_Value2_View.Text = Format(Nud_Value2.Value, "0")
        End If
    End Sub
    ''' <summary>
    ''' Trackbar version of the numeric rule, but it reacts only when value 1 exceeds value 2, so
    ''' equal values are allowed. Moving value 1 to 600 while value 2 is at 500, with maximum 1000,
    ''' sets value 2 to 601. It handles both ValueChanged and Scroll, so a drag can run it more than
    ''' once per step. Any exception is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub Tkb_Value1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tkb_Value1.ValueChanged, Tkb_Value1.Scroll
        Try
            If Tkb_Value1.Visible = False Then Exit Sub
            If Tkb_Value1.Value > Tkb_Value2.Value Then
                If Tkb_Value1.Value + 1 < Tkb_Value2.Maximum Then
                    Tkb_Value2.Value = Tkb_Value1.Value + 1
                Else
                    Tkb_Value2.Value = Tkb_Value2.Maximum
                End If

            End If
            ' Uses the same divisors as Cbo_Instrumentation_SelectedIndexChanged, so both paths
            ' produce the same text.
            Select Case Cbo_Instrumentation.SelectedIndex
                Case 30 To 33
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 1000, "0.000")
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 1000, "0.000")
                Case 35
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "V"
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "V"
                Case 36 To 37, 54 To 55
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "%"
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "%"
                Case 47
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "h"
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "h"
                Case Else
                    Lbl_Value1_View.Text = Tkb_Value1.Value
                    Lbl_Value2_View.Text = Tkb_Value2.Value
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
 
    End Sub

    ''' <summary>
    ''' Mirror of the value-1 trackbar rule: value 1 is pulled to value 2 minus 1 or to its minimum,
    ''' and the labels are reformatted the same way.
    ''' </summary>
    Private Sub Tkb_Value2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tkb_Value2.ValueChanged, Tkb_Value2.Scroll
        Try

  
            If Tkb_Value1.Visible = False Then Exit Sub
            If Tkb_Value1.Value > Tkb_Value2.Value Then
                If Tkb_Value2.Value - 1 > Tkb_Value1.Minimum Then
                    Tkb_Value1.Value = Tkb_Value2.Value - 1
                Else
                    Tkb_Value1.Value = Tkb_Value1.Minimum
                End If

            End If
            Select Case Cbo_Instrumentation.SelectedIndex
                Case 30 To 33
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 1000, "0.000")
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 1000, "0.000")
                Case 35
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "V"
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "V"
                Case 36 To 37, 54 To 55
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "%"
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "%"
                Case 47
                    Lbl_Value1_View.Text = Format(Tkb_Value1.Value / 10, "0.0") & "h"
                    Lbl_Value2_View.Text = Format(Tkb_Value2.Value / 10, "0.0") & "h"
                Case Else
                    Lbl_Value1_View.Text = Tkb_Value1.Value
                    Lbl_Value2_View.Text = Tkb_Value2.Value

            End Select
       
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Sets the static captions for the current language. It runs once from Load, before the
    ''' condition type is selected. The type handler and radio handlers later override Lbl_Source,
    ''' Lbl_Counter and other per-type labels, so the captions here act as defaults.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            Text = "条件"
            Lbl_ConditionType.Text = "条件类型"
            Lbl_Polarity.Text = "极性"
            Lbl_Source.Text = "源"
            Lbl_Counter.Text = "计数器"
            Lbl_Instrumentation.Text = "测量量"
            Lbl_Test.Text = "比较符"
            Lbl_Value1.Text = "值1"
            Lbl_Value2.Text = "值2"
            Lbl_Start.Text = "开始"
            Lbl_End.Text = "截止"
            Btn_OK.Text = "确定"
            Btn_Cancel.Text = "取消"
            RadioButton1.Text = "报警"
            RadioButton2.Text = "功能"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Text = "條件"
            Lbl_ConditionType.Text = "條件類型"
            Lbl_Polarity.Text = "極性"
            Lbl_Source.Text = "源"
            Lbl_Counter.Text = "計數器"
            Lbl_Instrumentation.Text = "測量量"
            Lbl_Test.Text = "比較符"
            Lbl_Value1.Text = "值1"
            Lbl_Value2.Text = "值2"
            Lbl_Start.Text = "開始"
            Lbl_End.Text = "截止"
            Btn_OK.Text = "確定"
            Btn_Cancel.Text = "取消"
            RadioButton1.Text = "報警"
            RadioButton2.Text = "功能"
        Else
            Text = "Condition"
            Lbl_ConditionType.Text = "Condition Type"
            Lbl_Polarity.Text = "Polarity"
            Lbl_Source.Text = "Source"
            Lbl_Counter.Text = "Counter#"
            Lbl_Instrumentation.Text = "Instrumentation"
            Lbl_Test.Text = "Test"
            Lbl_Value1.Text = "Value 1"
            Lbl_Value2.Text = "Value 2"
            Lbl_Start.Text = "Start"
            Lbl_End.Text = "End"
            Btn_OK.Text = "OK"
            Btn_Cancel.Text = "Cancel"

            RadioButton1.Text = "Alarm"
            RadioButton2.Text = "Function"
        End If
    End Sub

    ''' <summary>
    ''' Switches the source list to alarm outputs and selects the first entry. It also runs when the
    ''' button is unchecked, because it does not test Checked. It always resets the selection to 0,
    ''' which is why the type handler assigns the stored index after changing Checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Cbo_Source.Items.Clear()
        If Common.Language = Common._Language.简体中文 Then
            Lbl_Source.Text = "输出口"
            Cbo_Source.Items.AddRange(ParaSet_HPM6.OutputAlarm_C)
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Lbl_Source.Text = "輸出口"
            Cbo_Source.Items.AddRange(ParaSet_HPM6.OutputAlarm_TW)
        Else
            Lbl_Source.Text = "Source"
            Cbo_Source.Items.AddRange(ParaSet_HPM6.OutputAlarm_E)
        End If
        Cbo_Source.SelectedIndex = 0
 
    End Sub

    ''' <summary>
    ''' Switches the source list to function outputs and selects the first entry. These indices get
    ''' 500 added when Btn_OK_Click saves them.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Cbo_Source.Items.Clear()
        If Common.Language = Common._Language.简体中文 Then
            Lbl_Source.Text = "输出口"
            Cbo_Source.Items.AddRange(ParaSet_HPM6.Output_C)
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Lbl_Source.Text = "輸出口"
            Cbo_Source.Items.AddRange(ParaSet_HPM6.Output_TW)
        Else
            Lbl_Source.Text = "Source"
            Cbo_Source.Items.AddRange(ParaSet_HPM6.Output_E)
        End If
        Cbo_Source.SelectedIndex = 0
    End Sub
End Class
