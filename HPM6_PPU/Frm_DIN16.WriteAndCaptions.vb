''' <summary>
''' The captions and the write-back of the DIN16 page: the reverse of ReadValue, eight inputs of
''' six words each from Num * 48 in ThisConfig (as Frm_Input does for the module's own inputs).
''' </summary>
Partial Public Class Frm_DIN16

    ''' <summary>
    ''' Lets Linguister build an inline array of mixed control types, so one For Each can cover a
    ''' row of labels.
    ''' </summary>
    Private Function Rows(ByVal ParamArray c() As Control) As Control()
        Return c
    End Function

    ''' <summary>
    ''' This is the reverse of ReadValue, called from FormClosing and from EnabledChanged when
    ''' ReadValueFlag is False. When ThisConfig is Nothing, which Load leaves for a DIN16Num outside
    ''' 0 to 3, nothing is written.
    ''' </summary>
    Private Sub WriteValue()
        If ThisConfig Is Nothing Then Exit Sub
        Try
            Dim inputs() As ComboBox = {cboInput_1, cboInput_2, cboInput_3, cboInput_4, cboInput_5, cboInput_6, cboInput_7, cboInput_8}
            Dim avs() As ComboBox = {cboInputAv_1, cboInputAv_2, cboInputAv_3, cboInputAv_4, cboInputAv_5, cboInputAv_6, cboInputAv_7, cboInputAv_8}
            Dim ranges() As ComboBox = {cboInputRanage_1, cboInputRanage_2, cboInputRanage_3, cboInputRanage_4, cboInputRanage_5, cboInputRanage_6, cboInputRanage_7, cboInputRanage_8}
            Dim actions() As ComboBox = {cboAction_1, cboAction_2, cboAction_3, cboAction_4, cboAction_5, cboAction_6, cboAction_7, cboAction_8}
            Dim delays() As TrackBar = {TrackBar1, TrackBar2, TrackBar3, TrackBar4, TrackBar5, TrackBar6, TrackBar7, TrackBar8}
            ' Per input: the auto-answer box (bit 1) and the latch box (bit 2) of word 5.
            Dim enables() As CheckBox = {CheckBox1, CheckBox2, CheckBox4, CheckBox3, CheckBox6, CheckBox5, CheckBox8, CheckBox7,
                                         CheckBox10, CheckBox9, CheckBox12, CheckBox11, CheckBox14, CheckBox13, CheckBox16, CheckBox15}
            ' Per input: the technician box, then the operator box.
            Dim rights() As CheckBox = {CheckBox21, CheckBox22, CheckBox24, CheckBox23, CheckBox26, CheckBox25, CheckBox28, CheckBox27,
                                        CheckBox30, CheckBox29, CheckBox32, CheckBox31, CheckBox34, CheckBox33, CheckBox36, CheckBox35}
            ' Each input k fills six consecutive entries starting at b. For Num = 1 and k = 2, b
            ' is 60 and the delay goes to 64.
            For k As Integer = 0 To 7
                Dim b As Integer = 6 * k + Num * 48
                ' Math.Max turns a SelectedIndex of -1 (no selection) into 0, so CUShort never
                ' receives a negative index.
                ThisConfig.ConfigList(b).IndataValue = CUShort(Math.Max(inputs(k).SelectedIndex, 0))
                ThisConfig.ConfigList(b + 1).IndataValue = CUShort(Math.Max(avs(k).SelectedIndex, 0))
                ThisConfig.ConfigList(b + 2).IndataValue = CUShort(Math.Max(ranges(k).SelectedIndex, 0))
                ThisConfig.ConfigList(b + 3).IndataValue = CUShort(Math.Max(actions(k).SelectedIndex, 0))
                ThisConfig.ConfigList(b + 4).IndataValue = CUShort(delays(k).Value)
                ' enables(2 * k) is the auto-answer box and enables(2 * k + 1) is the latch box,
                ' the same pairing that ReadValue decodes with flags 1 and 2.
                ThisConfig.ConfigList(b + 5).IndataValue = setEnableInfo(True, enables(2 * k).Checked, enables(2 * k + 1).Checked)
                ' Level rights are written only when UserQX is 9. For any other value, the
                ' BigConfig_5000 and BigConfig_5500 entries keep what they held.
                If NorleNix.Common.UserQX = 9 Then
                    writeLevel(ThisConfig, b, BigConfig_5000, XQAdd, rights(2 * k).Checked, 6)
                    writeLevel(ThisConfig, b, BigConfig_5500, XQAdd, rights(2 * k + 1).Checked, 6)
                End If
                ' This is the same slot as in ReadValue's copy loop, so DIN16Num = 2 and k = 4
                ' give 40. Here an empty selection is stored as 0.
                selectindex(20 + 8 * DIN16Num + k) = CUInt(Math.Max(inputs(k).SelectedIndex, 0))
            Next
            ' Map follows the same DIN16Num choice as ReadValue and keeps DIN16_1输入口1 for any
            ' value outside 1 to 3.
            Dim Map As Integer = Config_Strings.DIN16_1输入口1
            If DIN16Num = 1 Then Map = Config_Strings.DIN16_1输入口9
            If DIN16Num = 2 Then Map = Config_Strings.DIN16_2输入口1
            If DIN16Num = 3 Then Map = Config_Strings.DIN16_2输入口9
            For k As Integer = 0 To 7
                ' NameText blanks a grey hint, so the hint text is never saved as a name in either
                ' language block.
                string2Config(NameText(combs1(k)), BigConfig_10000, CShort((Map + k) * 15), 15)
                string2Config(NameText(combs2(k)), BigConfig_20000, CShort((Map + k) * 15), 15)
            Next
        Catch ex As Exception
            ' An exception stops the loop where it occurred, and the entries already written stay
            ' changed in ThisConfig.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub

    ''' <summary>A name box still showing the grey hint holds no name.</summary>
    Private Function NameText(ByVal cb As ComboBox) As String
        ' This checks the hint text from all three language tables, so a hint shown in any
        ' language reads as empty.
        If cb.Text = info_Text_C(info_Text.输入显示内容) Or cb.Text = info_Text_TW(info_Text.输入显示内容) Or cb.Text = info_Text_E(info_Text.输入显示内容) Then Return ""
        Return cb.Text
    End Function

    Private Sub Linguister()
        Dim L As Integer = NorleNix.Common.Language
        ' L = 0 picks the first text, L = 2 the second, and any other value the English text.
        Dim T = Function(c As String, tw As String, en As String) If(L = 0, c, If(L = 2, tw, en))
        ' WriteValue stores these boxes against BigConfig_5000, and the operator boxes below go to
        ' BigConfig_5500.
        For Each cb In New CheckBox() {CheckBox21, CheckBox24, CheckBox26, CheckBox28, CheckBox30, CheckBox32, CheckBox34, CheckBox36}
            cb.Text = T("技术员", "技術員", "Technician")
        Next
        For Each cb In New CheckBox() {CheckBox22, CheckBox23, CheckBox25, CheckBox27, CheckBox29, CheckBox31, CheckBox33, CheckBox35}
            cb.Text = T("操作员", "操作員", "Operator")
        Next
        For Each cb In New CheckBox() {CheckBox1, CheckBox4, CheckBox6, CheckBox8, CheckBox10, CheckBox12, CheckBox14, CheckBox16}
            cb.Text = T("自动应答", "自動應答", "Auto Answer")
        Next
        For Each cb In New CheckBox() {CheckBox2, CheckBox3, CheckBox5, CheckBox7, CheckBox9, CheckBox11, CheckBox13, CheckBox15}
            cb.Text = T("报警自锁", "報警自鎖", "Latch")
        Next
        For Each c In Rows(lblDelay_1, lblDelay_2, lblDelay_3, lblDelay_4, lblDelay_5, lblDelay_6, lblDelay_7, lblDelay_8)
            c.Text = T("延时", "延時", "Delay")
        Next
        ' These labels keep the same text in every language.
        For Each c In Rows(Label1, Label4, Label8, Label25, Label33, Label35, Label37, Label39)
            c.Text = "中文"
        Next
        For Each c In Rows(Label2, Label6, Label10, Label29, Label34, Label36, Label38, Label40)
            c.Text = "English"
        Next
        ' Integer division maps DIN16Num 0 and 1 to DIN16-1, and 2 and 3 to DIN16-2. For 3, 3 \ 2
        ' + 1 is 2.
        _Frame2_16.Text = "DIN16-" & (DIN16Num \ 2 + 1) & " " & T("开关量输入口设置", "開關量輸入口設置", "Digital Inputs")
        ' The form title copies this caption, and the ReadValue and WriteValue error messages show
        ' it.
        Me.Text = _Frame2_16.Text
    End Sub
End Class
