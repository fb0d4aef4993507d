' Edits one output action of a PLC ladder node held in EditNode, which the caller must set before
' the form loads. Load fills the action-type list and the labels in one of three label sets chosen
' by InitValue(1), builds four alarm submenus, and selects EditNode.OUTType. That selection raises
' SelectedIndexChanged, which shows either the number panel or the alarm picker and fills it from
' EditNode. The number box shows one-based numbers while EditNode stores zero-based ones. Btn_OK
' copies the choice back into EditNode and its LblTop caption and returns OK, while Btn_Cancel
' returns Cancel and leaves EditNode unchanged.
Option Explicit On
Public Class Frm_PLC_OUT

    ''' <summary>
    ''' Node being edited. Load and SelectedIndexChanged read it and only Btn_OK writes it, so it
    ''' must be assigned before the form is shown or those handlers throw NullReferenceException.
    ''' </summary>
    Public EditNode As PLC_OUT_Node

    Private Sub Frm_PLC_OUT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The selected index of this list is compared with Enum_OutType and stored as OUTType
        ' directly, so each of the three string arrays must list the action types in enum order.
        Cbo_ActionType.Items.Clear()

        ' InitValue(1) picks the label set: 0 gives Simplified Chinese, 2 gives Traditional
        ' Chinese, and any other value gives English. The same test recurs in SelectedIndexChanged
        ' for the number label.
        If InitValue(1) = 0 Then
            Cbo_ActionType.Items.AddRange(PLC_Define.Str_OUTType_C)

            Me.Text = "结果"
            Lbl_ConditionType.Text = "结果类型"
            Lbl_Value1.Text = "报警"
            Btn_OK.Text = "确定"
            Btn_Cancel.Text = "取消"
            TSPShutdown.Text = "停机报警"
            TSPTripAndShowndown.Text = "跳闸停机"
            TSPTrip.Text = "跳闸报警"
            TSPWarn.Text = "警告报警"
        ElseIf InitValue(1) = 2 Then
            Cbo_ActionType.Items.AddRange(PLC_Define.Str_OUTType_TW)

            Me.Text = "結果"
            Lbl_ConditionType.Text = "結果類型"
            Lbl_Value1.Text = "報警"
            Btn_OK.Text = "確定"
            Btn_Cancel.Text = "取消"
            TSPShutdown.Text = "停機報警"
            TSPTripAndShowndown.Text = "跳閘停機"
            TSPTrip.Text = "跳閘報警"
            TSPWarn.Text = "警告報警"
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
            TSPWarn.Text = "Warn"
        End If


        ' After Items.Clear the list has no selection, so assigning a valid index here raises
        ' SelectedIndexChanged, which loads the panel and the stored number. An OUTType outside
        ' the list's range throws ArgumentOutOfRangeException.
        Cbo_ActionType.SelectedIndex = EditNode.OUTType

        ' Each submenu mirrors one PLCAlarmStr group: 0 for shutdown, 1 for trip and stop, 2 for
        ' trip and 3 for warn. Entries whose text contains "Reserved" or "保留" are skipped, and the
        ' alarm key rides in Tag so that a click can hand both text and key to cboAlarm.
        Dim shutdown As New List(Of ToolStripMenuItem)
        For Each item As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(0)
            If item.Value.Contains("Reserved") = False And item.Value.Contains("保留") = False Then
                Dim sp As New ToolStripMenuItem(item.Value)
                sp.Tag = item.Key
                shutdown.Add(sp)
            End If
        Next
        ' Clearing before AddRange leaves the submenu holding only the freshly built entries.
        TSPShutdown.DropDownItems.Clear()
        TSPShutdown.DropDownItems.AddRange(shutdown.ToArray)

        Dim tripandstop As New List(Of ToolStripMenuItem)
        For Each item As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(1)
            If item.Value.Contains("Reserved") = False And item.Value.Contains("保留") = False Then
                Dim sp As New ToolStripMenuItem(item.Value)
                sp.Tag = item.Key
                tripandstop.Add(sp)
            End If
        Next
        TSPTripAndShowndown.DropDownItems.Clear()
        TSPTripAndShowndown.DropDownItems.AddRange(tripandstop.ToArray)


        Dim trip As New List(Of ToolStripMenuItem)
        For Each item As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(2)
            If item.Value.Contains("Reserved") = False And item.Value.Contains("保留") = False Then
                Dim sp As New ToolStripMenuItem(item.Value)
                sp.Tag = item.Key
                trip.Add(sp)
            End If
        Next
        TSPTrip.DropDownItems.Clear()
        TSPTrip.DropDownItems.AddRange(trip.ToArray)


        Dim warn As New List(Of ToolStripMenuItem)
        For Each item As PLC_Define.AlarmItem In PLC_Define.PLCAlarmStr(3)
            If item.Value.Contains("Reserved") = False And item.Value.Contains("保留") = False Then
                Dim sp As New ToolStripMenuItem(item.Value)
                sp.Tag = item.Key
                warn.Add(sp)
            End If
        Next
        TSPWarn.DropDownItems.Clear()
        TSPWarn.DropDownItems.AddRange(warn.ToArray)

    End Sub
    Private Sub Cbo_ActionType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo_ActionType.SelectedIndexChanged

        ' Each case shows the picture for the type, sets the range before assigning Value, and
        ' reloads the number from EditNode. NumericUpDown throws if Value lies outside
        ' Minimum..Maximum, which is why the range comes first. Because the number is reloaded,
        ' switching type discards any number typed but not yet confirmed. Cases with no match,
        ' such as index -1, change nothing.
        Select Case Cbo_ActionType.SelectedIndex
            Case Enum_OutType.SetFlag
                Pic1.Image = My.Resources.Resources.SetFlag
                ' Flags allow 1 to 40 on screen, so a stored FlagValue must be 0..39. For example,
                ' FlagValue 0 shows as 1 and 39 shows as 40, while 40 would throw.
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40

                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "标志"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"

                End If

                ' All four flag types share FlagValue, so switching among them keeps the same flag
                ' number.
                Nud_Counter.Value = EditNode.FlagValue + 1

            Case Enum_OutType.ResetFlag
                Pic1.Image = My.Resources.Resources.ResetFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40

                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "标志"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"

                End If

                Nud_Counter.Value = EditNode.FlagValue + 1

            Case Enum_OutType.ToggleFlag
                Pic1.Image = My.Resources.Resources.ToggleFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40

                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "标志"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"

                End If

                Nud_Counter.Value = EditNode.FlagValue + 1

            Case Enum_OutType.DriveFlag
                Pic1.Image = My.Resources.Resources.DriveFlag
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 40

                Pnl_Counter.Visible = True
                Panel2.Visible = False

                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "标志"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "標誌"
                Else
                    Lbl_Counter.Text = "Flag#"

                End If

                Nud_Counter.Value = EditNode.FlagValue + 1

            Case Enum_OutType.IncrementCounter
                Pic1.Image = My.Resources.Resources.IncrementCounter
                ' Counters, timers and functions all allow 1 to 20 on screen, so their stored
                ' values must lie in 0..19.
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20

                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"

                End If

                ' The three counter types share CounterValue, just as the flag types share
                ' FlagValue.
                Nud_Counter.Value = EditNode.CounterValue + 1

            Case Enum_OutType.DecrementCounter
                Pic1.Image = My.Resources.Resources.DecrementCounter
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20

                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"

                End If

                Nud_Counter.Value = EditNode.CounterValue + 1

            Case Enum_OutType.ResetCounter
                Pic1.Image = My.Resources.Resources.ResetCounter
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20

                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "计数器"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "計數器"
                Else
                    Lbl_Counter.Text = "Counter#"

                End If

                Nud_Counter.Value = EditNode.CounterValue + 1

            Case Enum_OutType.Delay
                Pic1.Image = My.Resources.Resources.Delay
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20

                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "定时器"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "定時器"
                Else
                    Lbl_Counter.Text = "Timer#"

                End If

                Nud_Counter.Value = EditNode.TimerValue + 1

            Case Enum_OutType.TriggerFunction
                Pic1.Image = My.Resources.Resources.TriggerFunction
                Nud_Counter.Minimum = 1
                Nud_Counter.Maximum = 20

                Pnl_Counter.Visible = True
                Panel2.Visible = False
                If InitValue(1) = 0 Then
                    Lbl_Counter.Text = "功能函数"
                ElseIf InitValue(1) = 2 Then
                    Lbl_Counter.Text = "功能函數"
                Else
                    Lbl_Counter.Text = "Function#"

                End If

                Nud_Counter.Value = EditNode.FunValue + 1

            ' Alarm reset hides the number panel and shows the alarm picker instead. Text shows
            ' the name returned by GetAlarmValue, and Tag keeps the raw AlarmValue that Btn_OK
            ' reads back.
            Case Enum_OutType.ResetAlarm
                Pic1.Image = My.Resources.Resources.ResetAlarm

                Pnl_Counter.Visible = False
                Panel2.Visible = True

                cboAlarm.Text = PLC_Define.GetAlarmValue(EditNode.AlarmValue)
                cboAlarm.Tag = EditNode.AlarmValue
        End Select

    End Sub
    ''' <summary>
    ''' Stores OUTType, then updates only the field matching the type, converting the one-based box
    ''' value back to zero-based. Fields belonging to other types keep their old values. The caption
    ''' is the number label plus the shown number: in English mode, a box value of 5 for a flag
    ''' stores FlagValue 4 and the caption "Flag# 5". An index that matches no case still updates
    ''' OUTType but nothing else.
    ''' </summary>
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        EditNode.OUTType = Cbo_ActionType.SelectedIndex
        Select Case Cbo_ActionType.SelectedIndex
            Case Enum_OutType.SetFlag, Enum_OutType.ResetFlag, Enum_OutType.ToggleFlag, Enum_OutType.DriveFlag
                EditNode.FlagValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case Enum_OutType.IncrementCounter, Enum_OutType.DecrementCounter, Enum_OutType.ResetCounter
                EditNode.CounterValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case Enum_OutType.Delay
                EditNode.TimerValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value
            Case Enum_OutType.TriggerFunction
                EditNode.FunValue = Nud_Counter.Value - 1
                EditNode.LblTop.Text = Lbl_Counter.Text & " " & Nud_Counter.Value

            Case Enum_OutType.ResetAlarm
                ' Tag holds either the AlarmValue loaded from the node or the Key from a clicked
                ' menu item, and CInt turns either back into the number stored on the node.
                EditNode.AlarmValue = CInt(cboAlarm.Tag)
                EditNode.LblTop.Text = cboAlarm.Text
        End Select

        ' Setting DialogResult closes a modal dialog and reports OK to the caller.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Returns Cancel without touching EditNode, so the node keeps every value it had.
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    ''' <summary>
    ''' Swallowing every key stops cboAlarm's text from being typed over. As a result, Text and Tag
    ''' change only together, through the alarm submenus.
    ''' </summary>
    Private Sub cboAlarm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboAlarm.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Opens ContextMenuStrip1 at a point computed from the form's location, the click's X and the
    ''' box's bottom edge, plus fixed offsets.
    ''' </summary>
    Private Sub cboAlarm_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboAlarm.MouseClick

        ContextMenuStrip1.Show(Me.Location.X + e.X + 50, Me.Location.Y + cboAlarm.Top + cboAlarm.Height + 62)

    End Sub

    ''' <summary>
    ''' All four submenu handlers work the same way: they copy the picked item's text for display
    ''' and its Tag, the alarm key set in Load, for Btn_OK to read.
    ''' </summary>
    Private Sub TSPShutdown_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPShutdown.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPTripAndShowndown_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPTripAndShowndown.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPTrip_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPTrip.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub

    Private Sub TSPWarn_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSPWarn.DropDownItemClicked
        cboAlarm.Text = e.ClickedItem.Text
        cboAlarm.Tag = e.ClickedItem.Tag
    End Sub
End Class
