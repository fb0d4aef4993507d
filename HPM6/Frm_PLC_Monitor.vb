' Shows a live debug view of PLC flags, timers, variables and counters in four grids, using values
' read from PLC_Debug_Data and PLC_Counter_Data. Load builds fixed-size row lists (288 flags, 80
' timers, 40 variables, 20 counters) and binds each one to its grid through a BindingSource. It
' then tints the rows whose use flag is set and seeds each status cell's Tag to 0. Load sets
' Common.ComCmd.ReadPLCDebugData to True and FormClosing sets it back to False, so the flag is
' raised only while the form is open. Timer1 ticks redraw the grids using one word layout when
' MainBuild is 6 or more and a shorter layout otherwise.
Imports System.Windows.Forms
Imports NorleNix

Public Class Frm_PLC_Monitor


    ''' <summary>
    ''' Each list holds one PLCMonitorItem per grid row, numbered from 1. Timer1_Tick writes cells
    ''' by row index, so list order must match grid row order.
    ''' </summary>
    Dim FlagList As New List(Of PLCMonitorItem)
    Dim FlagBindingSorce As New BindingSource

    Dim TimerList As New List(Of PLCMonitorItem)
    Dim TimerBindingSorce As New BindingSource

    Dim VarList As New List(Of PLCMonitorItem)
    Dim VarBindingSorce As New BindingSource

    Dim CounterList As New List(Of PLCMonitorItem)
    Dim CounterBindingSorce As New BindingSource

    ''' <summary>
    ''' Clears the debug-read flag that Load raised.
    ''' </summary>
    Private Sub Frm_PLC_Monitor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Common.ComCmd.ReadPLCDebugData = False
    End Sub

    Private Sub Frm_PLC_Monitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form's right edge is placed 30 pixels inside the MDI parent's right edge. Its top is
        ' offset from the parent's top by the parent's outer height minus its client height.
        Me.Location = New System.Drawing.Point(Common.Frm_MDI.Left + Common.Frm_MDI.Width - Me.Width - 30, Common.Frm_MDI.Top + Common.Frm_MDI.Height - Common.Frm_MDI.ClientSize.Height)

        Common.ComCmd.ReadPLCDebugData = True


        ' 288 flag rows is 18 words of 16 bits, which matches the 18 flag words decoded in the
        ' newer layout.
        For i = 0 To 287
            FlagList.Add(New PLCMonitorItem(i + 1))
        Next
        FlagBindingSorce.DataSource = FlagList
        Me.DGVFlag.DataSource = FlagBindingSorce
        DGVFlag.Columns(0).Width = 24
        DGVFlag.Columns(1).Width = 24
        ' The flag grid uses only the number column and the LED column (column 1).
        DGVFlag.Columns(2).Visible = False
        DGVFlag.Columns(3).Visible = False

        For i = 0 To 287
            If PLC_Debug_Use_Flag(i) = True Then
                DGVFlag.Rows(i).DefaultCellStyle.BackColor = Color.Lavender
            End If
            ' A Tag of 0 means the cell shows the unlit image and 1 means lit. Ticks compare the
            ' Tag so the image is reassigned only when the bit changes.
            DGVFlag.Item(1, i).Tag = 0
        Next

        For i = 0 To 79
            TimerList.Add(New PLCMonitorItem(i + 1))
        Next
        TimerBindingSorce.DataSource = TimerList
        Me.DGVTimer.DataSource = TimerBindingSorce
        DGVTimer.Columns(0).Width = 24
        DGVTimer.Columns(1).Width = 24
        DGVTimer.Columns(2).Width = 45
        DGVTimer.Columns(3).Width = 45
        For i = 0 To 79
            If PLC_Debug_Use_Timer(i) = True Then
                DGVTimer.Rows(i).DefaultCellStyle.BackColor = Color.Lavender
            End If
            DGVTimer.Item(1, i).Tag = 0
        Next


        For i = 0 To 39
            VarList.Add(New PLCMonitorItem(i + 1))
        Next
        VarBindingSorce.DataSource = VarList
        DGVVar.DataSource = VarBindingSorce

        DGVVar.Columns(0).Width = 20
        DGVVar.Columns(1).Visible = False
        DGVVar.Columns(2).Width = 54
        DGVVar.Columns(3).Visible = False

        For i = 0 To 39
            If PLC_Debug_Use_Variable(i) = True Then
                DGVVar.Rows(i).DefaultCellStyle.BackColor = Color.Lavender
            End If
            DGVVar.Item(1, i).Tag = 0
        Next

        For i = 0 To 19
            CounterList.Add(New PLCMonitorItem(i + 1))
        Next
        CounterBindingSorce.DataSource = CounterList
        DGVCounter.DataSource = CounterBindingSorce

        DGVCounter.Columns(0).Width = 24
        DGVCounter.Columns(1).Width = 24
        DGVCounter.Columns(2).Width = 45
        DGVCounter.Columns(3).Visible = False

        For i = 0 To 19
            If PLC_Debug_Use_Counter(i) = True Then
                DGVCounter.Rows(i).DefaultCellStyle.BackColor = Color.Lavender
            End If
            DGVCounter.Item(1, i).Tag = 0
        Next

        If Language = _Language.简体中文 Then
            Me.Text = "调试"
            Label1.Text = "标志"
            Label2.Text = "计数器"
            Label3.Text = "定时器"
            Label4.Text = "变量"
            Label5.Text = "延时"
            Label6.Text = "输出"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "調試"
            Label1.Text = "標誌"
            Label2.Text = "計數器"
            Label3.Text = "定時器"
            Label4.Text = "變量"
            Label5.Text = "延時"
            Label6.Text = "輸出"
        Else
            Me.Text = "Debug view"
            Label1.Text = "Flag"
            Label2.Text = "Counter"
            Label3.Text = "Timer"
            Label4.Text = "Variable"
            Label5.Text = "Delay"
            Label6.Text = "Output"
        End If

        ' The timer starts only after all four grids have their rows, because the tick indexes
        ' rows directly.
        Timer1.Enabled = True

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' A tick does nothing unless UsbConn is 1 or 3, or MainConn is True.
        If (UsbConn = 1) Or (MainConn = True) Or (UsbConn = 3) Then
        Else
            Exit Sub
        End If

        ' Newer layout: words 0–17 are flag bits, 18–37 counters, 38–117 timer column 2, 118–197
        ' timer column 3, 198–277 variable word pairs, and 278–282 timer status bits.
        If MainBuild >= 6 Then

            For i = 0 To 17
                For j = 0 To 15
                    ' Bit j of word i drives flag row i*16+j. For example, word 2 bit 5 drives row
                    ' 37.
                    If BitUshortN(PLC_Debug_Data(i), j) = True Then
                        If DGVFlag.Item(1, i * 16 + j).Tag = 0 Then
                            DGVFlag.Item(1, i * 16 + j).Value = My.Resources.LED亮
                            DGVFlag.Item(1, i * 16 + j).Tag = 1
                        End If
                    Else
                        If DGVFlag.Item(1, i * 16 + j).Tag = 1 Then
                            DGVFlag.Item(1, i * 16 + j).Value = My.Resources.ULight
                            DGVFlag.Item(1, i * 16 + j).Tag = 0
                        End If
                    End If
                Next
            Next

            ' Row 40 serves as a marker for whether rows 40–287 are currently shown. The older
            ' layout hides them.
            If DGVFlag.Rows(40).Visible = False Then
                For i = 40 To 287
                    DGVFlag.Rows(i).Visible = True
                Next
            End If

            ' Both labels sit 28 pixels further right than in the older layout, in step with timer
            ' column 1 being shown below.
            Me.Label5.Left = 124
            Me.Label6.Left = 171


            For i = 0 To 79
                ' Timers 10–19 show raw integers. The others are divided by 10 and shown with one
                ' decimal, so a raw 125 shows as "12.5".
                If (i >= 10) And (i < 20) Then
                    DGVTimer.Item(2, i).Value = CStr(PLC_Debug_Data(38 + i))
                    DGVTimer.Item(3, i).Value = CStr(PLC_Debug_Data(118 + i))
                Else
                    DGVTimer.Item(2, i).Value = Format(PLC_Debug_Data(38 + i) / 10, "0.0")
                    DGVTimer.Item(3, i).Value = Format(PLC_Debug_Data(118 + i) / 10, "0.0")
                End If
            Next


            ' Five words of 16 bits give 80 status bits, one per timer row.
            For i = 0 To 4
                For j = 0 To 15
                    If BitUshortN(PLC_Debug_Data(278 + i), j) = True Then
                        If DGVTimer.Item(1, i * 16 + j).Tag = 0 Then
                            DGVTimer.Item(1, i * 16 + j).Value = My.Resources.LED亮
                            DGVTimer.Item(1, i * 16 + j).Tag = 1
                        End If
                    Else
                        If DGVTimer.Item(1, i * 16 + j).Tag = 1 Then
                            DGVTimer.Item(1, i * 16 + j).Value = My.Resources.ULight
                            DGVTimer.Item(1, i * 16 + j).Tag = 0
                        End If
                    End If
                Next
            Next


            If (DGVTimer.Columns(1).Visible = False) Then
                DGVTimer.Columns(1).Visible = True
            End If

            ' Row 20 serves as a marker for rows 20–79, which only the newer layout shows.
            If DGVTimer.Rows(20).Visible = False Then
                For i = 20 To 79
                    DGVTimer.Rows(i).Visible = True
                Next
            End If


            For i = 0 To 39
                ' Variable i takes word 199+2i as the high half and 198+2i as the low half, using
                ' high*65536+low with a UInt32 multiplier, before passing the result through
                ' Cint32. For example, high 1 and low 2 give 65538.
                DGVVar.Item(2, i).Value = CStr(Cint32(PLC_Debug_Data(199 + i * 2) * Convert.ToUInt32(65536) + PLC_Debug_Data(198 + i * 2)))
            Next
            For i = 0 To 19
                ' A counter word of 65535 switches the value source to PLC_Counter_Data bytes 2i
                ' (low) and 2i+1 (high), and lights the LED. For example, bytes 16 and 2 give
                ' 16+2*256 = 528. Any other word is shown as is and the LED goes unlit.
                If PLC_Debug_Data(18 + i) = 65535 Then
                    DGVCounter.Item(2, i).Value = CStr(PLC_Counter_Data(2 * i) + PLC_Counter_Data(2 * i + 1) * 256)
                    If DGVCounter.Item(1, i).Tag = 0 Then
                        DGVCounter.Item(1, i).Value = My.Resources.LED亮
                        DGVCounter.Item(1, i).Tag = 1
                    End If
                Else
                    DGVCounter.Item(2, i).Value = CStr(PLC_Debug_Data(18 + i))
                    If DGVCounter.Item(1, i).Tag = 1 Then
                        DGVCounter.Item(1, i).Value = My.Resources.ULight
                        DGVCounter.Item(1, i).Tag = 0
                    End If
                End If
            Next


        Else

            ' Older layout: words 0–2 are flag bits (rows 0–47), 3–22 counters, 23–42 timer column
            ' 2, 43–62 timer column 3, and 63–142 variable word pairs. It has no timer status
            ' bits.
            For i = 0 To 2
                For j = 0 To 15
                    If BitUshortN(PLC_Debug_Data(i), j) = True Then
                        If DGVFlag.Item(1, i * 16 + j).Tag = 0 Then
                            DGVFlag.Item(1, i * 16 + j).Value = My.Resources.LED亮
                            DGVFlag.Item(1, i * 16 + j).Tag = 1
                        End If
                    Else
                        If DGVFlag.Item(1, i * 16 + j).Tag = 1 Then
                            DGVFlag.Item(1, i * 16 + j).Value = My.Resources.ULight
                            DGVFlag.Item(1, i * 16 + j).Tag = 0
                        End If
                    End If
                Next
            Next
            ' Rows 40–287 are hidden only when row 40 is still visible, so repeated ticks skip the
            ' loop.
            If DGVFlag.Rows(40).Visible = True Then
                For i = 40 To 287
                    DGVFlag.Rows(i).Visible = False
                Next
            End If

            Me.Label5.Left = 96
            Me.Label6.Left = 143

            ' Only the first 20 timers exist in this layout. They follow the same
            ' raw-versus-tenths rule as the newer layout.
            For i = 0 To 19
                If (i >= 10) And (i < 20) Then
                    DGVTimer.Item(2, i).Value = CStr(PLC_Debug_Data(23 + i))
                    DGVTimer.Item(3, i).Value = CStr(PLC_Debug_Data(43 + i))
                Else
                    DGVTimer.Item(2, i).Value = Format(PLC_Debug_Data(23 + i) / 10, "0.0")
                    DGVTimer.Item(3, i).Value = Format(PLC_Debug_Data(43 + i) / 10, "0.0")
                End If
            Next

            ' The timer LED column is hidden because this layout carries no timer bits to drive
            ' it.
            If (DGVTimer.Columns(1).Visible = True) Then
                DGVTimer.Columns(1).Visible = False
            End If
            If DGVTimer.Rows(20).Visible = True Then
                For i = 20 To 79
                    DGVTimer.Rows(i).Visible = False
                Next
            End If


            For i = 0 To 39
                ' This uses the same high/low combination as the newer layout, shifted to words 63
                ' and 64.
                DGVVar.Item(2, i).Value = CStr(Cint32(PLC_Debug_Data(64 + i * 2) * Convert.ToUInt32(65536) + PLC_Debug_Data(63 + i * 2)))
            Next
            For i = 0 To 19
                ' This uses the same 65535 rule as the newer layout, with counter words starting
                ' at 3.
                If PLC_Debug_Data(3 + i) = 65535 Then
                    DGVCounter.Item(2, i).Value = CStr(PLC_Counter_Data(2 * i) + PLC_Counter_Data(2 * i + 1) * 256)
                    If DGVCounter.Item(1, i).Tag = 0 Then
                        DGVCounter.Item(1, i).Value = My.Resources.LED亮
                        DGVCounter.Item(1, i).Tag = 1
                    End If
                Else
                    DGVCounter.Item(2, i).Value = CStr(PLC_Debug_Data(3 + i))
                    If DGVCounter.Item(1, i).Tag = 1 Then
                        DGVCounter.Item(1, i).Value = My.Resources.ULight
                        DGVCounter.Item(1, i).Tag = 0
                    End If
                End If
            Next
        End If
    End Sub

End Class
