' Localizes the captions of ten rows of switch-input settings and shows or hides each row's detail
' controls according to that row's mode combo box. Linguister picks one of three caption sets from
' NorleNix.Common.Language and writes it onto the same controls that the ten
' cboInput_n_SelectedIndexChanged handlers toggle, so captions already set survive while a row is
' hidden. Each handler runs the same three steps in order: call JC_ITEM with its combo box and a
' slot number, make its row's twelve detail controls visible only when index 1 is selected, then
' record the selection in selectindex. DIN16Num chooses which half of selectindex the rows use:
' slots 0 to 9 when it is 0, slots 10 to 19 when it is 1.
Partial Friend Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every caption from NorleNix.Common.Language. Any language other than simplified or
    ''' traditional Chinese falls through to English.
    ''' </summary>
    Public Sub Linguister()
        ' All three branches write the same controls, so calling this again after a language
        ' change replaces every caption it owns. A control added to only one branch would keep
        ' whatever text an earlier call gave it.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            'Input 技术员和操作员
            Me.CheckBox21.Text = "技术员"
            ' The technician caption goes to CheckBox21 and the even-numbered boxes 24 through 40,
            ' ten boxes in all, one per input row.
            Me.CheckBox24.Text = "技术员"
            Me.CheckBox26.Text = "技术员"
            Me.CheckBox28.Text = "技术员"
            Me.CheckBox30.Text = "技术员"
            Me.CheckBox32.Text = "技术员"
            Me.CheckBox34.Text = "技术员"
            Me.CheckBox36.Text = "技术员"
            Me.CheckBox38.Text = "技术员"
            Me.CheckBox40.Text = "技术员"

            ' The operator caption goes to CheckBox22, CheckBox23 and the odd-numbered boxes 25
            ' through 39, again ten boxes. So the numbering does not pair neighbours the same way
            ' in every row.
            Me.CheckBox22.Text = "操作员"
            Me.CheckBox23.Text = "操作员"
            Me.CheckBox25.Text = "操作员"
            Me.CheckBox27.Text = "操作员"
            Me.CheckBox29.Text = "操作员"
            Me.CheckBox31.Text = "操作员"
            Me.CheckBox33.Text = "操作员"
            Me.CheckBox35.Text = "操作员"
            Me.CheckBox37.Text = "操作员"
            Me.CheckBox39.Text = "操作员"


            '开关量输入口设置
            Me._Frame2_16.Text = "开关量输入口设置"
            ' Each input row gets five captions: its delay label, an auto-answer box, an alarm
            ' self-locking box and a 中文/English label pair. These are among the twelve controls
            ' that row's cboInput handler hides or shows; setting Text here never changes Visible.
            Me.lblDelay_1.Text = "延时"
            Me.CheckBox1.Text = "自动应答"
            Me.CheckBox2.Text = "报警自锁"
            ' The 中文 and English labels get the same text in all three branches. They name the two
            ' languages whatever the interface language is.
            Me.Label1.Text = "中文"
            Me.Label2.Text = "English"

            ' From row 2 onward the even-numbered box (here CheckBox4) is auto-answer and the odd
            ' one is alarm self-locking. Row 1 is the other way round, with CheckBox1 as
            ' auto-answer.
            Me.lblDelay_2.Text = "延时"
            Me.CheckBox4.Text = "自动应答"
            Me.CheckBox3.Text = "报警自锁"
            Me.Label4.Text = "中文"
            ' Label numbers for the language pair do not follow one step. The pairs are Label1/2,
            ' 4/42, 6/43, 8/44, 10/45, 25/46, 29/47, 33/48, 37/49 and 41/50 for rows 1 to 10.
            Me.Label42.Text = "English"

            Me.lblDelay_3.Text = "延时"
            Me.CheckBox6.Text = "自动应答"
            Me.CheckBox5.Text = "报警自锁"
            Me.Label6.Text = "中文"
            Me.Label43.Text = "English"

            Me.lblDelay_4.Text = "延时"
            Me.CheckBox8.Text = "自动应答"
            Me.CheckBox7.Text = "报警自锁"
            Me.Label8.Text = "中文"
            Me.Label44.Text = "English"

            Me.lblDelay_5.Text = "延时"
            Me.CheckBox10.Text = "自动应答"
            Me.CheckBox9.Text = "报警自锁"
            Me.Label10.Text = "中文"
            Me.Label45.Text = "English"

            Me.lblDelay_6.Text = "延时"
            Me.CheckBox12.Text = "自动应答"
            Me.CheckBox11.Text = "报警自锁"
            ' Row 6 is where the Chinese-label numbering jumps from Label10 to Label25. The
            ' matching cboInput_6 handler toggles the same Label25/Label46 pair.
            Me.Label25.Text = "中文"
            Me.Label46.Text = "English"

            Me.lblDelay_7.Text = "延时"
            Me.CheckBox14.Text = "自动应答"
            Me.CheckBox13.Text = "报警自锁"
            Me.Label29.Text = "中文"
            Me.Label47.Text = "English"

            Me.lblDelay_8.Text = "延时"
            Me.CheckBox16.Text = "自动应答"
            Me.CheckBox15.Text = "报警自锁"
            Me.Label33.Text = "中文"
            Me.Label48.Text = "English"

            Me.lblDelay_9.Text = "延时"
            Me.CheckBox18.Text = "自动应答"
            Me.CheckBox17.Text = "报警自锁"
            Me.Label37.Text = "中文"
            Me.Label49.Text = "English"

            Me.lblDelay_10.Text = "延时"
            Me.CheckBox20.Text = "自动应答"
            Me.CheckBox19.Text = "报警自锁"
            Me.Label41.Text = "中文"
            Me.Label50.Text = "English"

        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            'Input 技术员和操作员
            Me.CheckBox21.Text = "技術員"
            ' The traditional Chinese branch assigns the same controls in the same order as the
            ' simplified branch; only the characters differ.
            Me.CheckBox24.Text = "技術員"
            Me.CheckBox26.Text = "技術員"
            Me.CheckBox28.Text = "技術員"
            Me.CheckBox30.Text = "技術員"
            Me.CheckBox32.Text = "技術員"
            Me.CheckBox34.Text = "技術員"
            Me.CheckBox36.Text = "技術員"
            Me.CheckBox38.Text = "技術員"
            Me.CheckBox40.Text = "技術員"

            Me.CheckBox22.Text = "操作員"
            Me.CheckBox23.Text = "操作員"
            Me.CheckBox25.Text = "操作員"
            Me.CheckBox27.Text = "操作員"
            Me.CheckBox29.Text = "操作員"
            Me.CheckBox31.Text = "操作員"
            Me.CheckBox33.Text = "操作員"
            Me.CheckBox35.Text = "操作員"
            Me.CheckBox37.Text = "操作員"
            Me.CheckBox39.Text = "操作員"

            '開關量輸入口設置
            Me._Frame2_16.Text = "開關量輸入口設置"
            ' As in the simplified branch, every row sets its delay label, auto-answer box, alarm
            ' self-locking box and language label pair.
            Me.lblDelay_1.Text = "延時"
            Me.CheckBox1.Text = "自動應答"
            Me.CheckBox2.Text = "報警自鎖"
            Me.Label1.Text = "中文"
            Me.Label2.Text = "English"

            Me.lblDelay_2.Text = "延時"
            Me.CheckBox4.Text = "自動應答"
            Me.CheckBox3.Text = "報警自鎖"
            Me.Label4.Text = "中文"
            Me.Label42.Text = "English"

            Me.lblDelay_3.Text = "延時"
            Me.CheckBox6.Text = "自動應答"
            Me.CheckBox5.Text = "報警自鎖"
            Me.Label6.Text = "中文"
            Me.Label43.Text = "English"

            Me.lblDelay_4.Text = "延時"
            Me.CheckBox8.Text = "自動應答"
            Me.CheckBox7.Text = "報警自鎖"
            Me.Label8.Text = "中文"
            Me.Label44.Text = "English"

            Me.lblDelay_5.Text = "延時"
            Me.CheckBox10.Text = "自動應答"
            Me.CheckBox9.Text = "報警自鎖"
            Me.Label10.Text = "中文"
            Me.Label45.Text = "English"

            Me.lblDelay_6.Text = "延時"
            Me.CheckBox12.Text = "自動應答"
            Me.CheckBox11.Text = "報警自鎖"
            Me.Label25.Text = "中文"
            Me.Label46.Text = "English"

            Me.lblDelay_7.Text = "延時"
            Me.CheckBox14.Text = "自動應答"
            Me.CheckBox13.Text = "報警自鎖"
            Me.Label29.Text = "中文"
            Me.Label47.Text = "English"

            Me.lblDelay_8.Text = "延時"
            Me.CheckBox16.Text = "自動應答"
            Me.CheckBox15.Text = "報警自鎖"
            Me.Label33.Text = "中文"
            Me.Label48.Text = "English"

            Me.lblDelay_9.Text = "延時"
            Me.CheckBox18.Text = "自動應答"
            Me.CheckBox17.Text = "報警自鎖"
            Me.Label37.Text = "中文"
            Me.Label49.Text = "English"

            Me.lblDelay_10.Text = "延時"
            Me.CheckBox20.Text = "自動應答"
            Me.CheckBox19.Text = "報警自鎖"
            Me.Label41.Text = "中文"
            Me.Label50.Text = "English"

        Else


            'Input 技术员和操作员
            Me.CheckBox21.Text = "Technician"
            ' This branch covers any Language value other than the two Chinese ones.
            Me.CheckBox24.Text = "Technician"
            Me.CheckBox26.Text = "Technician"
            Me.CheckBox28.Text = "Technician"
            Me.CheckBox30.Text = "Technician"
            Me.CheckBox32.Text = "Technician"
            Me.CheckBox34.Text = "Technician"
            Me.CheckBox36.Text = "Technician"
            Me.CheckBox38.Text = "Technician"
            Me.CheckBox40.Text = "Technician"

            Me.CheckBox22.Text = "Operator"
            Me.CheckBox23.Text = "Operator"
            Me.CheckBox25.Text = "Operator"
            Me.CheckBox27.Text = "Operator"
            Me.CheckBox29.Text = "Operator"
            Me.CheckBox31.Text = "Operator"
            Me.CheckBox33.Text = "Operator"
            Me.CheckBox35.Text = "Operator"
            Me.CheckBox37.Text = "Operator"
            Me.CheckBox39.Text = "Operator"


            ' The frame title is the one caption here that is not repeated for each row.
            Me._Frame2_16.Text = "Inputs Set"
            Me.lblDelay_1.Text = "Delay"
            Me.CheckBox1.Text = "Auto-answer"
            Me.CheckBox2.Text = "Alarm Self-locking"
            ' Even in the English interface this label still reads 中文, matching the other two
            ' branches.
            Me.Label1.Text = "中文"
            Me.Label2.Text = "English"

            Me.lblDelay_2.Text = "Delay"
            Me.CheckBox4.Text = "Auto-answer"
            Me.CheckBox3.Text = "Alarm Self-locking"
            Me.Label4.Text = "中文"
            Me.Label42.Text = "English"

            Me.lblDelay_3.Text = "Delay"
            Me.CheckBox6.Text = "Auto-answer"
            Me.CheckBox5.Text = "Alarm Self-locking"
            Me.Label6.Text = "中文"
            Me.Label43.Text = "English"

            Me.lblDelay_4.Text = "Delay"
            Me.CheckBox8.Text = "Auto-answer"
            Me.CheckBox7.Text = "Alarm Self-locking"
            Me.Label8.Text = "中文"
            Me.Label44.Text = "English"

            Me.lblDelay_5.Text = "Delay"
            Me.CheckBox10.Text = "Auto-answer"
            Me.CheckBox9.Text = "Alarm Self-locking"
            Me.Label10.Text = "中文"
            Me.Label45.Text = "English"

            Me.lblDelay_6.Text = "Delay"
            Me.CheckBox12.Text = "Auto-answer"
            Me.CheckBox11.Text = "Alarm Self-locking"
            Me.Label25.Text = "中文"
            Me.Label46.Text = "English"

            Me.lblDelay_7.Text = "Delay"
            Me.CheckBox14.Text = "Auto-answer"
            Me.CheckBox13.Text = "Alarm Self-locking"
            Me.Label29.Text = "中文"
            Me.Label47.Text = "English"

            Me.lblDelay_8.Text = "Delay"
            Me.CheckBox16.Text = "Auto-answer"
            Me.CheckBox15.Text = "Alarm Self-locking"
            Me.Label33.Text = "中文"
            Me.Label48.Text = "English"

            Me.lblDelay_9.Text = "Delay"
            Me.CheckBox18.Text = "Auto-answer"
            Me.CheckBox17.Text = "Alarm Self-locking"
            Me.Label37.Text = "中文"
            Me.Label49.Text = "English"

            Me.lblDelay_10.Text = "Delay"
            Me.CheckBox20.Text = "Auto-answer"
            Me.CheckBox19.Text = "Alarm Self-locking"
            Me.Label41.Text = "中文"
            Me.Label50.Text = "English"

        End If

    End Sub
    ''' <summary>
    ''' The slot passed to JC_ITEM is the input number minus one, plus 10 when DIN16Num is not 0.
    ''' For input 1 that is 0 or 10. IIf treats any nonzero DIN16Num as the upper half and hands
    ''' JC_ITEM the value boxed as Object. JC_ITEM runs before selectindex is updated below, so
    ''' whatever JC_ITEM reads from that slot is still the previous value this handler stored.
    ''' </summary>
    Private Sub cboInput_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_1.SelectedIndexChanged
        Call JC_ITEM(Me.cboInput_1, IIf(DIN16Num = 0, 0, 10))

        ' Only index 1 shows the row's detail controls. Any other index hides all twelve,
        ' including -1 when the combo box is cleared. For example, choosing index 2 hides the
        ' delay label, trackbar and the rest, and choosing 1 again shows them.
        If Me.cboInput_1.SelectedIndex <> 1 Then
            Me.lblDelay_1.Visible = False
            Me.Label19.Visible = False
            Me.TrackBar1.Visible = False
            Me.cboStr_1.Visible = False
            Me.cboInputRanage_1.Visible = False
            Me.cboAction_1.Visible = False
            Me.Label18.Visible = False
            Me.CheckBox1.Visible = False
            Me.CheckBox2.Visible = False
            Me.ComboBox1.Visible = False
            Me.Label1.Visible = False
            ' The English label is hidden along with the rest, so a hidden row shows no captions
            ' even though Linguister has already set them.
            Me.Label2.Visible = False
        Else
            Me.lblDelay_1.Visible = True
            Me.Label19.Visible = True
            Me.TrackBar1.Visible = True
            Me.cboStr_1.Visible = True
            Me.cboInputRanage_1.Visible = True
            Me.cboAction_1.Visible = True
            Me.Label18.Visible = True
            Me.CheckBox1.Visible = True
            Me.CheckBox2.Visible = True
            Me.ComboBox1.Visible = True
            Me.Label1.Visible = True
            Me.Label2.Visible = True

        End If
        ' The selection is stored only when DIN16Num is exactly 0 or 1. With 0 it lands in slot 0,
        ' with 1 in slot 10, keeping the two halves of selectindex for separate banks of ten
        ' inputs.
        If DIN16Num = 0 Then
            selectindex(0) = Me.cboInput_1.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(10) = Me.cboInput_1.SelectedIndex
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as input 1 with slot 1 or 11: input n always maps to n-1 in the lower half and
    ''' n+9 in the upper half.
    ''' </summary>
    Private Sub cboInput_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_2.SelectedIndexChanged
        Call JC_ITEM(Me.cboInput_2, IIf(DIN16Num = 0, 1, 11))

        ' Row 2 toggles Label3, Label20, CheckBox3/4, ComboBox2 and the Label4/Label42 pair, plus
        ' its delay, trackbar, string, range and action controls.
        If Me.cboInput_2.SelectedIndex <> 1 Then
            Me.lblDelay_2.Visible = False
            Me.Label3.Visible = False
            Me.TrackBar2.Visible = False
            Me.cboStr_2.Visible = False
            Me.cboInputRanage_2.Visible = False
            Me.cboAction_2.Visible = False
            Me.Label20.Visible = False
            Me.CheckBox3.Visible = False
            Me.CheckBox4.Visible = False
            Me.ComboBox2.Visible = False
            Me.Label4.Visible = False
            Me.Label42.Visible = False
        Else
            Me.lblDelay_2.Visible = True
            Me.Label3.Visible = True
            Me.TrackBar2.Visible = True
            Me.cboStr_2.Visible = True
            Me.cboInputRanage_2.Visible = True
            Me.cboAction_2.Visible = True
            Me.Label20.Visible = True
            Me.CheckBox3.Visible = True
            Me.CheckBox4.Visible = True
            Me.ComboBox2.Visible = True
            Me.Label4.Visible = True
            Me.Label42.Visible = True
        End If
        ' Input 2 records into slot 1 or 11. The handlers do not share code, so a change to this
        ' storage step must be repeated in all ten.
        If DIN16Num = 0 Then
            selectindex(1) = Me.cboInput_2.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(11) = Me.cboInput_2.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_3.SelectedIndexChanged
        ' Input 3 uses slot 2 or 12 for both JC_ITEM and selectindex.
        Call JC_ITEM(Me.cboInput_3, IIf(DIN16Num = 0, 2, 12))

        ' Row 3's hide/show set is Label5, Label21, CheckBox5/6, ComboBox3 and Label6/Label43 with
        ' the row-3 delay, trackbar, string, range and action controls.
        If Me.cboInput_3.SelectedIndex <> 1 Then
            Me.lblDelay_3.Visible = False
            Me.Label5.Visible = False
            Me.TrackBar3.Visible = False
            Me.cboStr_3.Visible = False
            Me.cboInputRanage_3.Visible = False
            Me.cboAction_3.Visible = False
            Me.Label21.Visible = False
            Me.CheckBox5.Visible = False
            Me.CheckBox6.Visible = False
            Me.ComboBox3.Visible = False
            Me.Label6.Visible = False
            Me.Label43.Visible = False
        Else
            Me.lblDelay_3.Visible = True
            Me.Label5.Visible = True
            Me.TrackBar3.Visible = True
            Me.cboStr_3.Visible = True
            Me.cboInputRanage_3.Visible = True
            Me.cboAction_3.Visible = True
            Me.Label21.Visible = True
            Me.CheckBox5.Visible = True
            Me.CheckBox6.Visible = True
            Me.ComboBox3.Visible = True
            Me.Label6.Visible = True
            Me.Label43.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(2) = Me.cboInput_3.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(12) = Me.cboInput_3.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_4.SelectedIndexChanged
        ' Input 4 uses slot 3 or 13.
        Call JC_ITEM(Me.cboInput_4, IIf(DIN16Num = 0, 3, 13))

        ' As in the other rows, index 1 is the only value that reveals the detail controls.
        If Me.cboInput_4.SelectedIndex <> 1 Then
            Me.lblDelay_4.Visible = False
            Me.Label7.Visible = False
            Me.TrackBar4.Visible = False
            Me.cboStr_4.Visible = False
            Me.cboInputRanage_4.Visible = False
            Me.cboAction_4.Visible = False
            Me.Label22.Visible = False
            Me.CheckBox7.Visible = False
            Me.CheckBox8.Visible = False
            Me.ComboBox4.Visible = False
            Me.Label8.Visible = False
            Me.Label44.Visible = False
        Else
            Me.lblDelay_4.Visible = True
            Me.Label7.Visible = True
            Me.TrackBar4.Visible = True
            Me.cboStr_4.Visible = True
            Me.cboInputRanage_4.Visible = True
            Me.cboAction_4.Visible = True
            Me.Label22.Visible = True
            Me.CheckBox7.Visible = True
            Me.CheckBox8.Visible = True
            Me.ComboBox4.Visible = True
            Me.Label8.Visible = True
            Me.Label44.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(3) = Me.cboInput_4.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(13) = Me.cboInput_4.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_5.SelectedIndexChanged
        ' Input 5 uses slot 4 or 14.
        Call JC_ITEM(Me.cboInput_5, IIf(DIN16Num = 0, 4, 14))

        ' Row 5's set uses Label9 and Label23 as its extra labels and Label10/Label45 as its
        ' language pair.
        If Me.cboInput_5.SelectedIndex <> 1 Then
            Me.lblDelay_5.Visible = False
            Me.Label9.Visible = False
            Me.TrackBar5.Visible = False
            Me.cboStr_5.Visible = False
            Me.cboInputRanage_5.Visible = False
            Me.cboAction_5.Visible = False
            Me.Label23.Visible = False
            Me.CheckBox9.Visible = False
            Me.CheckBox10.Visible = False
            Me.ComboBox5.Visible = False
            Me.Label10.Visible = False
            Me.Label45.Visible = False
        Else
            Me.lblDelay_5.Visible = True
            Me.Label9.Visible = True
            Me.TrackBar5.Visible = True
            Me.cboStr_5.Visible = True
            Me.cboInputRanage_5.Visible = True
            Me.cboAction_5.Visible = True
            Me.Label23.Visible = True
            Me.CheckBox9.Visible = True
            Me.CheckBox10.Visible = True
            Me.ComboBox5.Visible = True
            Me.Label10.Visible = True
            Me.Label45.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(4) = Me.cboInput_5.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(14) = Me.cboInput_5.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_6.SelectedIndexChanged
        ' Input 6 uses slot 5 or 15.
        Call JC_ITEM(Me.cboInput_6, IIf(DIN16Num = 0, 5, 15))

        ' Row 6's extra labels are Label11 and Label24, and its language pair is Label25/Label46,
        ' the same pair Linguister captions for row 6.
        If Me.cboInput_6.SelectedIndex <> 1 Then
            Me.lblDelay_6.Visible = False
            Me.Label11.Visible = False
            Me.TrackBar6.Visible = False
            Me.cboStr_6.Visible = False
            Me.cboInputRanage_6.Visible = False
            Me.cboAction_6.Visible = False
            Me.Label24.Visible = False
            Me.CheckBox11.Visible = False
            Me.CheckBox12.Visible = False
            Me.ComboBox6.Visible = False
            Me.Label25.Visible = False
            Me.Label46.Visible = False
        Else
            Me.lblDelay_6.Visible = True
            Me.Label11.Visible = True
            Me.TrackBar6.Visible = True
            Me.cboStr_6.Visible = True
            Me.cboInputRanage_6.Visible = True
            Me.cboAction_6.Visible = True
            Me.Label24.Visible = True
            Me.CheckBox11.Visible = True
            Me.CheckBox12.Visible = True
            Me.ComboBox6.Visible = True
            Me.Label25.Visible = True
            Me.Label46.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(5) = Me.cboInput_6.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(15) = Me.cboInput_6.SelectedIndex
        End If

    End Sub


    Private Sub cboInput_7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_7.SelectedIndexChanged
        ' Input 7 uses slot 6 or 16.
        Call JC_ITEM(Me.cboInput_7, IIf(DIN16Num = 0, 6, 16))

        ' Row 7 toggles Label27 and Label26, with Label29/Label47 as its language pair.
        If Me.cboInput_7.SelectedIndex <> 1 Then
            Me.lblDelay_7.Visible = False
            Me.Label27.Visible = False
            Me.TrackBar7.Visible = False
            Me.cboStr_7.Visible = False
            Me.cboInputRanage_7.Visible = False
            Me.cboAction_7.Visible = False
            Me.Label26.Visible = False
            Me.CheckBox13.Visible = False
            Me.CheckBox14.Visible = False
            Me.ComboBox7.Visible = False
            Me.Label29.Visible = False
            Me.Label47.Visible = False
        Else
            Me.lblDelay_7.Visible = True
            Me.Label27.Visible = True
            Me.TrackBar7.Visible = True
            Me.cboStr_7.Visible = True
            Me.cboInputRanage_7.Visible = True
            Me.cboAction_7.Visible = True
            Me.Label26.Visible = True
            Me.CheckBox13.Visible = True
            Me.CheckBox14.Visible = True
            Me.ComboBox7.Visible = True
            Me.Label29.Visible = True
            Me.Label47.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(6) = Me.cboInput_7.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(16) = Me.cboInput_7.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_8.SelectedIndexChanged
        ' Input 8 uses slot 7 or 17.
        Call JC_ITEM(Me.cboInput_8, IIf(DIN16Num = 0, 7, 17))

        ' Row 8 toggles Label31 and Label30, with Label33/Label48 as its language pair.
        If Me.cboInput_8.SelectedIndex <> 1 Then
            Me.lblDelay_8.Visible = False
            Me.Label31.Visible = False
            Me.TrackBar8.Visible = False
            Me.cboStr_8.Visible = False
            Me.cboInputRanage_8.Visible = False
            Me.cboAction_8.Visible = False
            Me.Label30.Visible = False
            Me.CheckBox15.Visible = False
            Me.CheckBox16.Visible = False
            Me.ComboBox8.Visible = False
            Me.Label33.Visible = False
            Me.Label48.Visible = False
        Else
            Me.lblDelay_8.Visible = True
            Me.Label31.Visible = True
            Me.TrackBar8.Visible = True
            Me.cboStr_8.Visible = True
            Me.cboInputRanage_8.Visible = True
            Me.cboAction_8.Visible = True
            Me.Label30.Visible = True
            Me.CheckBox15.Visible = True
            Me.CheckBox16.Visible = True
            Me.ComboBox8.Visible = True
            Me.Label33.Visible = True
            Me.Label48.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(7) = Me.cboInput_8.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(17) = Me.cboInput_8.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_9.SelectedIndexChanged
        ' Input 9 uses slot 8 or 18.
        Call JC_ITEM(Me.cboInput_9, IIf(DIN16Num = 0, 8, 18))

        ' Row 9 toggles Label35 and Label34, with Label37/Label49 as its language pair.
        If Me.cboInput_9.SelectedIndex <> 1 Then
            Me.lblDelay_9.Visible = False
            Me.Label35.Visible = False
            Me.TrackBar9.Visible = False
            Me.cboStr_9.Visible = False
            Me.cboInputRanage_9.Visible = False
            Me.cboAction_9.Visible = False
            Me.Label34.Visible = False
            Me.CheckBox17.Visible = False
            Me.CheckBox18.Visible = False
            Me.ComboBox9.Visible = False
            Me.Label37.Visible = False
            Me.Label49.Visible = False
        Else
            Me.lblDelay_9.Visible = True
            Me.Label35.Visible = True
            Me.TrackBar9.Visible = True
            Me.cboStr_9.Visible = True
            Me.cboInputRanage_9.Visible = True
            Me.cboAction_9.Visible = True
            Me.Label34.Visible = True
            Me.CheckBox17.Visible = True
            Me.CheckBox18.Visible = True
            Me.ComboBox9.Visible = True
            Me.Label37.Visible = True
            Me.Label49.Visible = True
        End If
        If DIN16Num = 0 Then
            selectindex(8) = Me.cboInput_9.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(18) = Me.cboInput_9.SelectedIndex
        End If

    End Sub

    Private Sub cboInput_10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInput_10.SelectedIndexChanged
        ' Input 10 uses slot 9 or 19, the last slot of each half, so selectindex must hold at
        ' least 20 entries when DIN16Num is 1.
        Call JC_ITEM(Me.cboInput_10, IIf(DIN16Num = 0, 9, 19))

        ' Row 10 toggles Label39 and Label38, with Label41/Label50 as its language pair.
        If Me.cboInput_10.SelectedIndex <> 1 Then
            Me.lblDelay_10.Visible = False
            Me.Label39.Visible = False
            Me.TrackBar10.Visible = False
            Me.cboStr_10.Visible = False
            Me.cboInputRanage_10.Visible = False
            Me.cboAction_10.Visible = False
            Me.Label38.Visible = False
            Me.CheckBox19.Visible = False
            Me.CheckBox20.Visible = False
            Me.ComboBox10.Visible = False
            Me.Label41.Visible = False
            Me.Label50.Visible = False
        Else

            Me.lblDelay_10.Visible = True
            Me.Label39.Visible = True
            Me.TrackBar10.Visible = True
            Me.cboStr_10.Visible = True
            Me.cboInputRanage_10.Visible = True
            Me.cboAction_10.Visible = True
            Me.Label38.Visible = True
            Me.CheckBox19.Visible = True
            Me.CheckBox20.Visible = True
            Me.ComboBox10.Visible = True
            Me.Label41.Visible = True
            Me.Label50.Visible = True
        End If
        ' Input 10 records into slot 9 or 19, closing out the two ranges 0 to 9 and 10 to 19 that
        ' the ten handlers fill between them.
        If DIN16Num = 0 Then
            selectindex(9) = Me.cboInput_10.SelectedIndex
        ElseIf DIN16Num = 1 Then
            selectindex(19) = Me.cboInput_10.SelectedIndex
        End If

    End Sub


End Class
