''' <summary>
''' Edits fourteen parameters stored in BigConfig_2400.ConfigList entries 21–27 and 48–54, each
''' through a MyConAdjust control, plus four pairs of checkboxes tied to entries 21, 24, 48 and 51
''' through readLevel/writeLevel against entry 95 of BigConfig_5000 and BigConfig_5500. ReadValue
''' copies stored IndataValue into the controls, and WriteValue copies them back when the form
''' closes or is re-enabled with ReadValueFlag false. Timer1 shows each entry's ModValue while a
''' connection is up. A Set click sends one value by placing it in JZDataBuf and setting
''' ComCmd.WriteJZData to Addr_Config_Sync plus the entry index. ComCmd.ReadSyncConfig is True from
''' Load until FormClosing.
''' </summary>
Public Class Frm_LoadCtrl
    Private Sub Frm_LoadCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
        ' QXShow runs again in EnabledChanged, so whatever it sets on these three panels is
        ' refreshed each time the form becomes enabled again.
        QXShow(Panel2, Panel7, Panel8)
        ReadValue()
        ' The timer starts only after ReadValue has filled the controls, so the first tick shows
        ' live values next to track values that are already loaded.
        Timer1.Enabled = True
        ' The flag stays True for the life of this form and is cleared in FormClosing.
        NorleNix.Common.ComCmd.ReadSyncConfig = True
    End Sub

    Private Sub Frm_LoadCtrl_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Acts only when the form becomes enabled, not when it is disabled.
        If Me.Enabled Then
            QXShow(Panel2, Panel7, Panel8)
            ' ReadValueFlag picks the direction: True reloads the controls from BigConfig_2400,
            ' False saves the current control values into it.
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_LoadCtrl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '关闭窗体执行 
        WriteValue()
        ' Stopping the timer first means no tick writes to the controls after the form starts
        ' closing.
        Timer1.Enabled = False
        NorleNix.Common.ComCmd.ReadSyncConfig = False
    End Sub

