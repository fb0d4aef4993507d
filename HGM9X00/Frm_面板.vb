' Simulates a controller's front panel over a faceplate image and drives it from a timer. On load,
' the button labels and lamp picture boxes are moved onto PictureBox1, ComCmd.RLCDDisPlay and
' ComCmd.RModeConfig are set, and TmrDisplay starts. Each tick does one of two things. If a
' communication error flag is set, it puts every lamp on Green_Ulight and disables Panel1.
' Otherwise it refreshes the lamps, the faceplate and the state and countdown labels from
' RealTimeData, in the language chosen by InitValue(1). Hovering a button label shades it and
' shows a localized tooltip, and clicking it writes a command code into ComCmd.RemoteControl.
' ContorlType 0 or 1 picks which of two layouts is shown.
Imports System.Windows.Forms
Imports HGM9X00.Define
Imports System.Drawing

Partial Public Class Frm_面板
    Dim LCDDisEnd As Boolean
    ''' <summary>
    ''' This reverses the flag that Load set, and it stops the timer so Tick no longer updates
    ''' controls on a form that has closed.
    ''' </summary>
    Private Sub Frm_面板_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.RLCDDisPlay = False
        TmrDisplay.Enabled = False
    End Sub

    Private Sub Frm_面板_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These seven labels are the clickable buttons. Making PictureBox1 their parent lets the
        ' faceplate image show through them, because a WinForms label only blends with its
        ' parent's surface. An alpha of 1 out of 255 keeps each label almost invisible, while
        ' hover (alpha 20) and click (alpha 40) darken it step by step.
        For Each ModLabel As Label In {Label1, Label2, Label3, Label7, Label8, Label10, Label11}
            ModLabel.BackColor = Color.FromArgb(1, 0, 0, 0)
            PictureBox1.Controls.Add(ModLabel)

        Next

        ' The lamp picture boxes are also given PictureBox1 as their parent, so they draw above
        ' the faceplate image and are placed relative to it.
        PictureBox1.Controls.Add(PictureBox7)
        PictureBox1.Controls.Add(PictureBox8)
        PictureBox1.Controls.Add(PictureBox9)
        PictureBox1.Controls.Add(PictureBox10)
        PictureBox1.Controls.Add(PictureBox2)
        PictureBox1.Controls.Add(PictureBox4)
        PictureBox1.Controls.Add(PictureBox3)
        PictureBox1.Controls.Add(PictureBox6)
        ' The flags are set and the timer is enabled only after every control has been given its
        ' parent, so the first Tick finds the lamps already in place.
        ComCmd.RLCDDisPlay = True

        LCDDisEnd = True
        TmrDisplay.Enabled = True
        ComCmd.RModeConfig = True
    End Sub
    ''' <summary>
    ''' This handler covers only the seven labels listed in its Handles clause. When ContorlType is
    ''' 0, every label gets the hand cursor. In the other layout, Label2 is left with whatever
    ''' cursor it already has.
    ''' </summary>
    Private Sub Multicontrols_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label7.MouseEnter, Label3.MouseEnter, Label8.MouseEnter, Label10.MouseEnter, Label11.MouseEnter, Label2.MouseEnter
        Dim toolTipStr As String = ""
        Dim CurrentLabel As Label = CType(sender, Label)

        If ContorlType = 0 Then
            CurrentLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            If Not Label2 Is CurrentLabel Then
                CurrentLabel.Cursor = System.Windows.Forms.Cursors.Hand
            End If
        End If
        ' This hover shade (alpha 20) stays in place until MouseLeave puts alpha 1 back.
        CurrentLabel.BackColor = Color.FromArgb(20, 0, 0, 0)

        ' InitValue(1) picks the tooltip language: 0 gives simplified Chinese, 2 gives traditional
        ' Chinese and 1 gives English. Any other value leaves toolTipStr empty, so the label's
        ' tooltip is set to empty text. The match is on the label's Name string, so renaming a
        ' label in the designer silently drops its tooltip.
        If InitValue(1) = 0 Then
            Select Case CurrentLabel.Name
                Case "Label1"
                    toolTipStr = "开机"
                Case "Label2"
                    ' Label2 and Label3 have two meanings that depend on the layout. For example,
                    ' in English with ContorlType 1, Label2 reads "Gen Close" and Label3 reads
                    ' "Gen Open". With ContorlType 0 they read "Gen Open/Close" and "Mains
                    ' Open/Close". IIf returns an Object, which is converted here to String.
                    toolTipStr = IIf(ContorlType = 0, "发电合/分闸", "发电合闸")
                Case "Label3"
                    toolTipStr = IIf(ContorlType = 0, "市电合/分闸", "发电分闸")
                Case "Label4"
                    toolTipStr = "上翻"
                Case "Label5"
                    toolTipStr = "确定"
                Case "Label6"
                    toolTipStr = "下翻"
                Case "Label7"
                    toolTipStr = "停机"
                Case "Label8"
                    toolTipStr = "手动"
                Case "Label9"
                    toolTipStr = IIf(ContorlType = 0, "手动试机", "")
                Case "Label10"
                    toolTipStr = "自动"
                Case "Label11"
                    toolTipStr = "消音"
                Case "Label12"
                    toolTipStr = "公共报警"
                Case "Label13"
                    toolTipStr = "机组运行"
            End Select
        ElseIf InitValue(1) = 2 Then
            Select Case CurrentLabel.Name
                Case "Label1"
                    toolTipStr = "開機"
                Case "Label2"
                    toolTipStr = IIf(ContorlType = 0, "發電合/分閘", "發電合閘")
                Case "Label3"
                    toolTipStr = IIf(ContorlType = 0, "市電合/分閘", "發電分閘")
                Case "Label4"
                    toolTipStr = "上翻"
                Case "Label5"
                    toolTipStr = "確定"
                Case "Label6"
                    toolTipStr = "下翻"
                Case "Label7"
                    toolTipStr = "停機"
                Case "Label8"
                    toolTipStr = "手動"
                Case "Label9"
                    toolTipStr = IIf(ContorlType = 0, "手動試機", "")
                Case "Label10"
                    toolTipStr = "自動"
                Case "Label11"
                    toolTipStr = "消音"
                Case "Label12"
                    toolTipStr = "公共報警"
                Case "Label13"
                    toolTipStr = "機組運行"
            End Select
        ElseIf InitValue(1) = 1 Then
            Select Case CurrentLabel.Name
                Case "Label1"
                    toolTipStr = "Start"
                Case "Label2"
                    toolTipStr = IIf(ContorlType = 0, "Gen Open/Close", "Gen Close")
                Case "Label3"
                    toolTipStr = IIf(ContorlType = 0, "Mains Open/Close", "Gen Open")
                Case "Label4"
                    toolTipStr = "PageUp"
                Case "Label5"
                    toolTipStr = "Confirm"
                Case "Label6"
                    toolTipStr = "PageDown"
                Case "Label7"
                    toolTipStr = "Stop"
                Case "Label8"
                    toolTipStr = "Manual"
                Case "Label9"
                    toolTipStr = IIf(ContorlType = 0, "Manual Test", "")
                Case "Label10"
                    toolTipStr = "Auto"
                Case "Label11"
                    toolTipStr = "Muffle"
                Case "Label12"
                    toolTipStr = "Common warn"
                Case "Label13"
                    toolTipStr = "Run"

            End Select

        End If
        ' The tooltip is set again on every enter, so a change in language or layout since the
        ' last hover shows up right away.
        ToolTip1.SetToolTip(CurrentLabel, toolTipStr)
    End Sub
    ''' <summary>
    ''' Leaving a label undoes the hover shade, restores the hand cursor and hides the tooltip, so
    ''' it does not linger over another button.
    ''' </summary>
    Private Sub Multicontrols_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label7.MouseLeave, Label3.MouseLeave, Label8.MouseLeave, Label10.MouseLeave, Label11.MouseLeave, Label2.MouseLeave
        Dim CurrentLabel As Label = CType(sender, Label)
        CurrentLabel.BackColor = Color.FromArgb(1, 0, 0, 0)
        CurrentLabel.Cursor = System.Windows.Forms.Cursors.Hand
        ToolTip1.Hide(CurrentLabel)
    End Sub
    ''' <summary>
    ''' A click leaves the darker pressed shade (alpha 40) until the mouse leaves. It then maps the
    ''' label's Name to a command code in ComCmd.RemoteControl. For example, Label1 gives 1, Label7
    ''' gives 2 and Label11 gives &amp;HD (13). Label2 and Label3 always send 7 and 6, even though
    ''' their tooltips change with ContorlType.
    ''' </summary>
    Private Sub Multicontrols_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click, Label8.Click, Label3.Click, Label2.Click, Label10.Click, Label11.Click, Label1.Click
        Dim CurrentLabel As Label = CType(sender, Label)
        CurrentLabel.Cursor = System.Windows.Forms.Cursors.Hand
        CurrentLabel.BackColor = Color.FromArgb(40, 0, 0, 0)
        Select Case CurrentLabel.Name
            Case "Label1"
                ComCmd.RemoteControl = &H1
            Case "Label2"
                ComCmd.RemoteControl = &H7
            Case "Label3"
                ComCmd.RemoteControl = &H6
            Case "Label4"
                ComCmd.RemoteControl = &H8
            Case "Label5"
                ComCmd.RemoteControl = &HC
            Case "Label6"
                ComCmd.RemoteControl = &H9
            Case "Label7"
                ComCmd.RemoteControl = &H2
            Case "Label8"
                ComCmd.RemoteControl = &H5
            Case "Label9"
                ComCmd.RemoteControl = IIf(ContorlType = 0, &H3, &H0)
            Case "Label10"
                ComCmd.RemoteControl = &H4
            Case "Label11"
                ComCmd.RemoteControl = &HD
        End Select

    End Sub

    ''' <summary>
    ''' This runs on every TmrDisplay interval while the form is open. It rebuilds the whole panel
    ''' from the current RealTimeData values and keeps no state between ticks.
    ''' </summary>
    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick

        Dim EngStateIndex, RemoteStartStateIndex, ATSStateIndex, MainStateStateIndex As Integer
        ' When ComStyle is 4, the tick returns before touching anything, so the panel keeps
        ' whatever it showed last.
        If NorleNix.Common.ComStyle = 4 Then Exit Sub
        ' VB's Or evaluates both flags, and either one being True is enough. Every lamp is set to
        ' Green_Ulight and Panel1 is disabled, so the panel cannot be used while the link is
        ' reported as failed.
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then    '通信失败，不响应处理
            PictureBox2.Image = My.Resources.Green_Ulight
            PictureBox3.Image = My.Resources.Green_Ulight
            PictureBox7.Image = My.Resources.Green_Ulight
            PictureBox6.Image = My.Resources.Green_Ulight
            PictureBox4.Image = My.Resources.Green_Ulight

            PictureBox8.Image = My.Resources.Green_Ulight
            PictureBox9.Image = My.Resources.Green_Ulight
            PictureBox10.Image = My.Resources.Green_Ulight
            Panel1.Enabled = False
        Else

            ' Panel1 is enabled again as soon as a tick sees both error flags clear.
            Panel1.Enabled = True
            Common.Check_MonitoringControl()

            ' Label4 and the main-state row (Label138, Label131, Label139) are shown only in
            ' layout 0. The main-state loops further down also check ContorlType before showing
            ' Label131 and Label139, so the two checks agree.
            If ContorlType = 0 Then
                Label4.Visible = True
                Label138.Visible = True
                Label131.Visible = True
                Label139.Visible = True
            Else
                Label4.Visible = False
                Label138.Visible = False
                Label131.Visible = False
                Label139.Visible = False
            End If
            ' Each lamp is updated through Common.LedDisplayN, which takes the picture box and two
            ' numeric arguments. The first three lamps pass 0 as the first argument, and the rest
            ' pass 43.
            Common.LedDisplayN(PictureBox2, 0, 11)
            Common.LedDisplayN(PictureBox3, 0, 10)
            Common.LedDisplayN(PictureBox4, 0, 9)

            Common.LedDisplayN(PictureBox9, 43, 3)
            Common.LedDisplayN(PictureBox7, 43, 2)
            Common.LedDisplayN(PictureBox6, 43, 5)
            ' Layout 1 shows the xx10 faceplate and hides lamps 8 and 10. Layout 0 shows xx20,
            ' updates those two lamps and shows them again. Any other ContorlType leaves the
            ' faceplate and the visibility of those lamps as they were.
            If ContorlType = 1 Then
                PictureBox1.Image = My.Resources.xx10
                PictureBox8.Visible = False
                PictureBox10.Visible = False
            ElseIf ContorlType = 0 Then
                PictureBox1.Image = My.Resources.xx20
                Common.LedDisplayN(PictureBox8, 43, 1)
                Common.LedDisplayN(PictureBox9, 43, 3)
                Common.LedDisplayN(PictureBox10, 43, 0)
                PictureBox8.Visible = True
                PictureBox10.Visible = True
            End If

            ' Each language branch runs four lookups. Each lookup walks a name array until the
            ' index equals a RealTimeData entry, sets the state label, then decides whether to
            ' show that state's countdown. If the raw value is negative or past the end of the
            ' array, nothing matches, and the labels keep their text and visibility from the
            ' previous tick.
            If InitValue(1) = 0 Then
                For EngStateIndex = 0 To UBound(ParaSet.EngState_C)
                    If EngStateIndex = RealTimeData(142) Then
                        Label132.Text = ParaSet.EngState_C(EngStateIndex)
                        ' Engine states 0, 2, 8, 9 and 14 have no countdown, so Label126 and
                        ' Label133 are hidden. Any other state shows RealTimeData(143) unscaled,
                        ' followed by "s".
                        If EngStateIndex = 0 Or EngStateIndex = 2 Or EngStateIndex = 8 Or EngStateIndex = 9 Or EngStateIndex = 14 Then
                            Label126.Visible = False
                            Label133.Visible = False
                        Else
                            Label133.Text = RealTimeData(143) & "s"
                            Label126.Visible = True
                            Label133.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For RemoteStartStateIndex = 0 To UBound(ParaSet.RemoteStartState_C)
                    If RemoteStartStateIndex = RealTimeData(144) Then
                        Label134.Text = ParaSet.RemoteStartState_C(RemoteStartStateIndex)
                        If RemoteStartStateIndex = 0 Then
                            Label142.Visible = False
                            Label135.Visible = False
                        Else
                            ' The remote-start countdown in RealTimeData(145) is divided by 20 for
                            ' the five listed controller names, and by 10 for any other name. The
                            ' division gives a fraction, which CLng rounds half to even. For
                            ' example, a raw 250 shows "12s" (12.5 rounds to 12) in the first case
                            ' and "25s" in the second.
                            If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                                Label135.Text = CLng(RealTimeData(145) / 20) & "s"
                            Else
                                Label135.Text = CLng(RealTimeData(145) / 10) & "s"
                            End If
                            Label142.Visible = True
                            Label135.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For ATSStateIndex = 0 To UBound(MonitoringControl.ATSState_C)
                    If ATSStateIndex = RealTimeData(146) Then
                        Label136.Text = MonitoringControl.ATSState_C(ATSStateIndex)
                        ' The rule for showing the ATS countdown depends on whether the text of
                        ' RealTimeData(170) starts with "95". If it does, only states 1 and 5 show
                        ' RealTimeData(147). If not, states 0, 1, 2, 7, 8, 9 and 10 hide it and
                        ' every other state shows it. For example, state 5 shows the countdown in
                        ' both cases, while state 3 shows it only in the second.
                        If RealTimeData(170).ToString.StartsWith("95") Then
                            If ATSStateIndex = 1 Or ATSStateIndex = 5 Then
                                Label137.Text = RealTimeData(147) & "s"
                                Label103.Visible = True
                                Label137.Visible = True
                            Else
                                Label103.Visible = False
                                Label137.Visible = False
                            End If
                        Else
                            If ATSStateIndex = 0 Or ATSStateIndex = 1 Or ATSStateIndex = 2 Or ATSStateIndex = 7 Or ATSStateIndex = 8 Or ATSStateIndex = 9 Or ATSStateIndex = 10 Then
                                Label103.Visible = False
                                Label137.Visible = False
                            Else
                                Label137.Text = RealTimeData(147) & "s"
                                Label103.Visible = True
                                Label137.Visible = True
                            End If
                        End If
                        Exit For
                    End If
                Next
                ' Main states 0 and 2 hide the countdown. Any other state scales RealTimeData(149)
                ' the same way as the remote-start countdown. It is made visible only when
                ' ContorlType is 0, because that row is hidden in the other layout.
                For MainStateStateIndex = 0 To UBound(ParaSet.MainState_C)
                    If MainStateStateIndex = RealTimeData(148) Then
                        Label138.Text = ParaSet.MainState_C(MainStateStateIndex)
                        If MainStateStateIndex = 0 Or MainStateStateIndex = 2 Then
                            Label131.Visible = False
                            Label139.Visible = False
                        Else
                            If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                                Label139.Text = CLng(RealTimeData(149) / 20) & "s"
                            Else
                                Label139.Text = CLng(RealTimeData(149) / 10) & "s"
                            End If
                            If ContorlType = 0 Then
                                Label131.Visible = True
                                Label139.Visible = True
                            Else
                                Label131.Visible = False
                                Label139.Visible = False
                            End If
                        End If
                        Exit For
                    End If
                Next
            ElseIf InitValue(1) = 2 Then
                For EngStateIndex = 0 To UBound(ParaSet.EngState_TW)
                    If EngStateIndex = RealTimeData(142) Then
                        Label132.Text = ParaSet.EngState_TW(EngStateIndex)
                        If EngStateIndex = 0 Or EngStateIndex = 2 Or EngStateIndex = 8 Or EngStateIndex = 9 Or EngStateIndex = 14 Then
                            Label126.Visible = False
                            Label133.Visible = False
                        Else
                            Label133.Text = RealTimeData(143) & "s"
                            Label126.Visible = True
                            Label133.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For RemoteStartStateIndex = 0 To UBound(ParaSet.RemoteStartState_TW)
                    If RemoteStartStateIndex = RealTimeData(144) Then
                        Label134.Text = ParaSet.RemoteStartState_TW(RemoteStartStateIndex)
                        If RemoteStartStateIndex = 0 Then
                            Label142.Visible = False
                            Label135.Visible = False
                        Else
                            If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                                Label135.Text = CLng(RealTimeData(145) / 20) & "s"
                            Else
                                Label135.Text = CLng(RealTimeData(145) / 10) & "s"
                            End If
                            Label142.Visible = True
                            Label135.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For ATSStateIndex = 0 To UBound(MonitoringControl.ATSState_TW)
                    If ATSStateIndex = RealTimeData(146) Then
                        Label136.Text = MonitoringControl.ATSState_TW(ATSStateIndex)
                        If RealTimeData(170).ToString.StartsWith("95") Then
                            If ATSStateIndex = 1 Or ATSStateIndex = 5 Then
                                Label137.Text = RealTimeData(147) & "s"
                                Label103.Visible = True
                                Label137.Visible = True
                            Else
                                Label103.Visible = False
                                Label137.Visible = False
                            End If
                        Else
                            If ATSStateIndex = 0 Or ATSStateIndex = 1 Or ATSStateIndex = 2 Or ATSStateIndex = 7 Or ATSStateIndex = 8 Or ATSStateIndex = 9 Or ATSStateIndex = 10 Then
                                Label103.Visible = False
                                Label137.Visible = False
                            Else
                                Label137.Text = RealTimeData(147) & "s"
                                Label103.Visible = True
                                Label137.Visible = True
                            End If
                        End If
                        Exit For
                    End If
                Next
                For MainStateStateIndex = 0 To UBound(ParaSet.MainState_TW)
                    If MainStateStateIndex = RealTimeData(148) Then
                        Label138.Text = ParaSet.MainState_TW(MainStateStateIndex)
                        If MainStateStateIndex = 0 Or MainStateStateIndex = 2 Then
                            Label131.Visible = False
                            Label139.Visible = False
                        Else
                            If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                                Label139.Text = CLng(RealTimeData(149) / 20) & "s"
                            Else
                                Label139.Text = CLng(RealTimeData(149) / 10) & "s"
                            End If
                            If ContorlType = 0 Then
                                Label131.Visible = True
                                Label139.Visible = True
                            Else
                                Label131.Visible = False
                                Label139.Visible = False
                            End If
                        End If
                        Exit For
                    End If
                Next
            ElseIf InitValue(1) = 1 Then
                For EngStateIndex = 0 To UBound(ParaSet.EngState_E)
                    If EngStateIndex = RealTimeData(142) Then
                        Label132.Text = ParaSet.EngState_E(EngStateIndex)
                        If EngStateIndex = 0 Or EngStateIndex = 2 Or EngStateIndex = 8 Or EngStateIndex = 9 Or EngStateIndex = 14 Then
                            Label126.Visible = False
                            Label133.Visible = False
                        Else
                            Label133.Text = RealTimeData(143) & "s"
                            Label126.Visible = True
                            Label133.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For RemoteStartStateIndex = 0 To UBound(ParaSet.RemoteStartState_E)
                    If RemoteStartStateIndex = RealTimeData(144) Then
                        Label134.Text = ParaSet.RemoteStartState_E(RemoteStartStateIndex)
                        If RemoteStartStateIndex = 0 Then
                            Label142.Visible = False
                            Label135.Visible = False
                        Else
                            If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                                Label135.Text = CLng(RealTimeData(145) / 20) & "s"
                            Else
                                Label135.Text = CLng(RealTimeData(145) / 10) & "s"
                            End If
                            Label142.Visible = True
                            Label135.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For ATSStateIndex = 0 To UBound(MonitoringControl.ATSState_E)
                    If ATSStateIndex = RealTimeData(146) Then
                        Label136.Text = MonitoringControl.ATSState_E(ATSStateIndex)
                        If RealTimeData(170).ToString.StartsWith("95") Then
                            If ATSStateIndex = 1 Or ATSStateIndex = 5 Then
                                Label137.Text = RealTimeData(147) & "s"
                                Label103.Visible = True
                                Label137.Visible = True
                            Else
                                Label103.Visible = False
                                Label137.Visible = False
                            End If
                        ElseIf ATSStateIndex = 0 Or ATSStateIndex = 1 Or ATSStateIndex = 2 Or ATSStateIndex = 7 Or ATSStateIndex = 8 Or ATSStateIndex = 9 Or ATSStateIndex = 10 Then
                            Label103.Visible = False
                            Label137.Visible = False
                        Else
                            Label137.Text = RealTimeData(147) & "s"
                            Label103.Visible = True
                            Label137.Visible = True
                        End If
                        Exit For
                    End If
                Next
                For MainStateStateIndex = 0 To UBound(ParaSet.MainState_E)
                    If MainStateStateIndex = RealTimeData(148) Then
                        Label138.Text = ParaSet.MainState_E(MainStateStateIndex)
                        If MainStateStateIndex = 0 Or MainStateStateIndex = 2 Then
                            Label131.Visible = False
                            Label139.Visible = False
                        Else
                            If MonitoringControl.ConName = "HGM9510" Or MonitoringControl.ConName = "HGM9520" Or MonitoringControl.ConName = "HGM9560" Or MonitoringControl.ConName = "HGM9530" Or MonitoringControl.ConName = "HGM9540" Then
                                Label139.Text = CLng(RealTimeData(149) / 20) & "s"
                            Else
                                Label139.Text = CLng(RealTimeData(149) / 10) & "s"
                            End If
                            If ContorlType = 0 Then
                                Label131.Visible = True
                                Label139.Visible = True
                            Else
                                Label131.Visible = False
                                Label139.Visible = False
                            End If
                        End If
                        Exit For
                    End If
                Next

            End If

        End If


    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' When the form is wider than Panel1, the panel is centred horizontally. Otherwise it is
    ''' pinned 10 pixels from the left edge. For example, an 801-wide form with a 600-wide panel
    ''' gives 201 / 2 = 100.5. That value is rounded half to even when assigned to the Integer
    ''' property Left, so Left becomes 100.
    ''' </summary>
    Private Sub Frm_面板_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Width > Panel1.Width Then
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            Panel1.Left = 10
        End If
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub
End Class
