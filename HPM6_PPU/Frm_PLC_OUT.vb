' Lets the user pick the action type for a PLC output node and the number, alarm or parameter that
' goes with it. On load the form localizes its captions and fills the type list. Setting the list
' index to the node's stored type raises SelectedIndexChanged, which shows the matching input
' panel and loads that type's stored value from EditNode. Seven alarm submenus are filled from the
' alarm tables, and picking an entry puts the alarm text and key into cboAlarm. EditNode is
' changed only when OK is clicked, which writes the chosen values back and sets the node's
' caption. Cancel leaves it untouched.
Imports NorleNix

''' <summary>
''' The caller must set EditNode before the form loads, because Load and every other handler use it
''' without a null check.
''' </summary>
Public Class Frm_PLC_OUT
    ''' <summary>
    ''' The node being edited. OK writes its fields in place, so the caller sees the changes through
    ''' its own reference and does not need a return value.
    ''' </summary>
    Public EditNode As PLC_OUT_Node
    ''' <summary>
    ''' Localizes the form, loads the current type, and then builds the alarm menus. The order
    ''' matters: the type list must be filled before SelectedIndex is set, or the index would be out
    ''' of range.
    ''' </summary>
    Private Sub Frm_PLC_OUT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' After Clear, SelectedIndex is -1, so the assignment further down always counts as a
        ' change and raises SelectedIndexChanged, unless OUTType itself is -1.
        Cbo_ActionType.Items.Clear()
        ' All three language branches add the type names in the same order. The Select Case blocks
        ' below rely on that order, so a type added to only one language array would shift the
        ' meaning of the indices.
        If Common.Language = Common._Language.简体中文 Then
            Cbo_ActionType.Items.AddRange(PLC_Define.Str_OUTType_C)
            Me.Text = "结果"
            Lbl_ConditionType.Text = "结果类型"
            Lbl_Value1.Text = "报警"
            Btn_OK.Text = "确定"
            Btn_Cancel.Text = "取消"
            TSPShutdown.Text = "停机报警"
            TSPTripAndShowndown.Text = "跳闸停机"
            TSPTrip.Text = "跳闸"
            TSPSafetyStop.Text = "安全跳闸停机"
            TSPSafetyTrip.Text = "安全跳闸"
            TSPBlock.Text = "闭锁"
            TSPWarning.Text = "警告"
            Label1.Text = "值"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Cbo_ActionType.Items.AddRange(PLC_Define.Str_OUTType_TW)
            Me.Text = "結果"
            Lbl_ConditionType.Text = "結果類型"
            Lbl_Value1.Text = "報警"
            Btn_OK.Text = "確定"
            Btn_Cancel.Text = "取消"
            TSPShutdown.Text = "停機報警"
            TSPTripAndShowndown.Text = "跳閘停機"
            TSPTrip.Text = "跳閘"
            TSPSafetyStop.Text = "安全跳閘停機"
            TSPSafetyTrip.Text = "安全跳閘"
            TSPBlock.Text = "閉鎖"
            TSPWarning.Text = "警告"
            Label1.Text = "值"
        Else
            Cbo_ActionType.Items.AddRange(PLC_Define.Str_OUTType_E)
            Me.Text = "Action"
            Lbl_ConditionType.Text = "Action type"
            Lbl_Value1.Text = "Value"
            Btn_OK.Text = "OK"
            Btn_Cancel.Text = "Cancel"
            TSPShutdown.Text = "Shutdown"
            TSPTripAndShowndown.Text = "Trip and Stop"
            TSPTrip.Text = "Trip"
            TSPSafetyStop.Text = "Safety Stop"
            TSPSafetyTrip.Text = "Safety Trip"
            TSPBlock.Text = "Block"
            TSPWarning.Text = "Warning"
            Label1.Text = "Value"
        End If
        ' This raises Cbo_ActionType_SelectedIndexChanged, which loads EditNode's stored value
        ' into the panel for this type. OUTType must be less than the number of type names added,
        ' or the assignment throws.
        Cbo_ActionType.SelectedIndex = EditNode.OUTType
        ' Each submenu is filled from one group of PLCAlarmStr. Shutdown uses group 6 and the
        ' other six submenus use groups 0 to 5 in menu order: trip-and-stop, trip, safety stop,
        ' safety trip, block, warning.
        Dim alarmList As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(6)
            ' Entries whose text contains the English or Chinese reserved marker are left out, so
            ' unused alarm slots never show in the picker.
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                ' The alarm key is stored in Tag. The DropDownItemClicked handlers copy it to
                ' cboAlarm.Tag, and OK saves it as AlarmValue.
                psa1.Tag = node.Key
                alarmList.Add(psa1)
            End If
        Next
        ' The menu is cleared before it is filled, so opening the form again does not add
        ' duplicate entries.
        TSPShutdown.DropDownItems.Clear()
        TSPShutdown.DropDownItems.AddRange(alarmList.ToArray())

        Dim alarmList1 As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(0)
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                psa1.Tag = node.Key
                alarmList1.Add(psa1)
            End If
        Next
        TSPTripAndShowndown.DropDownItems.Clear()
        TSPTripAndShowndown.DropDownItems.AddRange(alarmList1.ToArray())

        Dim alarmList2 As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(1)
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                psa1.Tag = node.Key
                alarmList2.Add(psa1)
            End If
        Next
        TSPTrip.DropDownItems.Clear()
        TSPTrip.DropDownItems.AddRange(alarmList2.ToArray())

        Dim alarmList3 As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(2)
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                psa1.Tag = node.Key
                alarmList3.Add(psa1)
            End If
        Next
        TSPSafetyStop.DropDownItems.Clear()
        TSPSafetyStop.DropDownItems.AddRange(alarmList3.ToArray())

        Dim alarmList4 As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(3)
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                psa1.Tag = node.Key
                alarmList4.Add(psa1)
            End If
        Next
        TSPSafetyTrip.DropDownItems.Clear()
        TSPSafetyTrip.DropDownItems.AddRange(alarmList4.ToArray())

        Dim alarmList5 As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(4)
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                psa1.Tag = node.Key
                alarmList5.Add(psa1)
            End If
        Next
        TSPBlock.DropDownItems.Clear()
        TSPBlock.DropDownItems.AddRange(alarmList5.ToArray())

        Dim alarmList6 As New List(Of ToolStripMenuItem)
        For Each node As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(5)
            If node.Value.Contains("Reserved") = False And node.Value.Contains("保留") = False Then
                Dim psa1 As New ToolStripMenuItem(node.Value)
                psa1.Tag = node.Key
                alarmList6.Add(psa1)
            End If
        Next
        TSPWarning.DropDownItems.Clear()
        TSPWarning.DropDownItems.AddRange(alarmList6.ToArray())
    End Sub

    ''' <summary>
    ''' Shows the input panel for the selected type and loads that type's stored value from
    ''' EditNode. Switching types in the dialog therefore shows the saved value for the new type,
    ''' not whatever was typed before.
    ''' </summary>
    Private Sub Cbo_ActionType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_ActionType.SelectedIndexChanged
        ' Panel1, the second numeric input, is hidden here and shown again only for the
        ' parameter-write type (case 10).
        Panel1.Visible = False
        Select Case Cbo_ActionType.SelectedIndex
            ' Cases 0 to 3 are the flag operations and share FlagValue. It is stored zero-based
            ' and shown one-based: FlagValue 0 shows as 1, and 39 shows as the maximum, 40.
            Case 0
                Pic1.Image = My.Resources.SetFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40
                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "标志"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"
                End If
                ' NumericUpDown throws ArgumentOutOfRangeException when the value falls outside
                ' Minimum to Maximum. A stored FlagValue of 40 or more (which would show as 41 or
                ' more) would fail here.
                Nud_Counter.Value = EditNode.FlagValue + 1
            Case 1
                Pic1.Image = My.Resources.ResetFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40
                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "标志"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"
                End If
                Nud_Counter.Value = EditNode.FlagValue + 1
            Case 2
                Pic1.Image = My.Resources.ToggleFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40
                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "标志"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"
                End If
                Nud_Counter.Value = EditNode.FlagValue + 1
            Case 3
                Pic1.Image = My.Resources.DriveFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40
                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "标志"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"
                End If
                Nud_Counter.Value = EditNode.FlagValue + 1
            ' Cases 4 to 6 are counter operations on CounterValue, limited to 1 to 20 on screen,
            ' which is 0 to 19 as stored.
            Case 4
                Pic1.Image = My.Resources.IncrementCounter
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"
                End If
                Nud_Counter.Value = EditNode.CounterValue + 1
            Case 5
                Pic1.Image = My.Resources.DecrementCounter
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"
                End If
                Nud_Counter.Value = EditNode.CounterValue + 1
            Case 6
                Pic1.Image = My.Resources.ResetCounter
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"
                End If
                Nud_Counter.Value = EditNode.CounterValue + 1
            ' The delay timer uses TimerValue with the same +1 display offset. Case 11 reads and
            ' writes the same field.
            Case 7
                Pic1.Image = My.Resources.Delay
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "定时器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "定時器"
                Else
                    Lbl_Counter.Text = "Timer#"
                End If
                Nud_Counter.Value = EditNode.TimerValue + 1
            ' The function call uses FunValue, shown one-based from 1 to 20.
            Case 8
                Pic1.Image = My.Resources.TriggerFunction
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "功能函数"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "功能函數"
                Else
                    Lbl_Counter.Text = "Function#"
                End If
                Nud_Counter.Value = EditNode.FunValue + 1
            ' The reset-alarm case uses the alarm picker in Panel2 instead of the numeric spinner,
            ' so Nud_Counter's range is not changed here.
            Case 9
                Pic1.Image = My.Resources.ResetAlarm
                Pnl_Counter.Visible = False
                Panel2.Visible = True

                ' The caption comes from PLC_Define.GetAlarmValue and the stored key goes into
                ' Tag, so OK can save the key unchanged if the user does not pick another alarm.
                cboAlarm.Text = PLC_Define.GetAlarmValue(EditNode.AlarmValue)
                cboAlarm.Tag = EditNode.AlarmValue
            ' The parameter-write case uses two raw values from 0 to 65535 with no +1 offset.
            ' Nud_Counter holds the address and NumericUpDown1 holds the value to write.
            Case 10
                Pic1.Image = My.Resources.para
                Nud_Counter.Minimum = 0
                Nud_Counter.Maximum = 65535

                NumericUpDown1.Minimum = 0
                NumericUpDown1.Maximum = 65535

                Pnl_Counter.Visible = True
                Panel2.Visible = False
                Panel1.Visible = True
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "地址"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "地址"
                Else
                    Lbl_Counter.Text = "Address"
                End If
                Nud_Counter.Value = EditNode.ParaAddress
                NumericUpDown1.Value = EditNode.ParaValue
            ' The cycle timer shares TimerValue with case 7, so switching between these two types
            ' keeps the same number.
            Case 11
                Pic1.Image = My.Resources.zqtimer
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "周期定时器"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "周期定時器"
                Else
                    Lbl_Counter.Text = "Cycle Timer#"
                End If
                Nud_Counter.Value = EditNode.TimerValue + 1
            ' Sending a parameter reuses CounterValue, so it shares its stored number with counter
            ' cases 4 to 6.
            Case 12
                Pic1.Image = My.Resources.commt
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20
                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If Common.Language = Common._Language.简体中文 Then
                    Lbl_Counter.Text = "发送参数(T)"
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Lbl_Counter.Text = "發送參數(T)"
                Else
                    Lbl_Counter.Text = "Parameter(T)"
                End If
                Nud_Counter.Value = EditNode.CounterValue + 1
        End Select
    End Sub

    ''' <summary>
    ''' Saves the chosen type and its value to EditNode and builds the caption shown on the node.
    ''' The stored field is the spinner value minus one, except for cases 9 and 10.
    ''' </summary>
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        ' The type is saved first. Only the field that belongs to this type is then updated, and
        ' the fields of the other types keep their old values.
        EditNode.OUTType = Cbo_ActionType.SelectedIndex
        Select Case Cbo_ActionType.SelectedIndex
            Case 0, 1, 2, 3
                ' Example: Flag# 5 on screen stores FlagValue 4, and the node caption becomes
                ' "Flag# 5" in English.
                EditNode.FlagValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case 4, 5, 6
                EditNode.CounterValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case 7
                EditNode.TimerValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case 8
                EditNode.FunValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case 9
                ' The key comes from whichever set cboAlarm.Tag last: loading the stored
                ' AlarmValue or clicking an alarm menu item.
                EditNode.AlarmValue = CInt(cboAlarm.Tag)
                EditNode.LblTop.Text = cboAlarm.Text
            Case 10
                EditNode.ParaAddress = Nud_Counter.Value
                EditNode.ParaValue = NumericUpDown1.Value
                ' Example: address 100 and value 20 make the caption "P100->20".
                EditNode.LblTop.Text = "P" & Nud_Counter.Value & "->" & NumericUpDown1.Value
            Case 11
                EditNode.TimerValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case 12
                EditNode.CounterValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
        End Select
        ' Setting DialogResult on a modal form closes it and returns OK to the ShowDialog caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        ' Returns Cancel without touching EditNode. Only the OK handler writes to the node.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Swallows every key press, so cboAlarm's text can only be set through the alarm menu. Its
    ''' Text and Tag therefore always stay paired.
    ''' </summary>
    Private Sub cboAlarm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboAlarm.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Opens the alarm menu below the combo box.
    ''' </summary>
    Private Sub cboAlarm_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboAlarm.MouseClick
        ' ContextMenuStrip.Show(x, y) takes screen coordinates. The point is built from the form's
        ' screen Location plus the click X and the combo box's bottom edge, with fixed pixel
        ' offsets added.
        ContextMenuStrip1.Show(Me.Location.X + e.X + 50, Me.Location.Y + cboAlarm.Top + cboAlarm.Height + 62)
    End Sub

    ''' <summary>
    ''' The seven DropDownItemClicked handlers below are identical. Each copies the clicked alarm's
    ''' text for display and its key (set from node.Key in Load) into cboAlarm.Tag for the OK
    ''' handler.
    ''' </summary>
    Private Sub TSPShutdown_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPShutdown.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPTripAndShowndown_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPTripAndShowndown.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPTrip_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPTrip.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPSafetyStop_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPSafetyStop.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPSafetyTrip_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPSafetyTrip.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPBlock_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPBlock.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    ''' <summary>
    ''' The warning submenu is filled from alarm group 5 in Load, and it is handled the same way as
    ''' the other six.
    ''' </summary>
    Private Sub TSPWarning_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPWarning.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

End Class