#Region "向界面发送数据"
    ''' <summary>
    ''' Each control is filled in turn inside one Try with an empty Catch, so an exception at any
    ''' step ends the copy there. Later controls keep their earlier values, and nothing is reported.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Each pair uses the same BigConfig_2400 entry. The even-numbered box (the Technician
            ' label) is checked against BigConfig_5000 entry 95, and the odd-numbered box
            ' (Operator) against BigConfig_5500 entry 95.
            CheckBox4.Checked = readLevel(BigConfig_2400, 21, BigConfig_5000, 95)
            CheckBox3.Checked = readLevel(BigConfig_2400, 21, BigConfig_5500, 95)

            CheckBox6.Checked = readLevel(BigConfig_2400, 24, BigConfig_5000, 95)
            CheckBox5.Checked = readLevel(BigConfig_2400, 24, BigConfig_5500, 95)

            CheckBox8.Checked = readLevel(BigConfig_2400, 48, BigConfig_5000, 95)
            CheckBox7.Checked = readLevel(BigConfig_2400, 48, BigConfig_5500, 95)

            CheckBox10.Checked = readLevel(BigConfig_2400, 51, BigConfig_5000, 95)
            CheckBox9.Checked = readLevel(BigConfig_2400, 51, BigConfig_5500, 95)

            ' Entries 21–27 map in order to MyConAdjust2–8.
            MyConAdjust2.CTrackValue = BigConfig_2400.ConfigList(21).IndataValue
            MyConAdjust3.CTrackValue = BigConfig_2400.ConfigList(22).IndataValue
            MyConAdjust4.CTrackValue = BigConfig_2400.ConfigList(23).IndataValue
            MyConAdjust5.CTrackValue = BigConfig_2400.ConfigList(24).IndataValue
            MyConAdjust6.CTrackValue = BigConfig_2400.ConfigList(25).IndataValue
            MyConAdjust7.CTrackValue = BigConfig_2400.ConfigList(26).IndataValue
            MyConAdjust8.CTrackValue = BigConfig_2400.ConfigList(27).IndataValue

            ' Entries 48–50 map to MyConAdjust11, 10 and 9, and 51–54 to MyConAdjust15, 14, 13 and
            ' 12. WriteValue, Timer1_Tick and the Set handler's Select Case must all keep this
            ' same mapping.
            MyConAdjust11.CTrackValue = BigConfig_2400.ConfigList(48).IndataValue
            MyConAdjust10.CTrackValue = BigConfig_2400.ConfigList(49).IndataValue
            MyConAdjust9.CTrackValue = BigConfig_2400.ConfigList(50).IndataValue
            MyConAdjust15.CTrackValue = BigConfig_2400.ConfigList(51).IndataValue
            MyConAdjust14.CTrackValue = BigConfig_2400.ConfigList(52).IndataValue
            MyConAdjust13.CTrackValue = BigConfig_2400.ConfigList(53).IndataValue
            MyConAdjust12.CTrackValue = BigConfig_2400.ConfigList(54).IndataValue
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "读取控件的值"
    ''' <summary>
    ''' Mirrors ReadValue and is wrapped in the same empty Try/Catch, so a failure part way through
    ''' leaves only the earlier entries updated.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' Checkbox states are written back only when UserQX is 9. Otherwise changes to the
            ' checkboxes are discarded on save, while the track values below are still saved.
            If NorleNix.Common.UserQX = 9 Then
                ' The last argument is 3 for the pairs on entries 21 and 48 and 4 for the pairs on
                ' entries 24 and 51. Both members of a pair pass the same number.
                writeLevel(BigConfig_2400, 21, BigConfig_5000, 95, CheckBox4.Checked, 3)
                writeLevel(BigConfig_2400, 21, BigConfig_5500, 95, CheckBox3.Checked, 3)

                writeLevel(BigConfig_2400, 24, BigConfig_5000, 95, CheckBox6.Checked, 4)
                writeLevel(BigConfig_2400, 24, BigConfig_5500, 95, CheckBox5.Checked, 4)

                writeLevel(BigConfig_2400, 48, BigConfig_5000, 95, CheckBox8.Checked, 3)
                writeLevel(BigConfig_2400, 48, BigConfig_5500, 95, CheckBox7.Checked, 3)

                writeLevel(BigConfig_2400, 51, BigConfig_5000, 95, CheckBox10.Checked, 4)
                writeLevel(BigConfig_2400, 51, BigConfig_5500, 95, CheckBox9.Checked, 4)
            End If

            ' Runs for every user level and copies back each track value, including ones the user
            ' did not touch.
            BigConfig_2400.ConfigList(21).IndataValue = MyConAdjust2.CTrackValue
            BigConfig_2400.ConfigList(22).IndataValue = MyConAdjust3.CTrackValue
            BigConfig_2400.ConfigList(23).IndataValue = MyConAdjust4.CTrackValue
            BigConfig_2400.ConfigList(24).IndataValue = MyConAdjust5.CTrackValue
            BigConfig_2400.ConfigList(25).IndataValue = MyConAdjust6.CTrackValue
            BigConfig_2400.ConfigList(26).IndataValue = MyConAdjust7.CTrackValue
            BigConfig_2400.ConfigList(27).IndataValue = MyConAdjust8.CTrackValue

            BigConfig_2400.ConfigList(48).IndataValue = MyConAdjust11.CTrackValue
            BigConfig_2400.ConfigList(49).IndataValue = MyConAdjust10.CTrackValue
            BigConfig_2400.ConfigList(50).IndataValue = MyConAdjust9.CTrackValue
            BigConfig_2400.ConfigList(51).IndataValue = MyConAdjust15.CTrackValue
            BigConfig_2400.ConfigList(52).IndataValue = MyConAdjust14.CTrackValue
            BigConfig_2400.ConfigList(53).IndataValue = MyConAdjust13.CTrackValue
            BigConfig_2400.ConfigList(54).IndataValue = MyConAdjust12.CTrackValue
        Catch ex As Exception

        End Try


    End Sub
#End Region

