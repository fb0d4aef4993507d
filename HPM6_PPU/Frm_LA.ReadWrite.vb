''' <summary>
''' The read/write of the LA16 page: the DOUT16 layout of Frm_DOUT plus each output's lamp
''' colour and lamp state.
''' </summary>
Partial Public Class Frm_LA

    ''' <summary>
    ''' Index k of each of these arrays is output k, and the order matches the layout order used
    ''' when the lists are filled at load. This one maps to ConfigList(4 * k).
    ''' </summary>
    Private Function TypeCombos() As ComboBox()
        Return {ComboBox1, ComboBox3, ComboBox5, ComboBox7, ComboBox9, ComboBox11, ComboBox111, ComboBox114,
                ComboBox21, ComboBox32, ComboBox27, ComboBox30, ComboBox29, ComboBox34, ComboBox26, ComboBox28}
    End Function

    ''' <summary>
    ''' Maps to ConfigList(1 + 4 * k). The last four boxes are the same ones the RadioButton
    ''' handlers rebuild.
    ''' </summary>
    Private Function FunCombos() As ComboBox()
        Return {ComboBox2, ComboBox4, ComboBox6, ComboBox8, ComboBox10, ComboBox12, ComboBox112, ComboBox115,
                ComboBox22, ComboBox36, ComboBox25, ComboBox35, ComboBox24, ComboBox31, ComboBox23, ComboBox33}
    End Function

    ''' <summary>
    ''' Maps to ConfigList(2 + 4 * k).
    ''' </summary>
    Private Function LightCombos() As ComboBox()
        Return {ComboBox13, ComboBox16, ComboBox18, ComboBox20, ComboBox38, ComboBox40, ComboBox42, ComboBox44,
                ComboBox60, ComboBox58, ComboBox56, ComboBox54, ComboBox52, ComboBox50, ComboBox48, ComboBox46}
    End Function

    ''' <summary>
    ''' Maps to ConfigList(3 + 4 * k).
    ''' </summary>
    Private Function FlashCombos() As ComboBox()
        Return {ComboBox14, ComboBox15, ComboBox17, ComboBox19, ComboBox37, ComboBox39, ComboBox41, ComboBox43,
                ComboBox59, ComboBox57, ComboBox55, ComboBox53, ComboBox51, ComboBox49, ComboBox47, ComboBox45}
    End Function

    ''' <summary>Per output: the alarm-list radio button, then the function-list one.</summary>
    Private Function Radios() As RadioButton()
        ' Output k uses rbs(2 * k) and rbs(2 * k + 1). For example, output 12 pairs RadioButton26
        ' with RadioButton25, and RadioButton25 is the one whose handler reloads ComboBox24 with
        ' the output list.
        Return {RadioButton1, RadioButton2, RadioButton4, RadioButton3, RadioButton6, RadioButton5, RadioButton8, RadioButton7,
                RadioButton10, RadioButton9, RadioButton12, RadioButton11, RadioButton14, RadioButton13, RadioButton16, RadioButton15,
                RadioButton18, RadioButton17, RadioButton20, RadioButton19, RadioButton22, RadioButton21, RadioButton24, RadioButton23,
                RadioButton26, RadioButton25, RadioButton28, RadioButton27, RadioButton30, RadioButton29, RadioButton32, RadioButton31}
    End Function

    ''' <summary>Per output: the technician box, then the operator box (as Linguister captions them).</summary>
    Private Function RightBoxes() As CheckBox()
        ' Entry 2 * k is read from and written to BigConfig_5000, and entry 2 * k + 1 goes to
        ' BigConfig_5500. From CheckBox32 onward the pairs no longer follow name order.
        Return {CheckBox1, CheckBox2, CheckBox4, CheckBox3, CheckBox6, CheckBox5, CheckBox8, CheckBox7,
                CheckBox10, CheckBox9, CheckBox12, CheckBox11, CheckBox14, CheckBox13, CheckBox16, CheckBox15,
                CheckBox32, CheckBox30, CheckBox31, CheckBox29, CheckBox28, CheckBox27, CheckBox26, CheckBox25,
                CheckBox24, CheckBox23, CheckBox22, CheckBox21, CheckBox20, CheckBox19, CheckBox18, CheckBox17}
    End Function

    ''' <summary>
    ''' Each name takes 15 characters, so output k's name starts at (TitleNumber() + k) * 15. That
    ''' product must stay below 32768, because CShort throws beyond that.
    ''' </summary>
    Private Function TitleNumber() As Integer
        Return If(DIN16Num = 1, Config_Strings.LA16_2输出口1, Config_Strings.LA16_1输出口1)
    End Function

    Private Sub ReadValue()
        If ThisConfig Is Nothing Then Exit Sub
        Try
            ' getContent sets radio Checked states, which raise the CheckedChanged handlers. With
            ' ByHand false, those handlers skip rebuilding and resetting the lists during the
            ' load. The Finally block restores ByHand even if the load fails.
            ByHand = False
            Dim types() As ComboBox = TypeCombos()
            Dim funs() As ComboBox = FunCombos()
            Dim lights() As ComboBox = LightCombos()
            Dim flashes() As ComboBox = FlashCombos()
            Dim rbs() As RadioButton = Radios()
            Dim boxes() As CheckBox = RightBoxes()
            For k As Integer = 0 To 15
                boxes(2 * k).Checked = readLevel(ThisConfig, 4 * k, BigConfig_5000, XQAdd)
                boxes(2 * k + 1).Checked = readLevel(ThisConfig, 4 * k, BigConfig_5500, XQAdd)
                types(k).SelectedIndex = ThisConfig.ConfigList(4 * k).IndataValue
                ' The stored value is passed as the index argument, so the 500 test picks the
                ' list. k picks the ConfigList entry whose value sets the selection.
                getContent(funs(k), ThisConfig.ConfigList(1 + 4 * k).IndataValue, CUShort(k), rbs(2 * k), rbs(2 * k + 1))
                lights(k).SelectedIndex = ThisConfig.ConfigList(2 + 4 * k).IndataValue
                flashes(k).SelectedIndex = ThisConfig.ConfigList(3 + 4 * k).IndataValue
            Next
            For k As Integer = 0 To 15
                ' Both name sets use the same offset but different blocks.
                combs1(k).Text = stringFromConfig(BigConfig_10000, CShort((TitleNumber() + k) * 15), 15, False)
                combs2(k).Text = stringFromConfig(BigConfig_20000, CShort((TitleNumber() + k) * 15), 15, False)
            Next
            ' An empty or blank name is replaced by a grey placeholder. combs1 takes Info1's text
            ' and combs2 always takes the English text.
            For Each cb As ComboBox In combs1
                If Len(Trim(cb.Text)) = 0 Then
                    cb.Text = Info1(info_Text.输出口备注显示字符串)
                    cb.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    cb.ForeColor = Color.Black
                End If
            Next
            For Each cb As ComboBox In combs2
                If Len(Trim(cb.Text)) = 0 Then
                    cb.Text = info_Text_E(info_Text.输出口备注显示字符串)
                    cb.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    cb.ForeColor = Color.Black
                End If
            Next
        Catch ex As Exception
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, Info(info_Text.提示))
        Finally
            ByHand = True
        End Try
    End Sub

    ''' <summary>
    ''' The placeholder is matched in all three languages and turned into an empty string, so it is
    ''' never stored as a name whichever language showed it.
    ''' </summary>
    Private Function NameText(ByVal cb As ComboBox) As String
        If cb.Text = info_Text_C(info_Text.输出口备注显示字符串) Or cb.Text = info_Text_TW(info_Text.输出口备注显示字符串) Or cb.Text = info_Text_E(info_Text.输出口备注显示字符串) Then Return ""
        Return cb.Text
    End Function

    ''' <summary>Stores the page into ThisConfig, the rights blocks (engineer only) and the name blocks.</summary>
    Private Sub WriteValue()
        If ThisConfig Is Nothing Then Exit Sub
        Try
            Dim types() As ComboBox = TypeCombos()
            Dim funs() As ComboBox = FunCombos()
            Dim lights() As ComboBox = LightCombos()
            Dim flashes() As ComboBox = FlashCombos()
            Dim rbs() As RadioButton = Radios()
            Dim boxes() As CheckBox = RightBoxes()
            For k As Integer = 0 To 15
                ' Math.Max turns a missing selection (-1) into 0, since CUShort of -1 would throw.
                ThisConfig.ConfigList(4 * k).IndataValue = CUShort(Math.Max(types(k).SelectedIndex, 0))
                ' With no selection, the stored function value is left unchanged. Otherwise the
                ' alarm radio stores the index as-is (3 → 3) and the function radio adds 500 (3 →
                ' 503), which getContent decodes back.
                If funs(k).SelectedIndex >= 0 Then
                    ThisConfig.ConfigList(1 + 4 * k).IndataValue = CUShort(funs(k).SelectedIndex + If(rbs(2 * k).Checked, 0, 500))
                End If
                ThisConfig.ConfigList(2 + 4 * k).IndataValue = CUShort(Math.Max(lights(k).SelectedIndex, 0))
                ThisConfig.ConfigList(3 + 4 * k).IndataValue = CUShort(Math.Max(flashes(k).SelectedIndex, 0))
                ' Only UserQX 9 writes the rights blocks. For any other user the check boxes are
                ' display-only here.
                If NorleNix.Common.UserQX = 9 Then
                    writeLevel(ThisConfig, 4 * k, BigConfig_5000, XQAdd, boxes(2 * k).Checked, 4)
                    writeLevel(ThisConfig, 4 * k, BigConfig_5500, XQAdd, boxes(2 * k + 1).Checked, 4)
                End If
            Next
            For k As Integer = 0 To 15
                ' NameText runs before storing, so a placeholder writes an empty name.
                string2Config(NameText(combs1(k)), BigConfig_10000, CShort((TitleNumber() + k) * 15), 15)
                string2Config(NameText(combs2(k)), BigConfig_20000, CShort((TitleNumber() + k) * 15), 15)
            Next
        Catch ex As Exception
            ' An exception part-way through keeps whatever outputs were already stored in
            ' ThisConfig before it.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub
End Class
