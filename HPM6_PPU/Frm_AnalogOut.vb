' Edits the settings of four analog outputs, AO1 to AO4, kept in BigConfig_2050 as four blocks of
' seven ConfigList entries starting at 0, 7, 14 and 21, plus check boxes read and written through
' readLevel and writeLevel against BigConfig_5000 and BigConfig_5500. Load fills the combos, sets
' the texts and loads the controls with ReadValue. Enabling the form either reloads or writes back
' through WriteValue, and closing writes back. The readValueFailed field ties these paths
' together. While the page is open, each output type combo reconfigures its editor pair, and
' CValueChange handlers rebuild their display text.
Imports NorleNix.Common
Imports NorleNix.SharedFun
Imports UserControl

''' <summary>
''' Controls per block: AO1 uses ComboBox1/2/3, EditConfig_1 to _4 and CheckBox2/1; AO2 uses
''' ComboBox6/5/4, EditConfig_8 down to _5 and CheckBox4/3; AO3 uses ComboBox9/8/7, EditConfig_12
''' down to _9 and CheckBox6/5; AO4 uses ComboBox12/11/10, EditConfig_16 down to _13 and
''' CheckBox8/7. Numbering runs backwards inside AO2 to AO4, so when copying or changing a block
''' follow this map rather than the order of the names.
''' </summary>
Public Class Frm_AnalogOut
    ''' <summary>
    ''' Cleared at the start of every ReadValue and set only in its Catch, so it always describes
    ''' the most recent read; both write-back paths test it before calling WriteValue.
    ''' </summary>
    Private readValueFailed As Boolean
    ''' <summary>
    ''' The item lists must exist before ReadValue runs, because assigning a SelectedIndex past a
    ''' combo's item count throws. Each of the four blocks receives the same three lists, in
    ''' function, output, output type order.
    ''' </summary>
    Private Sub Frm_AnalogOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox1, Analog_C, Analog_TW, Analog_E)
        AddComboItem(ComboBox2, AnalogOut_C, AnalogOut_TW, AnalogOut_E)
        AddComboItem(ComboBox3, AnalogOutB_C, AnalogOutB_TW, AnalogOutB_E)

        ' From AO2 on, each block's combos are filled in descending number order, but the first
        ' call is still the function combo whose index 3 enables the transmitter group.
        AddComboItem(ComboBox6, Analog_C, Analog_TW, Analog_E)
        AddComboItem(ComboBox5, AnalogOut_C, AnalogOut_TW, AnalogOut_E)
        AddComboItem(ComboBox4, AnalogOutB_C, AnalogOutB_TW, AnalogOutB_E)

        AddComboItem(ComboBox9, Analog_C, Analog_TW, Analog_E)
        AddComboItem(ComboBox8, AnalogOut_C, AnalogOut_TW, AnalogOut_E)
        AddComboItem(ComboBox7, AnalogOutB_C, AnalogOutB_TW, AnalogOutB_E)

        AddComboItem(ComboBox12, Analog_C, Analog_TW, Analog_E)
        AddComboItem(ComboBox11, AnalogOut_C, AnalogOut_TW, AnalogOut_E)
        AddComboItem(ComboBox10, AnalogOutB_C, AnalogOutB_TW, AnalogOutB_E)

        ' Linguister only sets captions and editor names, so running it again relabels the page
        ' without touching any value.
        Linguister()
        Call QXShow(Panel2, Panel11, Panel12)
        ' ReadValue runs last, so the combos already hold their items and texts when its
        ' SelectedIndex assignments raise the SelectedIndexChanged handlers below.
        ReadValue()
    End Sub

    ''' <summary>
    ''' Acts only when the form becomes enabled, and disabling does nothing. ReadValueFlag picks the
    ''' direction: reload the controls from the parameters, or push the current control state into
    ''' them unless the last ReadValue failed.
    ''' </summary>
    Private Sub Frm_AnalogOut_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Me.Enabled Then
            ' QXShow runs on every enable, before either the reload or the write-back, just as on
            ' Load.
            Call QXShow(Panel2, Panel11, Panel12)
            If ReadValueFlag Then
                ReadValue()
            ElseIf Not readValueFailed Then
                Call WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing writes back, whatever ReadValueFlag holds, unless the last ReadValue failed.
    ''' </summary>
    Private Sub Frm_AnalogOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not readValueFailed Then WriteValue()
    End Sub

    ''' <summary>
    ''' Within each block the function combo is set first, then the output combo, then the output
    ''' type combo, and the four editors last. The type combo's handler has therefore set the
    ''' editors' range, scale and unit before their stored values arrive. Entries 1, 8, 15 and 22
    ''' are never read; their combos are reset to index 0 on every load.
    ''' </summary>
    Private Sub ReadValue()
        ' An exception on one line, such as a stored index past a combo's item count, leaves every
        ' later control at its previous value, so the failure is reported and WriteValue is
        ' skipped until a later ReadValue succeeds.
        readValueFailed = False
        Try
            ' Each block start, 0, 7, 14 and 21, goes to readLevel with 71, once against
            ' BigConfig_5000 and once against BigConfig_5500. The first box of each pair takes the
            ' BigConfig_5000 result, the same pairing WriteValue uses.
            CheckBox2.Checked = readLevel(BigConfig_2050, 0, BigConfig_5000, 71)
            CheckBox1.Checked = readLevel(BigConfig_2050, 0, BigConfig_5500, 71)
            CheckBox4.Checked = readLevel(BigConfig_2050, 7, BigConfig_5000, 71)
            CheckBox3.Checked = readLevel(BigConfig_2050, 7, BigConfig_5500, 71)
            CheckBox6.Checked = readLevel(BigConfig_2050, 14, BigConfig_5000, 71)
            CheckBox5.Checked = readLevel(BigConfig_2050, 14, BigConfig_5500, 71)
            CheckBox8.Checked = readLevel(BigConfig_2050, 21, BigConfig_5000, 71)
            CheckBox7.Checked = readLevel(BigConfig_2050, 21, BigConfig_5500, 71)

            ' IndataValue is used directly as a combo index, so a stored value outside the item
            ' range throws and ends the load in the Catch. A different index raises
            ' ComboBox1_SelectedIndexChanged, which sets GroupBox4 enabled or disabled.
            ComboBox1.SelectedIndex = BigConfig_2050.ConfigList(0).IndataValue
            ' The output combo always ends up on its first item; entry 1 is neither read here nor
            ' written in WriteValue.
            ComboBox2.SelectedIndex = 0    'AO1
            ' When the index changes, this raises the shared type handler. It captures
            ' EditConfig_3 and _4's current values, applies the type's limits and unit, and puts
            ' those values back; the stored values only arrive two lines later.
            ComboBox3.SelectedIndex = BigConfig_2050.ConfigList(2).IndataValue
            ' Entries 3 to 6 go to EditConfig_1 to _4 in that order through Cint16. WriteValue
            ' reverses this with Cuint16, so the editor-to-entry pairing and the conversions must
            ' change together on both sides.
            EditConfig_1.CValue = Cint16(BigConfig_2050.ConfigList(3).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2050.ConfigList(4).IndataValue)
            EditConfig_3.CValue = Cint16(BigConfig_2050.ConfigList(5).IndataValue)
            EditConfig_4.CValue = Cint16(BigConfig_2050.ConfigList(6).IndataValue)

            ' AO2 block at base 7: entry 7 function, 8 output (reset), 9 type, then entries 10 to
            ' 13 into EditConfig_8, _7, _6 and _5.
            ComboBox6.SelectedIndex = BigConfig_2050.ConfigList(7).IndataValue
            ComboBox5.SelectedIndex = 0    'AO2
            ComboBox4.SelectedIndex = BigConfig_2050.ConfigList(9).IndataValue
            EditConfig_8.CValue = Cint16(BigConfig_2050.ConfigList(10).IndataValue)
            EditConfig_7.CValue = Cint16(BigConfig_2050.ConfigList(11).IndataValue)
            EditConfig_6.CValue = Cint16(BigConfig_2050.ConfigList(12).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2050.ConfigList(13).IndataValue)

            ' AO3 block at base 14: entry 14 function, 15 output (reset), 16 type, then entries 17
            ' to 20 into EditConfig_12 down to _9.
            ComboBox9.SelectedIndex = BigConfig_2050.ConfigList(14).IndataValue
            ComboBox8.SelectedIndex = 0    'AO3
            ComboBox7.SelectedIndex = BigConfig_2050.ConfigList(16).IndataValue
            EditConfig_12.CValue = Cint16(BigConfig_2050.ConfigList(17).IndataValue)
            EditConfig_11.CValue = Cint16(BigConfig_2050.ConfigList(18).IndataValue)
            EditConfig_10.CValue = Cint16(BigConfig_2050.ConfigList(19).IndataValue)
            EditConfig_9.CValue = Cint16(BigConfig_2050.ConfigList(20).IndataValue)

            ' AO4 block at base 21: entry 21 function, 22 output (reset), 23 type, then entries 24
            ' to 27 into EditConfig_16 down to _13.
            ComboBox12.SelectedIndex = BigConfig_2050.ConfigList(21).IndataValue
            ComboBox11.SelectedIndex = 0    'AO4
            ComboBox10.SelectedIndex = BigConfig_2050.ConfigList(23).IndataValue
            EditConfig_16.CValue = Cint16(BigConfig_2050.ConfigList(24).IndataValue)
            EditConfig_15.CValue = Cint16(BigConfig_2050.ConfigList(25).IndataValue)
            EditConfig_14.CValue = Cint16(BigConfig_2050.ConfigList(26).IndataValue)
            EditConfig_13.CValue = Cint16(BigConfig_2050.ConfigList(27).IndataValue)
        Catch ex As Exception
            readValueFailed = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the controls back into BigConfig_2050 using the same layout as ReadValue, with
    ''' an empty Catch that stops at the first failure.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' The writeLevel calls run only when UserQX is 9; for any other value the check boxes
            ' are not written, and only the combos and editors below are saved. Each call passes
            ' the same block start and 71 as the matching readLevel call, plus the box state and
            ' 7.
            If UserQX = 9 Then
                Call writeLevel(BigConfig_2050, 0, BigConfig_5000, 71, CheckBox2.Checked, 7)
                Call writeLevel(BigConfig_2050, 0, BigConfig_5500, 71, CheckBox1.Checked, 7)
                Call writeLevel(BigConfig_2050, 7, BigConfig_5000, 71, CheckBox4.Checked, 7)
                Call writeLevel(BigConfig_2050, 7, BigConfig_5500, 71, CheckBox3.Checked, 7)
                Call writeLevel(BigConfig_2050, 14, BigConfig_5000, 71, CheckBox6.Checked, 7)
                Call writeLevel(BigConfig_2050, 14, BigConfig_5500, 71, CheckBox5.Checked, 7)
                Call writeLevel(BigConfig_2050, 21, BigConfig_5000, 71, CheckBox8.Checked, 7)
                Call writeLevel(BigConfig_2050, 21, BigConfig_5500, 71, CheckBox7.Checked, 7)
            End If

            ' SelectedIndex is stored as the value, so the item order produced by AddComboItem is
            ' part of the stored format: reordering items changes the meaning of what is saved.
            ' Entry 1 of each block is skipped, as in ReadValue.
            BigConfig_2050.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2050.ConfigList(2).IndataValue = ComboBox3.SelectedIndex
            ' EditConfig_1 to _4 go back to entries 3 to 6, the exact reverse of ReadValue. A
            ' failure on any line leaves the entries after it unchanged.
            BigConfig_2050.ConfigList(3).IndataValue = Cuint16(EditConfig_1.CValue)
            BigConfig_2050.ConfigList(4).IndataValue = Cuint16(EditConfig_2.CValue)
            BigConfig_2050.ConfigList(5).IndataValue = Cuint16(EditConfig_3.CValue)
            BigConfig_2050.ConfigList(6).IndataValue = Cuint16(EditConfig_4.CValue)

            ' AO2: type combo ComboBox4 to entry 9, then EditConfig_8 down to _5 into entries 10
            ' to 13.
            BigConfig_2050.ConfigList(7).IndataValue = ComboBox6.SelectedIndex
            BigConfig_2050.ConfigList(9).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2050.ConfigList(10).IndataValue = Cuint16(EditConfig_8.CValue)
            BigConfig_2050.ConfigList(11).IndataValue = Cuint16(EditConfig_7.CValue)
            BigConfig_2050.ConfigList(12).IndataValue = Cuint16(EditConfig_6.CValue)
            BigConfig_2050.ConfigList(13).IndataValue = Cuint16(EditConfig_5.CValue)

            ' AO3: type combo ComboBox7 to entry 16, then EditConfig_12 down to _9 into entries 17
            ' to 20.
            BigConfig_2050.ConfigList(14).IndataValue = ComboBox9.SelectedIndex
            BigConfig_2050.ConfigList(16).IndataValue = ComboBox7.SelectedIndex
            BigConfig_2050.ConfigList(17).IndataValue = Cuint16(EditConfig_12.CValue)
            BigConfig_2050.ConfigList(18).IndataValue = Cuint16(EditConfig_11.CValue)
            BigConfig_2050.ConfigList(19).IndataValue = Cuint16(EditConfig_10.CValue)
            BigConfig_2050.ConfigList(20).IndataValue = Cuint16(EditConfig_9.CValue)

            ' AO4: type combo ComboBox10 to entry 23, then EditConfig_16 down to _13 into entries
            ' 24 to 27.
            BigConfig_2050.ConfigList(21).IndataValue = ComboBox12.SelectedIndex
            BigConfig_2050.ConfigList(23).IndataValue = ComboBox10.SelectedIndex
            BigConfig_2050.ConfigList(24).IndataValue = Cuint16(EditConfig_16.CValue)
            BigConfig_2050.ConfigList(25).IndataValue = Cuint16(EditConfig_15.CValue)
            BigConfig_2050.ConfigList(26).IndataValue = Cuint16(EditConfig_14.CValue)
            BigConfig_2050.ConfigList(27).IndataValue = Cuint16(EditConfig_13.CValue)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets every caption and editor name for the current Language. The two Chinese enum values
    ''' each get their own texts, and any other value falls through to English. All three branches
    ''' must name the same controls, because a control left out of one branch keeps its previous
    ''' text when that language is active.
    ''' </summary>
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
            ' In every language the first box of each pair (CheckBox2, 4, 6, 8) gets the
            ' technician text and the second the operator text. This matches the BigConfig_5000
            ' then BigConfig_5500 order in ReadValue and WriteValue.
            CheckBox2.Text = "技术员"
            CheckBox4.Text = "技术员"
            CheckBox6.Text = "技术员"
            CheckBox8.Text = "技术员"

            CheckBox1.Text = "操作员"
            CheckBox3.Text = "操作员"
            CheckBox5.Text = "操作员"
            CheckBox7.Text = "操作员"

            ' GroupBox2, 1, 6 and 8 caption AO1 to AO4. GroupBox4, 5, 7 and 9 are the matching
            ' transmitter groups that the function combo handlers enable and disable.
            GroupBox3.Text = "模拟量输出口"
            GroupBox2.Text = "模拟输出AO1"
            Label5.Text = "功能"
            Label3.Text = "输出类型"
            GroupBox4.Text = "变送器1"
            Label4.Text = "变送器配置"
            ' Editor names follow the per-block order used by ReadValue: output minimum, output
            ' maximum, configure minimum, configure maximum.
            EditConfig_1.CName = "输出最小值"
            EditConfig_2.CName = "输出最大值"
            EditConfig_3.CName = "配置最小值"
            EditConfig_4.CName = "配置最大值"

            GroupBox1.Text = "模拟输出AO2"
            Label6.Text = "功能"
            Label2.Text = "输出类型"
            GroupBox5.Text = "变送器2"
            Label1.Text = "变送器配置"
            ' For AO2 the same four names run from EditConfig_8 down to _5, and AO3 and AO4 below
            ' follow the same reversed pattern.
            EditConfig_8.CName = "输出最小值"
            EditConfig_7.CName = "输出最大值"
            EditConfig_6.CName = "配置最小值"
            EditConfig_5.CName = "配置最大值"

            GroupBox6.Text = "模拟输出AO3"
            Label9.Text = "功能"
            Label8.Text = "输出类型"
            GroupBox7.Text = "变送器3"
            Label7.Text = "变送器配置"
            EditConfig_12.CName = "输出最小值"
            EditConfig_11.CName = "输出最大值"
            EditConfig_10.CName = "配置最小值"
            EditConfig_9.CName = "配置最大值"


            GroupBox8.Text = "模拟输出AO4"
            Label12.Text = "功能"
            Label11.Text = "输出类型"
            GroupBox9.Text = "变送器4"
            Label10.Text = "变送器配置"
            EditConfig_16.CName = "输出最小值"
            EditConfig_15.CName = "输出最大值"
            EditConfig_14.CName = "配置最小值"
            EditConfig_13.CName = "配置最大值"

        ElseIf Language = _Language.繁体中文 Then
            CheckBox2.Text = "技術員"
            CheckBox4.Text = "技術員"
            CheckBox6.Text = "技術員"
            CheckBox8.Text = "技術員"

            CheckBox1.Text = "操作員"
            CheckBox3.Text = "操作員"
            CheckBox5.Text = "操作員"
            CheckBox7.Text = "操作員"

            GroupBox3.Text = "模擬量輸出口"
            GroupBox2.Text = "模擬輸出AO1"
            Label5.Text = "功能"
            Label3.Text = "輸出類型"
            GroupBox4.Text = "變送器1"
            Label4.Text = "變送器配置"
            EditConfig_1.CName = "輸出最小值"
            EditConfig_2.CName = "輸出最大值"
            EditConfig_3.CName = "配置最小值"
            EditConfig_4.CName = "配置最大值"

            GroupBox1.Text = "模擬輸出AO2"
            Label6.Text = "功能"
            Label2.Text = "輸出類型"
            GroupBox5.Text = "變送器2"
            Label1.Text = "變送器配置"
            EditConfig_8.CName = "輸出最小值"
            EditConfig_7.CName = "輸出最大值"
            EditConfig_6.CName = "配置最小值"
            EditConfig_5.CName = "配置最大值"

            GroupBox6.Text = "模擬輸出AO3"
            Label9.Text = "功能"
            Label8.Text = "輸出類型"
            GroupBox7.Text = "變送器3"
            Label7.Text = "變送器配置"
            EditConfig_12.CName = "輸出最小值"
            EditConfig_11.CName = "輸出最大值"
            EditConfig_10.CName = "配置最小值"
            EditConfig_9.CName = "配置最大值"

            GroupBox8.Text = "模擬輸出AO4"
            Label12.Text = "功能"
            Label11.Text = "輸出類型"
            GroupBox9.Text = "變送器4"
            Label10.Text = "變送器配置"
            EditConfig_16.CName = "輸出最小值"
            EditConfig_15.CName = "輸出最大值"
            EditConfig_14.CName = "配置最小值"
            EditConfig_13.CName = "配置最大值"
        Else
            CheckBox2.Text = "Technician"
            CheckBox4.Text = "Technician"
            CheckBox6.Text = "Technician"
            CheckBox8.Text = "Technician"

            CheckBox1.Text = "Operator"
            CheckBox3.Text = "Operator"
            CheckBox5.Text = "Operator"
            CheckBox7.Text = "Operator"

            GroupBox3.Text = "Analog Output"
            GroupBox2.Text = "AO1"
            Label5.Text = "Function"
            Label3.Text = "Output Type"
            GroupBox4.Text = "Transmitter 1"
            Label4.Text = "Transmitter"
            EditConfig_1.CName = "Output Minimum"
            EditConfig_2.CName = "Output Maximum"
            EditConfig_3.CName = "Configure Minimum"
            EditConfig_4.CName = "Configure Maximum"


            GroupBox1.Text = "AO2"
            Label6.Text = "Function"
            Label2.Text = "Output Type"
            GroupBox5.Text = "Transmitter 2"
            Label1.Text = "Transmitter"
            EditConfig_8.CName = "Output Minimum"
            EditConfig_7.CName = "Output Maximum"
            EditConfig_6.CName = "Configure Minimum"
            EditConfig_5.CName = "Configure Maximum"

            GroupBox6.Text = "AO3"
            Label9.Text = "Function"
            Label8.Text = "Output Type"
            GroupBox7.Text = "Transmitter 3"
            Label7.Text = "Transmitter"
            EditConfig_12.CName = "Output Minimum"
            EditConfig_11.CName = "Output Maximum"
            EditConfig_10.CName = "Configure Minimum"
            EditConfig_9.CName = "Configure Maximum"

            GroupBox8.Text = "AO4"
            Label12.Text = "Function"
            Label11.Text = "Output Type"
            GroupBox9.Text = "Transmitter 4"
            Label10.Text = "Transmitter"
            EditConfig_16.CName = "Output Minimum"
            EditConfig_15.CName = "Output Maximum"
            EditConfig_14.CName = "Configure Minimum"
            EditConfig_13.CName = "Configure Maximum"


        End If
    End Sub

    ''' <summary>
    ''' Only index 3 of a function combo enables its block's transmitter group. Any other index
    ''' disables it, including -1 when nothing is selected. The same rule pairs ComboBox6 with
    ''' GroupBox5, ComboBox9 with GroupBox7 and ComboBox12 with GroupBox9.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 3 Then
            GroupBox4.Enabled = True
        Else
            GroupBox4.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' AO2: ComboBox6 index 3 enables GroupBox5.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex = 3 Then
            GroupBox5.Enabled = True
        Else
            GroupBox5.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' AO3: ComboBox9 index 3 enables GroupBox7.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        If ComboBox9.SelectedIndex = 3 Then
            GroupBox7.Enabled = True
        Else
            GroupBox7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' AO4: ComboBox12 index 3 enables GroupBox9.
    ''' </summary>
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        If ComboBox12.SelectedIndex = 3 Then
            GroupBox9.Enabled = True
        Else
            GroupBox9.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' One handler serves the output type combos of all four blocks, and the sender's Name picks
    ''' the editor pair. The chosen type sets step, limits, range text and unit on both editors,
    ''' then restores their raw values and writes a display text. Any sender not named below falls
    ''' back to the AO1 pair.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox10.SelectedIndexChanged
        Dim CB As ComboBox = CType(sender, ComboBox)
        CB.Cursor = Cursors.Hand

        ' temp5 is the block's configure-minimum editor and temp6 its configure-maximum: entries
        ' 5/6, 12/13, 19/20 and 26/27 of BigConfig_2050.
        Dim temp5 As EditConfig_ = Nothing '最小值
        Dim temp6 As EditConfig_ = Nothing '最大值
        ' Raw values are captured before any range property changes and assigned back after all of
        ' them. Whatever the setters do to CValue, the pair ends up holding the captured numbers,
        ' so switching type never changes what WriteValue stores.
        Dim tempValue5 As Long = EditConfig_3.CValue
        Dim tempValue6 As Long = EditConfig_4.CValue
        ' Pairs: ComboBox3 to EditConfig_3/_4, ComboBox4 to _6/_5, ComboBox7 to _10/_9, ComboBox10
        ' to _14/_13.
        If CB.Name = "ComboBox3" Then
            temp5 = EditConfig_3
            temp6 = EditConfig_4
            tempValue5 = EditConfig_3.CValue
            tempValue6 = EditConfig_4.CValue
        ElseIf CB.Name = "ComboBox4" Then
            temp5 = EditConfig_6
            temp6 = EditConfig_5
            tempValue5 = EditConfig_6.CValue
            tempValue6 = EditConfig_5.CValue
        ElseIf CB.Name = "ComboBox7" Then
            temp5 = EditConfig_10
            temp6 = EditConfig_9
            tempValue5 = EditConfig_10.CValue
            tempValue6 = EditConfig_9.CValue
        ElseIf CB.Name = "ComboBox10" Then
            temp5 = EditConfig_14
            temp6 = EditConfig_13
            tempValue5 = EditConfig_14.CValue
            tempValue6 = EditConfig_13.CValue
        Else
            temp5 = EditConfig_3
            temp6 = EditConfig_4
            tempValue5 = EditConfig_3.CValue
            tempValue6 = EditConfig_4.CValue
        End If

        Dim tempNum As Double
        ' Indices 1 to 6 pair with 7 to 12 (n and n+6); each pair shares one unit setup but takes
        ' its percentage base from a different source. 13 to 16 and 17 to 18 have their own
        ' setups. Index 0, -1 and anything unlisted use a plain unitless integer range.
        Select Case CB.SelectedIndex
            Case 1, 7
                ' In every case the numeric limits times CNTScale equal the track limits: 3200 ×
                ' 10 = 32000 and -100 × 10 = -1000 here, and 1 × 1000 = 1000 in the three-decimal
                ' case.
                temp5.CNumPoint = 1
                temp5.CNTScale = 10
                temp5.CNumIncrement = 0.1
                temp5.CNumMax = 3200
                temp5.CNumMin = -100
                temp5.CRange = "(-100.0-3200.0)V"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "V"
                temp6.CNumPoint = 1
                temp6.CNTScale = 10
                temp6.CNumIncrement = 0.1
                temp6.CNumMax = 3200
                temp6.CNumMin = -100
                temp6.CRange = "(-100.0-3200.0)V"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "V"
                ' CView is written after CValue, so the text built from CValue reflects the
                ' restored number.
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                If CB.SelectedIndex = 1 Then
                    ' Raw 2200 shows 220V, and the percentage divides that 220 by BigConfig_1000
                    ' entry 0: with 400 stored there it is 55. Visual Basic's / is floating point,
                    ' so a stored 0 gives an infinite or NaN ratio for GetDoubleNum rather than an
                    ' exception.
                    temp5.CView = temp5.CValue / 10 & "V" & "(" & GetDoubleNum(temp5.CValue / 10 / BigConfig_1000.ConfigList(0).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue / 10 & "V" & "(" & GetDoubleNum(temp6.CValue / 10 / BigConfig_1000.ConfigList(0).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                ElseIf CB.SelectedIndex = 7 Then
                    ' Index 7 uses the same form with BigConfig_1150 entry 1 as the base.
                    temp5.CView = temp5.CValue / 10 & "V" & "(" & GetDoubleNum(temp5.CValue / 10 / BigConfig_1150.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue / 10 & "V" & "(" & GetDoubleNum(temp6.CValue / 10 / BigConfig_1150.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                End If
            Case 2, 8
                temp5.CNTScale = 10
                temp5.CNumIncrement = 0.1
                temp5.CNumMax = 3200
                temp5.CNumMin = -100
                temp5.CNumPoint = 1
                temp5.CRange = "(-100.0-3200.0)Hz"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "Hz"

                temp6.CNTScale = 10
                temp6.CNumIncrement = 0.1
                temp6.CNumMax = 3200
                temp6.CNumMin = -100
                temp6.CNumPoint = 1
                temp6.CRange = "(-100.0-3200.0)Hz"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "Hz"
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                If CB.SelectedIndex = 2 Then
                    ' The shown value is raw/10, but the percentage is taken on the raw value
                    ' itself: raw 500 shows 50Hz and, with 500 in BigConfig_1000 entry 1, gives
                    ' 100%.
                    temp5.CView = temp5.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp5.CValue / BigConfig_1000.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp6.CValue / BigConfig_1000.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                ElseIf CB.SelectedIndex = 8 Then
                    ' Index 8 takes its base from BigConfig_1150 entry 5.
                    temp5.CView = temp5.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp5.CValue / BigConfig_1150.ConfigList(5).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp6.CValue / BigConfig_1150.ConfigList(5).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                End If
            Case 3, 9
                ' Whole units: CNTScale 1 and no decimals, so the numeric limits equal the track
                ' limits.
                temp5.CNTScale = 1
                temp5.CNumIncrement = 1
                temp5.CNumMax = 32000
                temp5.CNumMin = -1000
                temp5.CNumPoint = 0
                temp5.CRange = "(-1000-32000)kW"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "kW"
                temp6.CNTScale = 1
                temp6.CNumIncrement = 1
                temp6.CNumMax = 32000
                temp6.CNumMin = -1000
                temp6.CNumPoint = 0
                temp6.CRange = "(-1000-32000)kW"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "kW"
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                ' Index 3 shows the bare number. Index 9 adds a percentage of BigConfig_1350 entry
                ' 2; for example raw 150 against 600 gives 150kW(25%).
                If CB.SelectedIndex = 3 Then
                    temp5.CView = temp5.CValue & "kW"
                    temp6.CView = temp6.CValue & "kW"
                ElseIf CB.SelectedIndex = 9 Then
                    temp5.CView = temp5.CValue & "kW" & "(" & GetDoubleNum(temp5.CValue / BigConfig_1350.ConfigList(2).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue & "kW" & "(" & GetDoubleNum(temp6.CValue / BigConfig_1350.ConfigList(2).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                End If
            Case 4, 10
                temp5.CNTScale = 1
                temp5.CNumIncrement = 1
                temp5.CNumMax = 32000
                temp5.CNumMin = -1000
                temp5.CNumPoint = 0
                temp5.CRange = "(-1000-32000)kvar"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "kvar"
                temp6.CNTScale = 1
                temp6.CNumIncrement = 1
                temp6.CNumMax = 32000
                temp6.CNumMin = -1000
                temp6.CNumPoint = 0
                temp6.CRange = "(-1000-32000)kvar"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "kvar"
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                ' Index 4 shows the bare number; index 10 uses BigConfig_1350 entry 3 as the base.
                If CB.SelectedIndex = 4 Then
                    temp5.CView = temp5.CValue & "kvar"
                    temp6.CView = temp6.CValue & "kvar"
                ElseIf CB.SelectedIndex = 10 Then
                    temp5.CView = temp5.CValue & "kvar" & "(" & GetDoubleNum(temp5.CValue / BigConfig_1350.ConfigList(3).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue & "kvar" & "(" & GetDoubleNum(temp6.CValue / BigConfig_1350.ConfigList(3).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                End If
            Case 5, 11
                temp5.CNTScale = 1
                temp5.CNumIncrement = 1
                temp5.CNumMax = 32000
                temp5.CNumMin = -1000
                temp5.CNumPoint = 0
                temp5.CRange = "(-1000-32000)kVA"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "kVA"
                temp6.CNTScale = 1
                temp6.CNumIncrement = 1
                temp6.CNumMax = 32000
                temp6.CNumMin = -1000
                temp6.CNumPoint = 0
                temp6.CRange = "(-1000-32000)kVA"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "kVA"
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                If CB.SelectedIndex = 5 Then
                    temp5.CView = temp5.CValue & "kVA"
                    temp6.CView = temp6.CValue & "kVA"
                ElseIf CB.SelectedIndex = 11 Then
                    ' The base is the square root of the sum of the squares of BigConfig_1350
                    ' entries 2 and 3. With 300 and 400 that is 500, so raw 250 shows 250kVA(50%).
                    tempNum = BigConfig_1350.ConfigList(2).IndataValue ^ 2 + BigConfig_1350.ConfigList(3).IndataValue ^ 2
                    temp5.CView = temp5.CValue & "kVA" & "(" & GetDoubleNum(temp5.CValue / Math.Sqrt(tempNum) * 100, 1, Add_Cut.Cut) & "%" & ")"
                    temp6.CView = temp6.CValue & "kVA" & "(" & GetDoubleNum(temp6.CValue / Math.Sqrt(tempNum) * 100, 1, Add_Cut.Cut) & "%" & ")"
                End If
            Case 6, 12
                ' Three decimals: raw 850 displays as 0.85 and raw -1000 as -1. Neither 6 nor 12
                ' adds a unit or a percentage.
                temp5.CNTScale = 1000
                temp5.CNumIncrement = 0.001
                temp5.CNumMax = 1
                temp5.CNumMin = -1
                temp5.CNumPoint = 3
                temp5.CRange = "(-1.000-1.000)"
                temp5.CTrackMax = 1000
                temp5.CTrackMin = -1000
                temp5.CUnit = ""
                temp6.CNTScale = 1000
                temp6.CNumIncrement = 0.001
                temp6.CNumMax = 1
                temp6.CNumMin = -1
                temp6.CNumPoint = 3
                temp6.CRange = "(-1.000-1.000)"
                temp6.CTrackMax = 1000
                temp6.CTrackMin = -1000
                temp6.CUnit = ""
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                temp5.CView = temp5.CValue / 1000
                temp6.CView = temp6.CValue / 1000
            Case 13, 14, 15, 16
                temp5.CNTScale = 10
                temp5.CNumIncrement = 0.1
                temp5.CNumMax = 3200
                temp5.CNumMin = -100
                temp5.CNumPoint = 1
                temp5.CRange = "(-100.0-3200.0)A"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "A"
                temp6.CNTScale = 10
                temp6.CNumIncrement = 0.1
                temp6.CNumMax = 3200
                temp6.CNumMin = -100
                temp6.CNumPoint = 1
                temp6.CRange = "(-100.0-3200.0)A"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "A"
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                ' Indices 13 to 16 all share one base, BigConfig_1350 entry 1: raw 1000 shows 100A
                ' and, with 200 stored there, 50%.
                temp5.CView = tempValue5 / 10 & "A" & "(" & GetDoubleNum(temp5.CValue / 10 / BigConfig_1350.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
                temp6.CView = tempValue6 / 10 & "A" & "(" & GetDoubleNum(temp6.CValue / 10 / BigConfig_1350.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
            Case 17, 18
                temp5.CNTScale = 10
                temp5.CNumIncrement = 0.1
                temp5.CNumMax = 3200
                temp5.CNumMin = -100
                temp5.CNumPoint = 1
                temp5.CRange = "(-100.0-3200.0)kW"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = "kW"
                temp6.CNTScale = 10
                temp6.CNumIncrement = 0.1
                temp6.CNumMax = 3200
                temp6.CNumMin = -100
                temp6.CNumPoint = 1
                temp6.CRange = "(-100.0-3200.0)kW"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = "kW"
                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                ' Indices 17 and 18 show tenths of kW with no percentage; raw 125 shows 12.5kW.
                temp5.CView = tempValue5 / 10 & "kW"
                temp6.CView = tempValue6 / 10 & "kW"
            Case Else
                temp5.CNTScale = 1
                temp5.CNumIncrement = 1
                temp5.CNumMax = 32000
                temp5.CNumMin = -1000
                temp5.CNumPoint = 0
                temp5.CRange = "(-1000-32000)"
                temp5.CTrackMax = 32000
                temp5.CTrackMin = -1000
                temp5.CUnit = ""

                temp6.CNTScale = 1
                temp6.CNumIncrement = 1
                temp6.CNumMax = 32000
                temp6.CNumMin = -1000
                temp6.CNumPoint = 0
                temp6.CRange = "(-1000-32000)"
                temp6.CTrackMax = 32000
                temp6.CTrackMin = -1000
                temp6.CUnit = ""

                temp5.CValue = tempValue5
                temp6.CValue = tempValue6
                ' The fallback shows the raw number unchanged.
                temp5.CView = tempValue5
                temp6.CView = tempValue6
        End Select
    End Sub


    ''' <summary>
    ''' Rebuilds the display text of the AO1 configure pair whenever either editor reports a value
    ''' change. It keys on ComboBox3's current index and uses the same formulas and bases as the
    ''' shared type handler. Indices it does not list, such as 0, leave CView as it was, whereas the
    ''' type handler writes the raw number for them.
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange, EditConfig_3.CValueChange
        Dim temp As EditConfig_ = CType(sender, EditConfig_)
        If ComboBox3.SelectedIndex = 1 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1000.ConfigList(0).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 7 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1150.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 2 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1000.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 8 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1150.ConfigList(5).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 3 Then
            temp.CView = temp.CValue & "kW"
        ElseIf ComboBox3.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox3.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox3.SelectedIndex = 6 Then
            ' Indices 6 and 12 both give the unitless thousandths display, e.g. 850 to 0.85.
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox3.SelectedIndex = 12 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox3.SelectedIndex = 9 Then
            temp.CView = temp.CValue & "kW" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(2).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox3.SelectedIndex = 10 Then
            temp.CView = temp.CValue & "kvar" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(3).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox3.SelectedIndex = 11 Then
            ' Same square-root-of-sum-of-squares base as index 11 in the type handler.
            Dim tempNum As Double = BigConfig_1350.ConfigList(2).IndataValue ^ 2 + BigConfig_1350.ConfigList(3).IndataValue ^ 2
            temp.CView = temp.CValue & "kVA" & "(" & GetDoubleNum(temp.CValue / Math.Sqrt(tempNum) * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 13 Or ComboBox3.SelectedIndex = 14 Or ComboBox3.SelectedIndex = 15 Or ComboBox3.SelectedIndex = 16 Then
            ' Indices 13 to 16 share BigConfig_1350 entry 1 as the base for the ampere percentage.
            temp.CView = temp.CValue / 10 & "A" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1350.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox3.SelectedIndex = 17 Or ComboBox3.SelectedIndex = 18 Then
            temp.CView = temp.CValue / 10 & "kW"
        End If
    End Sub

    ''' <summary>
    ''' Same chain for AO2's pair EditConfig_6/_5, keyed on ComboBox4.
    ''' </summary>
    Private Sub EditConfig_6_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_5.CValueChange, EditConfig_6.CValueChange
        Dim temp As EditConfig_ = CType(sender, EditConfig_)
        If ComboBox4.SelectedIndex = 1 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1000.ConfigList(0).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 7 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1150.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 2 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1000.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 8 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1150.ConfigList(5).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 3 Then
            temp.CView = temp.CValue & "kW"
        ElseIf ComboBox4.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox4.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox4.SelectedIndex = 6 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox4.SelectedIndex = 12 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox4.SelectedIndex = 9 Then
            temp.CView = temp.CValue & "kW" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(2).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox4.SelectedIndex = 10 Then
            temp.CView = temp.CValue & "kvar" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(3).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox4.SelectedIndex = 11 Then
            Dim tempNum As Double = BigConfig_1350.ConfigList(2).IndataValue ^ 2 + BigConfig_1350.ConfigList(3).IndataValue ^ 2
            temp.CView = temp.CValue & "kVA" & "(" & GetDoubleNum(temp.CValue / Math.Sqrt(tempNum) * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 13 Or ComboBox4.SelectedIndex = 14 Or ComboBox4.SelectedIndex = 15 Or ComboBox4.SelectedIndex = 16 Then
            temp.CView = temp.CValue / 10 & "A" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1350.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox4.SelectedIndex = 17 Or ComboBox4.SelectedIndex = 18 Then
            temp.CView = temp.CValue / 10 & "kW"
        End If
    End Sub

    ''' <summary>
    ''' Same chain for AO3's pair EditConfig_10/_9, keyed on ComboBox7.
    ''' </summary>
    Private Sub EditConfig_10_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_9.CValueChange, EditConfig_10.CValueChange
        Dim temp As EditConfig_ = CType(sender, EditConfig_)
        If ComboBox7.SelectedIndex = 1 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1000.ConfigList(0).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 7 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1150.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 2 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1000.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 8 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1150.ConfigList(5).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 3 Then
            temp.CView = temp.CValue & "kW"
        ElseIf ComboBox7.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox7.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox7.SelectedIndex = 6 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox7.SelectedIndex = 12 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox7.SelectedIndex = 9 Then
            temp.CView = temp.CValue & "kW" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(2).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox7.SelectedIndex = 10 Then
            temp.CView = temp.CValue & "kvar" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(3).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox7.SelectedIndex = 11 Then
            Dim tempNum As Double = BigConfig_1350.ConfigList(2).IndataValue ^ 2 + BigConfig_1350.ConfigList(3).IndataValue ^ 2
            temp.CView = temp.CValue & "kVA" & "(" & GetDoubleNum(temp.CValue / Math.Sqrt(tempNum) * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 13 Or ComboBox7.SelectedIndex = 14 Or ComboBox7.SelectedIndex = 15 Or ComboBox7.SelectedIndex = 16 Then
            temp.CView = temp.CValue / 10 & "A" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1350.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox7.SelectedIndex = 17 Or ComboBox7.SelectedIndex = 18 Then
            temp.CView = temp.CValue / 10 & "kW"
        End If
    End Sub

    ''' <summary>
    ''' Same chain for AO4's pair EditConfig_14/_13, keyed on ComboBox10.
    ''' </summary>
    Private Sub EditConfig_14_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_14.CValueChange, EditConfig_13.CValueChange
        Dim temp As EditConfig_ = CType(sender, EditConfig_)
        If ComboBox10.SelectedIndex = 1 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1000.ConfigList(0).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 7 Then
            temp.CView = temp.CValue / 10 & "V" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1150.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 2 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1000.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 8 Then
            temp.CView = temp.CValue / 10 & "Hz" & "(" & GetDoubleNum(temp.CValue / BigConfig_1150.ConfigList(5).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 3 Then
            temp.CView = temp.CValue & "kW"
        ElseIf ComboBox10.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox10.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox10.SelectedIndex = 6 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox10.SelectedIndex = 12 Then
            temp.CView = temp.CValue / 1000
        ElseIf ComboBox10.SelectedIndex = 9 Then
            temp.CView = temp.CValue & "kW" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(2).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 4 Then
            temp.CView = temp.CValue & "kvar"
        ElseIf ComboBox10.SelectedIndex = 10 Then
            temp.CView = temp.CValue & "kvar" & "(" & GetDoubleNum(temp.CValue / BigConfig_1350.ConfigList(3).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 5 Then
            temp.CView = temp.CValue & "kVA"
        ElseIf ComboBox10.SelectedIndex = 11 Then
            Dim tempNum As Double = BigConfig_1350.ConfigList(2).IndataValue ^ 2 + BigConfig_1350.ConfigList(3).IndataValue ^ 2
            temp.CView = temp.CValue & "kVA" & "(" & GetDoubleNum(temp.CValue / Math.Sqrt(tempNum) * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 13 Or ComboBox10.SelectedIndex = 14 Or ComboBox10.SelectedIndex = 15 Or ComboBox10.SelectedIndex = 16 Then
            temp.CView = temp.CValue / 10 & "A" & "(" & GetDoubleNum(temp.CValue / 10 / BigConfig_1350.ConfigList(1).IndataValue * 100, 1, Add_Cut.Cut) & "%" & ")"
        ElseIf ComboBox10.SelectedIndex = 17 Or ComboBox10.SelectedIndex = 18 Then
            temp.CView = temp.CValue / 10 & "kW"
        End If
    End Sub
End Class