#Region "多语言"
    ''' <summary>
    ''' Sets only captions and button text, never values. Any Language value other than the two
    ''' Chinese ones falls through to the English branch. It is Public, so other code can call it to
    ''' relabel an open form.
    ''' </summary>
    Public Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            '如果是中文
            CheckBox4.Text = ("技术员")
            CheckBox6.Text = ("技术员")
            CheckBox8.Text = ("技术员")
            CheckBox10.Text = ("技术员")

            CheckBox3.Text = ("操作员")
            CheckBox5.Text = ("操作员")
            CheckBox7.Text = ("操作员")
            CheckBox9.Text = ("操作员")


            ' Group and control captions follow the same grouping as the entries: GroupBox2 and 4
            ' hold entries 21–27, and GroupBox5 and 6 hold entries 48–54.
            GroupBox3.Text = ("有功功率控制")
            GroupBox2.Text = ("GOV负载模拟量")
            MyConAdjust2.CName = ("增益")
            MyConAdjust2.CBtnText = ("设置")
            MyConAdjust3.CName = ("稳定度")
            MyConAdjust3.CBtnText = ("设置")
            MyConAdjust4.CName = ("变化率")
            MyConAdjust4.CBtnText = ("设置")
            GroupBox4.Text = ("GOV负载继电器")
            MyConAdjust5.CName = ("调节周期")
            MyConAdjust5.CBtnText = ("设置")
            MyConAdjust6.CName = ("最小脉冲")
            MyConAdjust6.CBtnText = ("设置")
            MyConAdjust7.CName = ("增益")
            MyConAdjust7.CBtnText = ("设置")
            MyConAdjust8.CName = ("不工作区")
            MyConAdjust8.CBtnText = ("设置")

            GroupBox1.Text = ("无功功率控制")
            GroupBox5.Text = ("AVR负载模拟量")
            MyConAdjust11.CName = ("增益")
            MyConAdjust11.CBtnText = ("设置")
            MyConAdjust10.CName = ("稳定度")
            MyConAdjust10.CBtnText = ("设置")
            MyConAdjust9.CName = ("变化率")
            MyConAdjust9.CBtnText = ("设置")
            GroupBox6.Text = ("AVR负载继电器")
            MyConAdjust15.CName = ("调节周期")
            MyConAdjust15.CBtnText = ("设置")
            MyConAdjust14.CName = ("最小脉冲")
            MyConAdjust14.CBtnText = ("设置")
            MyConAdjust13.CName = ("增益")
            MyConAdjust13.CBtnText = ("设置")
            MyConAdjust12.CName = ("不工作区")
            MyConAdjust12.CBtnText = ("设置")

        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            '如果是繁体

            CheckBox4.Text = "技術員"
            CheckBox6.Text = "技術員"
            CheckBox8.Text = "技術員"
            CheckBox10.Text = "技術員"

            CheckBox3.Text = "操作員"
            CheckBox5.Text = "操作員"
            CheckBox7.Text = "操作員"
            CheckBox9.Text = "操作員"

            GroupBox3.Text = "有功功率控制"
            GroupBox2.Text = "GOV負載模擬量"
            MyConAdjust2.CName = ("增益")
            MyConAdjust2.CBtnText = ("設置")
            MyConAdjust3.CName = ("穩定度")
            MyConAdjust3.CBtnText = ("設置")
            MyConAdjust4.CName = ("變化率")
            MyConAdjust4.CBtnText = ("設置")
            GroupBox4.Text = ("GOV負載繼電器")
            MyConAdjust5.CName = ("調節周期")
            MyConAdjust5.CBtnText = ("設置")
            MyConAdjust6.CName = ("最小脉衝")
            MyConAdjust6.CBtnText = ("設置")
            MyConAdjust7.CName = ("增益")
            MyConAdjust7.CBtnText = ("設置")
            MyConAdjust8.CName = ("不工作區")
            MyConAdjust8.CBtnText = ("設置")

            GroupBox1.Text = ("無功功率控制")
            GroupBox5.Text = ("AVR負載模擬量")
            MyConAdjust11.CName = ("增益")
            MyConAdjust11.CBtnText = ("設置")
            MyConAdjust10.CName = ("穩定度")
            MyConAdjust10.CBtnText = ("設置")
            MyConAdjust9.CName = ("變化率")
            MyConAdjust9.CBtnText = ("設置")
            GroupBox6.Text = ("AVR負載繼電器")
            MyConAdjust15.CName = ("調節周期")
            MyConAdjust15.CBtnText = ("設置")
            MyConAdjust14.CName = ("最小脉衝")
            MyConAdjust14.CBtnText = ("設置")
            MyConAdjust13.CName = ("增益")
            MyConAdjust13.CBtnText = ("設置")
            MyConAdjust12.CName = ("不工作區")
            MyConAdjust12.CBtnText = ("設置")

        Else
            '英语

            CheckBox4.Text = "Technician"
            CheckBox6.Text = "Technician"
            CheckBox8.Text = "Technician"
            CheckBox10.Text = "Technician"

            CheckBox3.Text = "Operator"
            CheckBox5.Text = "Operator"
            CheckBox7.Text = "Operator"
            CheckBox9.Text = "Operator"

            GroupBox3.Text = "Active Power Control"
            GroupBox2.Text = "GOV Load Analog"
            MyConAdjust2.CName = ("Gain")
            MyConAdjust2.CBtnText = ("Set")
            MyConAdjust3.CName = ("Stability")
            MyConAdjust3.CBtnText = ("Set")
            MyConAdjust4.CName = ("Change Rate")
            MyConAdjust4.CBtnText = ("Set")
            GroupBox4.Text = ("GOV Phase Relay")
            MyConAdjust5.CName = ("Adjust Cycle")
            MyConAdjust5.CBtnText = ("Set")
            MyConAdjust6.CName = ("Pulse Min")
            MyConAdjust6.CBtnText = ("Set")
            MyConAdjust7.CName = ("Gain")
            MyConAdjust7.CBtnText = ("Set")
            MyConAdjust8.CName = ("Dead Band")
            MyConAdjust8.CBtnText = ("Set")

            GroupBox1.Text = ("Reactive Power Control")
            GroupBox5.Text = ("AVR Load Analog")
            MyConAdjust11.CName = ("Gain")
            MyConAdjust11.CBtnText = ("Set")
            MyConAdjust10.CName = ("Stability")
            MyConAdjust10.CBtnText = ("Set")
            MyConAdjust9.CName = ("Change Rate")
            MyConAdjust9.CBtnText = ("Set")
            GroupBox6.Text = ("AVR Load Relay")
            MyConAdjust15.CName = ("Adjust Cycle")
            MyConAdjust15.CBtnText = ("Set")
            MyConAdjust14.CName = ("Pulse Min")
            MyConAdjust14.CBtnText = ("Set")
            MyConAdjust13.CName = ("Gain")
            MyConAdjust13.CBtnText = ("Set")
            MyConAdjust12.CName = ("Dead Band")
            MyConAdjust12.CBtnText = ("Set")

        End If
    End Sub
#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' In VB, = binds tighter than Or, so this reads MainConn Or (UsbConn = 1) Or (UsbConn =
        ' 3). Any other UsbConn value with MainConn false shows placeholders.
        If (NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = 1 Or NorleNix.Common.UsbConn = 3) Then
            ' Displays ModValue, which is separate from the IndataValue that ReadValue loads. The
            ' shown reading and the track value can therefore differ until a Set takes effect.
            MyConAdjust2.CShow = BigConfig_2400.ConfigList(21).ModValue
            MyConAdjust3.CShow = BigConfig_2400.ConfigList(22).ModValue
            MyConAdjust4.CShow = BigConfig_2400.ConfigList(23).ModValue
            MyConAdjust5.CShow = BigConfig_2400.ConfigList(24).ModValue
            MyConAdjust6.CShow = BigConfig_2400.ConfigList(25).ModValue
            MyConAdjust7.CShow = BigConfig_2400.ConfigList(26).ModValue
            ' Entries 27 and 54 are displayed in tenths. For example, a ModValue of 25 becomes 2.5
            ' and is formatted as "2.5", and 7 becomes "0.7".
            MyConAdjust8.CShow = Format(BigConfig_2400.ConfigList(27).ModValue / 10, "0.0")

            MyConAdjust11.CShow = BigConfig_2400.ConfigList(48).ModValue
            MyConAdjust10.CShow = BigConfig_2400.ConfigList(49).ModValue
            MyConAdjust9.CShow = BigConfig_2400.ConfigList(50).ModValue
            MyConAdjust15.CShow = BigConfig_2400.ConfigList(51).ModValue
            MyConAdjust14.CShow = BigConfig_2400.ConfigList(52).ModValue
            MyConAdjust13.CShow = BigConfig_2400.ConfigList(53).ModValue
            MyConAdjust12.CShow = Format(BigConfig_2400.ConfigList(54).ModValue / 10, "0.0")
        Else
            ' Every control gets the same placeholder, so old readings are not left on screen
            ' after the connection drops.
            MyConAdjust2.CShow = "---"
            MyConAdjust3.CShow = "---"
            MyConAdjust4.CShow = "---"
            MyConAdjust5.CShow = "---"
            MyConAdjust6.CShow = "---"
            MyConAdjust7.CShow = "---"
            MyConAdjust8.CShow = "---"

            MyConAdjust11.CShow = "---"
            MyConAdjust10.CShow = "---"
            MyConAdjust9.CShow = "---"
            MyConAdjust15.CShow = "---"
            MyConAdjust14.CShow = "---"
            MyConAdjust13.CShow = "---"
            MyConAdjust12.CShow = "---"
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all fourteen Set buttons. It tells them apart by the sender's Name and
    ''' sends a single value per click.
    ''' </summary>
    Private Sub MyConAdjust1_myButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyConAdjust2.myButton1_Click, MyConAdjust3.myButton1_Click, MyConAdjust4.myButton1_Click, MyConAdjust5.myButton1_Click, MyConAdjust6.myButton1_Click, MyConAdjust7.myButton1_Click, MyConAdjust8.myButton1_Click, MyConAdjust9.myButton1_Click, MyConAdjust10.myButton1_Click, MyConAdjust11.myButton1_Click, MyConAdjust12.myButton1_Click, MyConAdjust13.myButton1_Click, MyConAdjust14.myButton1_Click, MyConAdjust15.myButton1_Click
        Dim str As UserControl.MyConAdjust
        str = CType(sender, UserControl.MyConAdjust)
        ' A positive WriteJZData means an earlier write has not yet been cleared. The click is
        ' then dropped without touching the buffer, so the user must click again later.
        If NorleNix.Common.ComCmd.WriteJZData > 0 Then Exit Sub
        ' ReDim without Preserve replaces the buffer with a single element, throwing away any
        ' earlier contents.
        ReDim JZDataBuf(0)
        ' The buffer is filled before the address is set. By the time WriteJZData becomes
        ' non-zero, the value is already in place.
        JZDataBuf(0) = str.CTrackValue
        ' The offsets match the ConfigList indexes used in ReadValue. For example, a click on
        ' MyConAdjust10 (entry 49) sets WriteJZData to Addr_Config_Sync + 49. A sender matching no
        ' case leaves WriteJZData unchanged, though the buffer has already been overwritten.
        Select Case str.Name

            Case MyConAdjust2.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 21
            Case MyConAdjust3.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 22
            Case MyConAdjust4.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 23
            Case MyConAdjust5.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 24
            Case MyConAdjust6.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 25
            Case MyConAdjust7.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 26
            Case MyConAdjust8.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 27

            Case MyConAdjust11.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 48
            Case MyConAdjust10.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 49
            Case MyConAdjust9.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 50
            Case MyConAdjust15.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 51
            Case MyConAdjust14.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 52
            Case MyConAdjust13.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 53
            Case MyConAdjust12.Name
                NorleNix.Common.ComCmd.WriteJZData = Addr_Config_Sync + 54

        End Select
    End Sub


End Class
