' Mirrors a controller's front panel. Almost invisible labels laid over a panel picture act as
' buttons, and a timer repaints LED pictures and status text from RealTimeData. Load puts the
' labels and LED pictures inside PictureBox1, raises the ComCmd.RLCDDisPlay and RModeConfig flags
' and starts TmrDisplay. FormClosed clears the display flag and stops the timer. A label click
' only stores a command code in ComCmd.RemoteControl. InitValue(1) picks the text set: 0 gives
' simplified Chinese, 2 traditional Chinese and 1 English, both for tooltips and for the state
' text.
Imports NorleNix
Imports NorleNix.Define

Public Class Frm_面板9120
    Dim LCDDisEnd As Boolean '当前板 lcd 显示结束,下一个显示的标志.

    ''' <summary>
    ''' Undoes what Load set up. RLCDDisPlay goes back to False, and the timer stops so no tick
    ''' writes to the controls of a closing form.
    ''' </summary>
    Private Sub Frm_面板_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.RLCDDisPlay = False
        TmrDisplay.Enabled = False
    End Sub

    Private Sub Frm_面板_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Putting each label in PictureBox1.Controls makes PictureBox1 its parent. A label with an
        ' alpha BackColor then lets the panel picture show through, not the form. Alpha 1 keeps
        ' the label almost invisible but still clickable, and the mouse handlers raise it to 20 on
        ' hover and 40 on click.
        Dim LabList() As Label = {Label1, Label2, Label3, Label7, Label8, Label10, Label11} ' 安装 Label到 PictureBox1上.
        For Each lab As Label In LabList
            lab.BackColor = Color.FromArgb(1, 0, 0, 0)
            PictureBox1.Controls.Add(lab)
        Next

        ' The LED pictures are moved into PictureBox1 as well, so they draw over the panel picture
        ' and not behind it.
        PictureBox1.Controls.Add(PictureBox7) ' 同步7Led
        PictureBox1.Controls.Add(PictureBox8)  ' P1
        PictureBox1.Controls.Add(PictureBox9)  ' P3
        PictureBox1.Controls.Add(PictureBox10)  ' P2
        PictureBox1.Controls.Add(PictureBox2)  ' Initial LED
        PictureBox1.Controls.Add(PictureBox4)  ' All states
        PictureBox1.Controls.Add(PictureBox3)  ' remote control
        PictureBox1.Controls.Add(PictureBox6)  ' GprsMsg
        ' The flags are raised and the timer is enabled only after every control has been placed
        ' on PictureBox1, so the first tick draws onto the final layout.
        ComCmd.RLCDDisPlay = True
        LCDDisEnd = True ' 确保第一次不延时东西也可以刷新.
        TmrDisplay.Enabled = True
        ComCmd.RModeConfig = True
    End Sub

    ''' <summary>
    ''' On hover, the label shows a hand cursor and a darker shade (alpha 20), and the tooltip text
    ''' is chosen by language and label name. ContorlType changes what Label2 and Label3 mean. With
    ''' 0 they are generator and mains open/close toggles; with any other value they are generator
    ''' close and generator open. If InitValue(1) is not 0, 1 or 2, Stl stays empty and the tooltip
    ''' has no text.
    ''' </summary>
    Private Sub Multicontrols_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label7.MouseEnter, _
        Label8.MouseEnter, Label10.MouseEnter, Label11.MouseEnter
        Dim Stl As String = ""
        Dim lab As Label
        lab = sender
        If ContorlType = 0 Then
            lab.Cursor = Cursors.Hand
        Else
            If lab.Name <> "Label9" Then
                lab.Cursor = Cursors.Hand
            End If
        End If
        lab.BackColor = Color.FromArgb(20, 0, 0, 0)
        If InitValue(1) = 0 Then '中文界面，其他为英文
            Select Case lab.Name
                Case "Label1" : Stl = "开机"
                Case "Label2" : Stl = IIf(ContorlType = 0, "发电合/分闸", "发电合闸")
                Case "Label3" : Stl = IIf(ContorlType = 0, "市电合/分闸", "发电分闸")
                Case "Label4" : Stl = "上翻"
                Case "Label5" : Stl = "确定"
                Case "Label6" : Stl = "下翻"
                Case "Label7" : Stl = "停机"
                Case "Label8" : Stl = "手动"
                Case "Label9" : Stl = IIf(ContorlType = 0, "手动试机", "")
                Case "Label10" : Stl = "自动"
                Case "Label11" : Stl = "消音"
                Case "Label12" : Stl = "公共报警"
                Case "Label13" : Stl = "机组运行"
            End Select
        ElseIf InitValue(1) = 2 Then
            Select Case lab.Name
                Case "Label1" : Stl = "開機"
                Case "Label2" : Stl = IIf(ContorlType = 0, "發電合/分閘", "發電合閘")
                Case "Label3" : Stl = IIf(ContorlType = 0, "市電合/分閘", "發電分閘")
                Case "Label4" : Stl = "上翻"
                Case "Label5" : Stl = "確定"
                Case "Label6" : Stl = "下翻"
                Case "Label7" : Stl = "停機"
                Case "Label8" : Stl = "手動"
                Case "Label9" : Stl = IIf(ContorlType = 0, "手動試機", "")
                Case "Label10" : Stl = "自動"
                Case "Label11" : Stl = "消音"
                Case "Label12" : Stl = "公共報警"
                Case "Label13" : Stl = "機組運行"
            End Select
        ElseIf InitValue(1) = 1 Then
            Select Case lab.Name
                Case "Label1" : Stl = "Start"
                Case "Label2" : Stl = IIf(ContorlType = 0, "Gen Open/Close", "Gen Close")
                Case "Label3" : Stl = IIf(ContorlType = 0, "Mains Open/Close", "Gen Open")
                Case "Label4" : Stl = "PageUp"
                Case "Label5" : Stl = "Confirm"
                Case "Label6" : Stl = "PageDown"
                Case "Label7" : Stl = "Stop"
                Case "Label8" : Stl = "Manual"
                Case "Label9" : Stl = IIf(ContorlType = 0, "Manual Test", "")
                Case "Label10" : Stl = "Auto"
                Case "Label11" : Stl = "Muffle"
                Case "Label12" : Stl = "Common warn"
                Case "Label13" : Stl = "Run"
            End Select
        End If
        ToolTip1.SetToolTip(lab, Stl)
    End Sub

    ''' <summary>
    ''' Puts the label back to the alpha-1 idle shade and hides its tooltip. This also clears the
    ''' alpha-40 pressed shade left by a click, which otherwise stays until the pointer leaves.
    ''' </summary>
    Private Sub Multicontrols_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label7.MouseLeave, _
         Label8.MouseLeave, Label10.MouseLeave, Label11.MouseLeave
        Dim Lab As Label
        Lab = sender
        Lab.BackColor = Color.FromArgb(1, 0, 0, 0)
        Lab.Cursor = Cursors.Hand
        ToolTip1.Hide(Lab)
    End Sub

    ''' <summary>
    ''' Gives press feedback with an alpha-40 shade, then maps the label name to a ComCtr code and
    ''' stores it in ComCmd.RemoteControl. Nothing in this method sends the code; it only sets the
    ''' shared field.
    ''' </summary>
    Private Sub Multicontrols_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Label1.Click, Label2.Click, Label3.Click, Label7.Click, _
        Label8.Click, Label10.Click, Label11.Click
        Dim Lab As Label
        Lab = sender
        Lab.Cursor = Cursors.Hand
        Lab.BackColor = Color.FromArgb(40, 0, 0, 0)
        Select Case Lab.Name
            Case "Label1" : ComCmd.RemoteControl = ComCtr.START '开机
            Case "Label2" : ComCmd.RemoteControl = ComCtr.GENERATOR_SWITCH '发电合/分闸
            Case "Label3" : ComCmd.RemoteControl = ComCtr.MAINPOWER_SWITCH '市电合/分闸
            Case "Label4" : ComCmd.RemoteControl = ComCtr.ARROWUP_BUTTON_Press  '上翻
            Case "Label5" : ComCmd.RemoteControl = ComCtr.SET_BUTTON_PRESS  '确定
            Case "Label6" : ComCmd.RemoteControl = ComCtr.ARROWDOWN_BUTTON_Press  '下翻
            Case "Label7" : ComCmd.RemoteControl = ComCtr.STOP  '停机
            Case "Label8" : ComCmd.RemoteControl = ComCtr.HandInputMode  '手动
            Case "Label9" : ComCmd.RemoteControl = IIf(ContorlType = 0, ComCtr.TESTSTART, ComCtr.RESERVED)  '手动试机
            Case "Label10" : ComCmd.RemoteControl = ComCtr.AUTO_MODE '自动
            Case "Label11" : ComCmd.RemoteControl = ComCtr.MUTE  '静音
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every timer tick. If either communication error flag is set, all eight LED pictures
    ''' get the same Green_Ulight image, Panel1 is disabled so the buttons cannot be used, and the
    ''' method returns before reading any RealTimeData. Otherwise it refreshes the LEDs and then
    ''' four status groups: engine, remote start, ATS and mains. Each group shows state text and,
    ''' for some states, a countdown.
    ''' </summary>
    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then
            PictureBox2.Image = My.Resources.Green_Ulight
            PictureBox3.Image = My.Resources.Green_Ulight
            PictureBox7.Image = My.Resources.Green_Ulight
            PictureBox6.Image = My.Resources.Green_Ulight
            PictureBox4.Image = My.Resources.Green_Ulight
            PictureBox8.Image = My.Resources.Green_Ulight
            PictureBox9.Image = My.Resources.Green_Ulight
            PictureBox10.Image = My.Resources.Green_Ulight
            Panel1.Enabled = False
            Exit Sub
        End If
        ' Turns the buttons back on at the first tick after the error flags clear, because the
        ' error branch left Panel1 disabled.
        Panel1.Enabled = True
        ' Called on every error-free tick, before the LED and text updates below.
        Common.Check_MonitoringControl()
        '初次化LED
        Common.LedDisplayN(PictureBox2, 0, 11)
        Common.LedDisplayN(PictureBox3, 0, 10)
        Common.LedDisplayN(PictureBox4, 0, 9)
        Common.LedDisplayN(PictureBox9, 43, 3) '显示3#
        Common.LedDisplayN(PictureBox7, 43, 2) '显示为2#
        Common.LedDisplayN(PictureBox6, 43, 5) '显示为5#
        Common.LedDisplayN(PictureBox8, 43, 1) '显示1#
        Common.LedDisplayN(PictureBox9, 43, 3) '显示3#
        Common.LedDisplayN(PictureBox10, 43, &H0) '显示0#initial LED

        If InitValue(1) = 0 Then
            ' Looks for the array index equal to the engine state word RealTimeData(142). If the
            ' value is above UBound, no index matches and the labels keep their previous text. For
            ' example, a value of 3 puts EngState_C(3) in Label132, and a value of 12 in
            ' RealTimeData(143) shows "12s". States 0, 2, 8, 9 and 14 hide the timer label pair.
            For i As Integer = 0 To UBound(EngState_C)
                If i = RealTimeData(142) Then
                    Label132.Text = EngState_C(i)
                    If (i = 0) Or (i = 2) Or (i = 8) Or (i = 9) Or (i = 14) Then
                        Label126.Visible = False : Label133.Visible = False
                    Else
                        Label133.Text = RealTimeData(143) & "s" : Label126.Visible = True : Label133.Visible = True
                    End If
                    Exit For
                End If
            Next
            ' The remote start state is RealTimeData(144) and its timer is RealTimeData(145).
            ' State 0 hides the timer pair, and any other state found in the array shows it.
            For i As Integer = 0 To UBound(RemoteStartState_C)
                If i = RealTimeData(144) Then
                    Label134.Text = RemoteStartState_C(i)
                    If (i = 0) Then
                        Label142.Visible = False : Label135.Visible = False
                    Else
                        ' The raw timer is divided by 20 for the five listed model names and by 10
                        ' for every other model. For a raw 300, that gives "15s" on an HGM9510 and
                        ' "30s" otherwise. CLng rounds halves to even, so a raw 250 on a listed
                        ' model gives 12.5, shown as "12s".
                        If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                            Label135.Text = CLng(RealTimeData(145) / 20) & "s"
                        Else
                            Label135.Text = CLng(RealTimeData(145) / 10) & "s"
                        End If
                        Label142.Visible = True : Label135.Visible = True
                    End If
                    Exit For
                End If
            Next
            ' The ATS state is RealTimeData(146) and its transfer time is RealTimeData(147), shown
            ' without scaling.
            For i As Integer = 0 To UBound(MonitoringControl.ATSState_C)
                If i = RealTimeData(146) Then
                    Label136.Text = MonitoringControl.ATSState_C(i)
                    ' When the text of RealTimeData(170) begins with "95", the time shows only for
                    ' ATS states 1 and 5. For any other value, it is hidden for states 0, 1, 2 and
                    ' 7 to 10 and shown for the rest, so state 1 shows a time only in the "95"
                    ' case.
                    If RealTimeData(170).ToString.StartsWith("95") Then '1079.1
                        If (i = 1 Or i = 5) Then '(485/232)   转换时间(S) 相应的状态不变
                            Label137.Text = RealTimeData(147) & "s"
                            Label103.Visible = True : Label137.Visible = True
                        Else
                            Label103.Visible = False : Label137.Visible = False
                        End If
                    Else
                        If (i = 0 Or i = 1 Or i = 2 Or i = 7 Or i = 8 Or i = 9 Or i = 10) Then
                            Label103.Visible = False : Label137.Visible = False
                        Else
                            Label137.Text = RealTimeData(147) & "s"
                            Label103.Visible = True : Label137.Visible = True
                        End If
                    End If
                    Exit For
                End If
            Next
            ' The mains state is RealTimeData(148) and its timer is RealTimeData(149). States 0
            ' and 2 hide the timer; other states use the same per-model divisor as the remote
            ' start timer.
            For i As Integer = 0 To UBound(MainState_C)
                If i = RealTimeData(148) Then
                    Label138.Text = MainState_C(i)
                    If (i = 0 Or i = 2) Then
                        Label131.Visible = False : Label139.Visible = False
                    Else
                        If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                            Label139.Text = CLng(RealTimeData(149) / 20) & "s"
                        Else
                            Label139.Text = CLng(RealTimeData(149) / 10) & "s"
                        End If
                        Label131.Visible = True : Label139.Visible = True
                    End If
                    Exit For
                End If
            Next
        ElseIf InitValue(1) = 2 Then
            ' Same four groups with the same data indexes, hidden states and divisors, using the
            ' traditional Chinese arrays. A change to one language branch has to be repeated in
            ' the other two, or the languages will show different timers.
            For i As Integer = 0 To UBound(EngState_TW)
                If i = RealTimeData(142) Then
                    Label132.Text = EngState_TW(i)
                    If (i = 0) Or (i = 2) Or (i = 8) Or (i = 9) Or (i = 14) Then
                        Label126.Visible = False : Label133.Visible = False
                    Else
                        Label133.Text = RealTimeData(143) & "s" : Label126.Visible = True : Label133.Visible = True
                    End If
                    Exit For
                End If
            Next
            For i As Integer = 0 To UBound(RemoteStartState_TW)
                If i = RealTimeData(144) Then
                    Label134.Text = RemoteStartState_TW(i)
                    If (i = 0) Then
                        Label142.Visible = False : Label135.Visible = False
                    Else
                        If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                            Label135.Text = CLng(RealTimeData(145) / 20) & "s"
                        Else
                            Label135.Text = CLng(RealTimeData(145) / 10) & "s"
                        End If
                        Label142.Visible = True : Label135.Visible = True
                    End If
                    Exit For
                End If
            Next
            For i As Integer = 0 To UBound(MonitoringControl.ATSState_TW)
                If i = RealTimeData(146) Then
                    Label136.Text = MonitoringControl.ATSState_TW(i)
                    If RealTimeData(170).ToString.StartsWith("95") Then '1079.1
                        If (i = 1 Or i = 5) Then '(485/232)  转换时间(S) 相应的状态不变
                            Label137.Text = RealTimeData(147) & "s"
                            Label103.Visible = True : Label137.Visible = True
                        Else
                            Label103.Visible = False : Label137.Visible = False
                        End If
                    Else
                        If (i = 0 Or i = 1 Or i = 2 Or i = 7 Or i = 8 Or i = 9 Or i = 10) Then
                            Label103.Visible = False : Label137.Visible = False
                        Else
                            Label137.Text = RealTimeData(147) & "s"
                            Label103.Visible = True : Label137.Visible = True
                        End If
                    End If
                    Exit For
                End If
            Next
            For i As Integer = 0 To UBound(MainState_TW)
                If i = RealTimeData(148) Then
                    Label138.Text = MainState_TW(i)
                    If (i = 0 Or i = 2) Then
                        Label131.Visible = False : Label139.Visible = False
                    Else
                        If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                            Label139.Text = CLng(RealTimeData(149) / 20) & "s"
                        Else
                            Label139.Text = CLng(RealTimeData(149) / 10) & "s"
                        End If
                        Label131.Visible = True : Label139.Visible = True
                    End If
                    Exit For
                End If
            Next
        ElseIf InitValue(1) = 1 Then
            ' The English copy.
            For i As Integer = 0 To UBound(EngState_E)
                ' English arrays, with the same indexes and rules as the Chinese branches above.
                If i = RealTimeData(142) Then
                    Label132.Text = EngState_E(i)
                    If (i = 0) Or (i = 2) Or (i = 8) Or (i = 9) Or (i = 14) Then
                        Label126.Visible = False : Label133.Visible = False
                    Else
                        Label133.Text = RealTimeData(143) & "s" : Label126.Visible = True : Label133.Visible = True
                    End If
                    Exit For
                End If
            Next
            For i As Integer = 0 To UBound(RemoteStartState_E)
                If i = RealTimeData(144) Then
                    Label134.Text = RemoteStartState_E(i)
                    If (i = 0) Then
                        Label142.Visible = False : Label135.Visible = False
                    Else
                        If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                            Label135.Text = CLng(RealTimeData(145) / 20) & "s"
                        Else
                            Label135.Text = CLng(RealTimeData(145) / 10) & "s"
                        End If
                        Label142.Visible = True : Label135.Visible = True
                    End If
                    Exit For
                End If
            Next
            For i As Integer = 0 To UBound(MonitoringControl.ATSState_E)
                If i = RealTimeData(146) Then
                    Label136.Text = MonitoringControl.ATSState_E(i)
                    ' Written with ElseIf and not a nested If, but the visibility it gives for
                    ' each ATS state matches the two Chinese branches.
                    If RealTimeData(170).ToString.StartsWith("95") Then
                        If (i = 1 Or i = 5) Then
                            Label137.Text = RealTimeData(147) & "s"
                            Label103.Visible = True : Label137.Visible = True
                        Else
                            Label103.Visible = False : Label137.Visible = False
                        End If
                    ElseIf (i = 0 Or i = 1 Or i = 2 Or i = 7 Or i = 8 Or i = 9 Or i = 10) Then
                        Label103.Visible = False : Label137.Visible = False
                    Else
                        Label137.Text = RealTimeData(147) & "s"
                        Label103.Visible = True : Label137.Visible = True
                    End If
                    Exit For
                End If
            Next
            For i As Integer = 0 To UBound(MainState_E)
                If i = RealTimeData(148) Then
                    Label138.Text = MainState_E(i)
                    If (i = 0 Or i = 2) Then
                        Label131.Visible = False : Label139.Visible = False
                    Else
                        If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                            Label139.Text = CLng(RealTimeData(149) / 20) & "s"
                        Else
                            Label139.Text = CLng(RealTimeData(149) / 10) & "s"
                        End If
                        Label131.Visible = True : Label139.Visible = True
                    End If
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    End Sub

    ''' <summary>
    ''' Centres Panel1 across the form when the form is wider than the panel, and otherwise pins it
    ''' 10 pixels from the left. For a form 801 wide and a panel 600 wide, (801-600)/2 is 100.5.
    ''' Assigning that to the integer Left property rounds it to 100.
    ''' </summary>
    Private Sub Frm_面板_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Width > Panel1.Width Then
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            Panel1.Left = 10
        End If

    End Sub

End Class
