''' <summary>
''' The rest of the DOUT16 page (as Frm_LA holds it for LA16): the block and rights section of the
''' module shown, the load/enable/close contract, the captions and the write-back.
''' </summary>
Partial Public Class Frm_DOUT

    ''' <summary>The block of the module shown: BigConfig_4200 (DOUT16-1) or BigConfig_4300 (DOUT16-2).</summary>
    Private ThisConfig As BigConfig
    ''' <summary>The rights section of that module (Config_UseConfig1.Ext1Output / Ext2Output).</summary>
    Private XQAdd As Integer
    ''' <summary>False while ReadValue sets the lists, so the radio buttons leave them alone.</summary>
    Private ByHand As Boolean = True
    Private combs1() As ComboBox
    Private combs2() As ComboBox

    ''' <summary>
    ''' Index k is output k. WriteValue stores entry k's SelectedIndex at ConfigList(4 * k), and a
    ''' list with no selection (-1) is stored as 0.
    ''' </summary>
    Private Function TypeCombos() As ComboBox()
        Return {ComboBox1, ComboBox3, ComboBox5, ComboBox7, ComboBox9, ComboBox11, ComboBox111, ComboBox114,
                ComboBox21, ComboBox32, ComboBox27, ComboBox30, ComboBox29, ComboBox34, ComboBox26, ComboBox28}
    End Function

    ''' <summary>
    ''' Index k is output k. Radio_CheckedChanged reaches entry k through radio index i \ 2, and
    ''' WriteValue hands entry k to setContent only when it has a selection.
    ''' </summary>
    Private Function FunCombos() As ComboBox()
        Return {ComboBox2, ComboBox4, ComboBox6, ComboBox8, ComboBox10, ComboBox12, ComboBox112, ComboBox115,
                ComboBox22, ComboBox36, ComboBox25, ComboBox35, ComboBox24, ComboBox31, ComboBox23, ComboBox33}
    End Function

    ''' <summary>Per output: the alarm-list radio button, then the function-list one.</summary>
    Private Function Radios() As RadioButton()
        ' The names are out of numeric order on purpose. Index 2k must stay output k's alarm
        ' button and 2k+1 its function button, because Radio_CheckedChanged tells them apart with
        ' i Mod 2.
        Return {RadioButton1, RadioButton2, RadioButton4, RadioButton3, RadioButton6, RadioButton5, RadioButton8, RadioButton7,
                RadioButton10, RadioButton9, RadioButton12, RadioButton11, RadioButton14, RadioButton13, RadioButton16, RadioButton15,
                RadioButton18, RadioButton17, RadioButton20, RadioButton19, RadioButton22, RadioButton21, RadioButton24, RadioButton23,
                RadioButton26, RadioButton25, RadioButton28, RadioButton27, RadioButton30, RadioButton29, RadioButton32, RadioButton31}
    End Function

    ''' <summary>Per output: the technician box, then the operator box (as ReadValue reads them).</summary>
    Private Function RightBoxes() As CheckBox()
        ' Keep these pairs as listed. Index 2k is output k's technician box and 2k+1 its operator
        ' box, and both WriteValue and Linguister rely on that order.
        Return {CheckBox1, CheckBox2, CheckBox4, CheckBox3, CheckBox6, CheckBox5, CheckBox8, CheckBox7,
                CheckBox10, CheckBox9, CheckBox12, CheckBox11, CheckBox14, CheckBox13, CheckBox16, CheckBox15,
                CheckBox32, CheckBox30, CheckBox31, CheckBox29, CheckBox28, CheckBox27, CheckBox26, CheckBox25,
                CheckBox24, CheckBox23, CheckBox22, CheckBox21, CheckBox20, CheckBox19, CheckBox18, CheckBox17}
    End Function

    Private Sub Frm_DOUT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' DIN16Num 0 picks BigConfig_4200 with Ext1Output, and 1 picks BigConfig_4300 with
        ' Ext2Output. Any other value leaves ThisConfig Nothing, and WriteValue then stores
        ' nothing.
        If DIN16Num = 0 Then
            ThisConfig = BigConfig_4200
            XQAdd = Config_UseConfig1.Ext1Output
        ElseIf DIN16Num = 1 Then
            ThisConfig = BigConfig_4300
            XQAdd = Config_UseConfig1.Ext2Output
        End If
        ' Both name arrays are built only here. Hint, NameText's callers and WriteValue index
        ' them, so they need Load to have run first.
        combs1 = New ComboBox() {cboStr_1, cboStr_2, cboStr_3, cboStr_4, cboStr_5, cboStr_6, cboStr_7, cboStr_8, cboStr_9, cboStr_10, cboStr_11, cboStr_12, cboStr_13, cboStr_14, cboStr_15, cboStr_16}
        combs2 = New ComboBox() {ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox17, ComboBox18, ComboBox19, ComboBox20, ComboBox37, ComboBox38, ComboBox39, ComboBox40, ComboBox41, ComboBox42, ComboBox43, ComboBox44}
        ' Every function list starts from the Output tables. The radio handlers are attached only
        ' afterwards, so filling the lists here cannot trigger a refill.
        For Each cb In FunCombos()
            AddComboItem(cb, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        Next
        For Each cb In TypeCombos()
            AddComboItem(cb, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        Next
        For Each rb In Radios()
            AddHandler rb.CheckedChanged, AddressOf Radio_CheckedChanged
        Next
        For Each cb In combs1
            AddHandler cb.MouseClick, AddressOf Name_MouseClick
            AddHandler cb.LostFocus, AddressOf Name_LostFocus
            AddHandler cb.TextChanged, AddressOf Name_TextChanged
        Next
        For Each cb In combs2
            AddHandler cb.MouseClick, AddressOf Name_MouseClick
            AddHandler cb.LostFocus, AddressOf Name_LostFocus
            AddHandler cb.TextChanged, AddressOf Name_TextChanged
        Next
        ' Captions, lists and handlers are all in place before ReadValue, so the values it loads
        ' land in lists that are already filled.
        Linguister()
        QXShow(Panel12, Panel2, Panel3)
        ReadValue()
    End Sub

    Private Sub Frm_DOUT_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.EnabledChanged
        ' On re-enable, ReadValueFlag picks the direction. True reloads the page from the blocks,
        ' and False stores the page into them.
        If Me.Enabled Then
            QXShow(Panel12, Panel2, Panel3)
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_DOUT_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing always stores the page, so edits reach ThisConfig and the name blocks without a
        ' separate save.
        WriteValue()
    End Sub

    ''' <summary>Choosing alarm or function refills that output's list from OutputAlarm or Output.</summary>
    Private Sub Radio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim rb As RadioButton = CType(sender, RadioButton)
        ' Clicking one button raises CheckedChanged on both buttons of the pair. Only the one that
        ' became checked refills the list, and nothing happens while ByHand is False.
        If Not ByHand OrElse Not rb.Checked Then Exit Sub
        Dim i As Integer = Array.IndexOf(Radios(), rb)
        ' For example, RadioButton3 sits at index 3. So 3 \ 2 = 1 selects ComboBox4, and because 3
        ' is odd the function tables are loaded.
        Dim cb As ComboBox = FunCombos()(i \ 2)
        If i Mod 2 = 0 Then
            AddComboItem(cb, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        Else
            AddComboItem(cb, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        End If
        ' The old index referred to the other table, so the selection is reset to the first item
        ' whenever the list has any.
        If cb.Items.Count > 0 Then cb.SelectedIndex = 0
    End Sub

    Private Function Hint(ByVal cb As ComboBox) As String
        ' Boxes in combs1 compare against Info1's placeholder. Every other box, meaning combs2,
        ' compares against the English one.
        Return If(Array.IndexOf(combs1, cb) >= 0, Info1(info_Text.输出口备注显示字符串), info_Text_E(info_Text.输出口备注显示字符串))
    End Function

    Private Sub Name_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' Only the placeholder is cleared on click; text the user typed is left alone.
        If cb.Text = Hint(cb) Then
            cb.Text = ""
            cb.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Name_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' The 30-byte check runs only on real text, never on the placeholder.
        If cb.Text <> Hint(cb) Then ChkTxtMaxByte_UTF8(sender, 30)
    End Sub

    Private Sub Name_LostFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' Empty or whitespace-only text gets the placeholder back in grey (124, 124, 124). Any
        ' other text turns black.
        If Len(Trim(cb.Text)) = 0 Then
            cb.Text = Hint(cb)
            cb.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            cb.ForeColor = Color.Black
        End If
    End Sub

    Private Function NameText(ByVal cb As ComboBox) As String
        ' All three languages' placeholders count as empty, so a placeholder left over from
        ' another language is never stored as a name.
        If cb.Text = info_Text_C(info_Text.输出口备注显示字符串) Or cb.Text = info_Text_TW(info_Text.输出口备注显示字符串) Or cb.Text = info_Text_E(info_Text.输出口备注显示字符串) Then Return ""
        Return cb.Text
    End Function

    ''' <summary>Stores the page into ThisConfig, the rights blocks (engineer only) and the name blocks.</summary>
    Private Sub WriteValue()
        ' ThisConfig is Nothing before Load has run, or when DIN16Num was neither 0 nor 1.
        If ThisConfig Is Nothing Then Exit Sub
        Try
            Dim types() As ComboBox = TypeCombos()
            Dim funs() As ComboBox = FunCombos()
            Dim rbs() As RadioButton = Radios()
            Dim boxes() As CheckBox = RightBoxes()
            For k As Integer = 0 To 15
                ' Each output owns four ConfigList entries starting at 4 * k, and the type goes
                ' into the first of them. For example, output 3 writes entry 12.
                ThisConfig.ConfigList(4 * k).IndataValue = CUShort(Math.Max(types(k).SelectedIndex, 0))
                If funs(k).SelectedIndex >= 0 Then setContent(funs(k), CUShort(k), rbs(2 * k), rbs(2 * k + 1))
                ' Rights are written only when UserQX is 9. The technician box goes to
                ' BigConfig_5000 and the operator box to BigConfig_5500, both at section XQAdd.
                If NorleNix.Common.UserQX = 9 Then
                    writeLevel(ThisConfig, 4 * k, BigConfig_5000, XQAdd, boxes(2 * k).Checked, 4)
                    writeLevel(ThisConfig, 4 * k, BigConfig_5500, XQAdd, boxes(2 * k + 1).Checked, 4)
                End If
            Next
            ' Each output's name takes 15 units, and outputs are numbered on from this module's
            ' output 1. For example, k = 2 writes at (titleNumber + 2) * 15, into BigConfig_10000
            ' for combs1 and into BigConfig_20000 for combs2.
            Dim titleNumber As Integer = If(DIN16Num = 1, Config_Strings.DOUT16_2输出口1, Config_Strings.DOUT16_1输出口1)
            For k As Integer = 0 To 15
                string2Config(NameText(combs1(k)), BigConfig_10000, CShort((titleNumber + k) * 15), 15)
                string2Config(NameText(combs2(k)), BigConfig_20000, CShort((titleNumber + k) * 15), 15)
            Next
        Catch ex As Exception
            ' Any entry written before the failing step stays written. The user only sees this
            ' message.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub

    Private Sub Linguister()
        Dim L As Integer = NorleNix.Common.Language
        ' Language 0 selects the Chinese text, 2 the Traditional text, and any other value
        ' English.
        Dim T = Function(c As String, tw As String, en As String) If(L = 0, c, If(L = 2, tw, en))
        Dim boxes() As CheckBox = RightBoxes()
        For k As Integer = 0 To 15
            boxes(2 * k).Text = T("技术员", "技術員", "Technician")
            boxes(2 * k + 1).Text = T("操作员", "操作員", "Operator")
        Next
        Dim rbs() As RadioButton = Radios()
        For k As Integer = 0 To 15
            rbs(2 * k).Text = T("报警", "報警", "Alarm")
            rbs(2 * k + 1).Text = T("功能", "功能", "Function")
        Next
        Dim lbls() As Label = {Label17, Label18, Label19, Label20, Label21, Label22, Label23, Label24, Label25, Label26, Label27, Label28,
                               Label29, Label30, Label31, Label32, Label33, Label34, Label35, Label36, Label37, Label38, Label39, Label40,
                               Label41, Label42, Label43, Label44, Label45, Label46, Label47, Label48}
        ' Label captions alternate: even indexes get 中文 and odd indexes get English, starting with
        ' Label17.
        For k As Integer = 0 To lbls.Length - 1
            lbls(k).Text = If(k Mod 2 = 0, "中文", "English")
        Next
        ' The + binds before the &, so DIN16Num 0 gives "DOUT16-1" and 1 gives "DOUT16-2". The
        ' form title copies the group caption.
        GroupBox1.Text = "DOUT16-" & DIN16Num + 1
        Me.Text = GroupBox1.Text
    End Sub
End Class
