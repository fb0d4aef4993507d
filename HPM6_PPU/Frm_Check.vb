Imports NorleNix
Imports NorleNix.SharedFun

Public Class Frm_Check
    ''' <summary>
    ''' Set by ReadValue when its load throws, and cleared at the start of each ReadValue. While it
    ''' is True, neither re-enabling nor closing calls WriteValue, so controls left half-loaded
    ''' never overwrite BigConfig_2400.
    ''' </summary>
    Private readValueFailed As Boolean
    Private Sub Frm_Check_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AddComboItem runs before ReadValue so that ComboBox1 already holds its items when
        ' ReadValue assigns SelectedIndex from ConfigList(7). An index past the item count would
        ' throw and send the first load into the Catch.
        Call AddComboItem(ComboBox1, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        ' Captions are set before any value is loaded; Linguister changes only texts and names,
        ' never the values ReadValue and WriteValue move.
        Call Linguister()

        Call QXShow(Panel2, Panel3, Panel4)
        ' Load does not look at ReadValueFlag, so the first display always reads the stored
        ' values.
        Call ReadValue()
    End Sub

    ''' <summary>
    ''' Runs whenever the page is re-enabled; ReadValueFlag decides whether it reloads stored values
    ''' or pushes its current values back, unless the last ReadValue failed.
    ''' </summary>
    Private Sub Frm_Check_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Acts only when the page becomes enabled; disabling it runs nothing here.
        If Me.Enabled Then
            Call QXShow(Panel2, Panel3, Panel4)
            If ReadValueFlag Then
                ReadValue()
            ElseIf Not readValueFailed Then
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing commits the current values, whatever ReadValueFlag holds, unless the last
    ''' ReadValue failed.
    ''' </summary>
    Private Sub Frm_Check_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not readValueFailed Then WriteValue()
    End Sub

    Private Sub ReadValue()
        ' Any exception ends the read, and controls after that point keep what they showed, so
        ' the failure is reported and WriteValue is skipped until a later ReadValue succeeds.
        readValueFailed = False
        Try
            ' Each index into BigConfig_2400 drives two boxes. The even-numbered box is read
            ' against BigConfig_5000 and the odd-numbered one against BigConfig_5500, both with
            ' 95. WriteValue repeats these exact pairs, so a change to one pairing has to be made
            ' in both methods.
            CheckBox2.Checked = readLevel(BigConfig_2400, 0, BigConfig_5000, 95)
            CheckBox1.Checked = readLevel(BigConfig_2400, 0, BigConfig_5500, 95)

            CheckBox4.Checked = readLevel(BigConfig_2400, 1, BigConfig_5000, 95)
            CheckBox3.Checked = readLevel(BigConfig_2400, 1, BigConfig_5500, 95)

            CheckBox6.Checked = readLevel(BigConfig_2400, 2, BigConfig_5000, 95)
            CheckBox5.Checked = readLevel(BigConfig_2400, 2, BigConfig_5500, 95)

            CheckBox8.Checked = readLevel(BigConfig_2400, 3, BigConfig_5000, 95)
            CheckBox7.Checked = readLevel(BigConfig_2400, 3, BigConfig_5500, 95)

            CheckBox10.Checked = readLevel(BigConfig_2400, 4, BigConfig_5000, 95)
            CheckBox9.Checked = readLevel(BigConfig_2400, 4, BigConfig_5500, 95)

            CheckBox12.Checked = readLevel(BigConfig_2400, 6, BigConfig_5000, 95)
            CheckBox11.Checked = readLevel(BigConfig_2400, 6, BigConfig_5500, 95)

            CheckBox14.Checked = readLevel(BigConfig_2400, 7, BigConfig_5000, 95)
            CheckBox13.Checked = readLevel(BigConfig_2400, 7, BigConfig_5500, 95)

            ' Index 5 belongs to CheckBox16 and CheckBox15 and is read after indexes 6 and 7, so
            ' box numbers do not follow the index order.
            CheckBox16.Checked = readLevel(BigConfig_2400, 5, BigConfig_5000, 95)
            CheckBox15.Checked = readLevel(BigConfig_2400, 5, BigConfig_5500, 95)


            ' The edit controls do not follow list order either. EditConfig_1 to EditConfig_5 take
            ' indexes 0 to 4, EditConfig_6 takes 6, ComboBox1 takes 7 and EditConfig_7 takes 5.
            ' WriteValue stores them back with the same mapping.
            EditConfig_1.CValue = BigConfig_2400.ConfigList(0).IndataValue
            EditConfig_2.CValue = BigConfig_2400.ConfigList(1).IndataValue
            EditConfig_3.CValue = BigConfig_2400.ConfigList(2).IndataValue
            EditConfig_4.CValue = BigConfig_2400.ConfigList(3).IndataValue
            EditConfig_5.CValue = BigConfig_2400.ConfigList(4).IndataValue
            EditConfig_6.CValue = BigConfig_2400.ConfigList(6).IndataValue
            ' A stored value outside the combo box items raises an exception here. EditConfig_7
            ' below is then not loaded, so the Catch reports it and nothing is written back.
            ComboBox1.SelectedIndex = BigConfig_2400.ConfigList(7).IndataValue
            EditConfig_7.CValue = BigConfig_2400.ConfigList(5).IndataValue
        Catch ex As Exception
            readValueFailed = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        ' An exception here stops the remaining assignments without any message, and assignments
        ' already made stay in BigConfig_2400.
        Try
            ' Only a UserQX of 9 stores the check box states. For any other value, box changes are
            ' dropped on write, while the synchronisation values below are still stored.
            If Common.UserQX = 9 Then
                writeLevel(BigConfig_2400, 0, BigConfig_5000, 95, CheckBox2.Checked, 1)
                writeLevel(BigConfig_2400, 0, BigConfig_5500, 95, CheckBox1.Checked, 1)

                writeLevel(BigConfig_2400, 1, BigConfig_5000, 95, CheckBox4.Checked, 1)
                writeLevel(BigConfig_2400, 1, BigConfig_5500, 95, CheckBox3.Checked, 1)

                writeLevel(BigConfig_2400, 2, BigConfig_5000, 95, CheckBox6.Checked, 1)
                writeLevel(BigConfig_2400, 2, BigConfig_5500, 95, CheckBox5.Checked, 1)

                writeLevel(BigConfig_2400, 3, BigConfig_5000, 95, CheckBox8.Checked, 1)
                writeLevel(BigConfig_2400, 3, BigConfig_5500, 95, CheckBox7.Checked, 1)

                writeLevel(BigConfig_2400, 4, BigConfig_5000, 95, CheckBox10.Checked, 1)
                writeLevel(BigConfig_2400, 4, BigConfig_5500, 95, CheckBox9.Checked, 1)

                writeLevel(BigConfig_2400, 6, BigConfig_5000, 95, CheckBox12.Checked, 1)
                writeLevel(BigConfig_2400, 6, BigConfig_5500, 95, CheckBox11.Checked, 1)

                writeLevel(BigConfig_2400, 7, BigConfig_5000, 95, CheckBox14.Checked, 1)
                writeLevel(BigConfig_2400, 7, BigConfig_5500, 95, CheckBox13.Checked, 1)

                writeLevel(BigConfig_2400, 5, BigConfig_5000, 95, CheckBox16.Checked, 1)
                writeLevel(BigConfig_2400, 5, BigConfig_5500, 95, CheckBox15.Checked, 1)
            End If

            ' Runs for every user level and mirrors the index mapping of ReadValue. This includes
            ' ConfigList(7) taking the combo position and ConfigList(5) taking EditConfig_7.
            BigConfig_2400.ConfigList(0).IndataValue = EditConfig_1.CValue
            BigConfig_2400.ConfigList(1).IndataValue = EditConfig_2.CValue
            BigConfig_2400.ConfigList(2).IndataValue = EditConfig_3.CValue
            BigConfig_2400.ConfigList(3).IndataValue = EditConfig_4.CValue
            BigConfig_2400.ConfigList(4).IndataValue = EditConfig_5.CValue
            BigConfig_2400.ConfigList(6).IndataValue = EditConfig_6.CValue
            BigConfig_2400.ConfigList(7).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2400.ConfigList(5).IndataValue = EditConfig_7.CValue
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Public, so captions can be refreshed from outside after a language change. Any language
    ''' other than the two Chinese values falls through to English. The even-numbered boxes
    ''' (BigConfig_5000 side) get the Technician caption and the odd-numbered ones (BigConfig_5500
    ''' side) get Operator, matching the pairs in ReadValue.
    ''' </summary>
    Public Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            CheckBox2.Text = "技术员"
            CheckBox4.Text = "技术员"
            CheckBox6.Text = "技术员"
            CheckBox8.Text = "技术员"
            CheckBox10.Text = "技术员"
            CheckBox16.Text = "技术员"
            CheckBox12.Text = "技术员"
            CheckBox14.Text = "技术员"

            CheckBox1.Text = "操作员"
            CheckBox3.Text = "操作员"
            CheckBox5.Text = "操作员"
            CheckBox7.Text = "操作员"
            CheckBox9.Text = "操作员"
            CheckBox15.Text = "操作员"
            CheckBox11.Text = "操作员"
            CheckBox13.Text = "操作员"


            GroupBox3.Text = "同步检测"
            EditConfig_1.CName = "不带电母排电压"
            EditConfig_2.CName = "同步电压差"
            EditConfig_3.CName = "同步正频差"
            EditConfig_4.CName = "同步负频差"
            EditConfig_5.CName = "同步相角差"
            EditConfig_7.CName = "相位补偿"
            EditConfig_6.CName = "同步失败时间"
            Label1.Text = "同步失败动作"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            CheckBox2.Text = "技術員"
            CheckBox4.Text = "技術員"
            CheckBox6.Text = "技術員"
            CheckBox8.Text = "技術員"
            CheckBox10.Text = "技術員"
            CheckBox16.Text = "技術員"
            CheckBox12.Text = "技術員"
            CheckBox14.Text = "技術員"

            CheckBox1.Text = "操作員"
            CheckBox3.Text = "操作員"
            CheckBox5.Text = "操作員"
            CheckBox7.Text = "操作員"
            CheckBox9.Text = "操作員"
            CheckBox15.Text = "操作員"
            CheckBox11.Text = "操作員"
            CheckBox13.Text = "操作員"


            GroupBox3.Text = "同步檢測"
            EditConfig_1.CName = "不帶電母排電壓"
            EditConfig_2.CName = "同步電壓差"
            EditConfig_3.CName = "同步正頻差"
            EditConfig_4.CName = "同步負頻差"
            EditConfig_5.CName = "同步相角差"
            EditConfig_7.CName = "相位補償"
            EditConfig_6.CName = "同步失敗時間"
            Label1.Text = "同步失敗動作"
        Else
            CheckBox2.Text = "Technician"
            CheckBox4.Text = "Technician"
            CheckBox6.Text = "Technician"
            CheckBox8.Text = "Technician"
            CheckBox10.Text = "Technician"
            CheckBox16.Text = "Technician"
            CheckBox12.Text = "Technician"
            CheckBox14.Text = "Technician"

            CheckBox1.Text = "Operator"
            CheckBox3.Text = "Operator"
            CheckBox5.Text = "Operator"
            CheckBox7.Text = "Operator"
            CheckBox9.Text = "Operator"
            CheckBox15.Text = "Operator"
            CheckBox11.Text = "Operator"
            CheckBox13.Text = "Operator"


            GroupBox3.Text = "Sync Check"
            EditConfig_1.CName = "Dead Bus Voltage"
            EditConfig_2.CName = "Sync Volt Diff"
            EditConfig_3.CName = "Sync Positive Freq Diff"
            EditConfig_4.CName = "Sync Negative Freq Diff"
            EditConfig_5.CName = "Sync Phase Difference"
            EditConfig_7.CName = "Phase Compensation"
            EditConfig_6.CName = "Sync Failure Time"
            Label1.Text = "Sync Failure Action"
        End If
    End Sub
    Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
        ' The handler relies on sender being the EditConfig_ control whose value changed, and
        ' reads and writes it through that cast.
        With CType(sender, UserControl.EditConfig_)
            ' CValue is in tenths of a percent of the reference in BigConfig_1000.ConfigList(0).
            ' For example, a CValue of 250 shows "25.0%", and with a reference of 400 the product
            ' 400*250/1000 = 100 is handed to GetDoubleNum for the bracketed volt figure.
            .CView = Format(.CValue / 10, "0.0") + "%(" + GetDoubleNum((BigConfig_1000.ConfigList(0).IndataValue * .CValue) / 1000, 1, Add_Cut.Cut) + "V)"
        End With
    End Sub

    Private Sub EditConfig_2_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange
        With CType(sender, UserControl.EditConfig_)
            ' Same display rule as EditConfig_1, but the reference comes from
            ' BigConfig_1150.ConfigList(1). With a CValue of 50 and a reference of 400, it shows
            ' "5.0%" and passes 400*50/1000 = 20 to GetDoubleNum.
            .CView = Format(.CValue / 10, "0.0") + "%(" + GetDoubleNum((BigConfig_1150.ConfigList(1).IndataValue * .CValue) / 1000, 1, Add_Cut.Cut) + "V)"
        End With
    End Sub

End Class
