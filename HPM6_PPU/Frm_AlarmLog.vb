' Shows the device's alarm log in a grid, lets the user request a read or a clear of that log,
' exports the grid to a column-aligned text file, and refreshes module version labels on a timer.
' Reading and clearing only set flags on ComCmd; the grid changes when Common_HPM6_PPU raises
' ReadOverEvent (handled by ReadLog, which copies EventRecord) or Clear_Event (handled by
' ClearDatagridView). Load attaches both handlers and FormClosing detaches them. The timer reads
' shared state from RealTimeData and BigConfig_2700.ConfigList. Load must run before ReadLog,
' because ReadLog builds the title from strName, which Load captures.
Imports NorleNix
Imports NorleNix.Common
Partial Public Class Frm_AlarmLog

    Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        '读报警记录
        If DataGridView1.RowCount > 2 Or DataGridView1.RowCount >= 2 Then
            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()
        End If

        ' The button stays disabled until ReadLog or ClearDatagridView re-enables it, which stops
        ' a second read request from being queued while one is pending.
        Button1.Enabled = False
        ' The request is only a flag here. The rows appear later, when ReadOverEvent calls
        ' ReadLog.
        ComCmd.ReadEventLog = True '读报警日志
        ComCmd.ReadWhichLog = False
        ProgressBar.Visible = True
        ' The bar is set to a fixed starting value. Nothing in this form advances it.
        ProgressBar.Value = 10

    End Sub
    ''' <summary>
    ''' This undoes what Load set up: monitor reads stop, and both handlers are removed so a closed
    ''' form is no longer called back by Common_HPM6_PPU events.
    ''' </summary>
    Private Sub Frm_AlarmLog_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Common.ComCmd.ReadMonitorData = False
        RemoveHandler Common_HPM6_PPU.ReadOverEvent, AddressOf ReadLog
        RemoveHandler Common_HPM6_PPU.Clear_Event, AddressOf ClearDatagridView
    End Sub

    ''' <summary>
    ''' Holds the localized group box title without a count, so ReadLog and ClearDatagridView can
    ''' rebuild the title without stacking "(n)" suffixes.
    ''' </summary>
    Dim strName As String
    Private Sub Frm_Event_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()

        AddHandler Common_HPM6_PPU.ReadOverEvent, AddressOf ReadLog
        AddHandler Common_HPM6_PPU.Clear_Event, AddressOf ClearDatagridView
        ' Linguister must run before strName is captured, so the saved title is in the current
        ' language.
        Linguister()
        strName = GroupBox18.Text
        Timer1.Enabled = True
        ' The read, clear and export controls in Panel1 start disabled when ComData_Err is set.
        ' Timer1 can enable them again once a connection is seen.
        If ComData_Err = True Then
            Panel1.Enabled = False
        Else
            Panel1.Enabled = True

        End If

        ComCmd.ReadMonitorData = True
    End Sub

    ''' <summary>
    ''' Fills the grid from EventRecord. The row count is the length of its first dimension, and
    ''' each row's number starts at 1, so 12 records become rows numbered 1 to 12 and the title
    ''' reads strName + "(12)".
    ''' </summary>
    Public Sub ReadLog()
        Button1.Enabled = True
        '不存在
        Dim intValue As Integer
        intValue = EventRecord.GetLength(0)

        ' When there are no records, only the title is reset. Rows already in the grid are left as
        ' they were.
        If intValue <= 0 Then
            GroupBox18.Text = strName

            Exit Sub
        Else

            ' The row and column counts are set directly, because AutoGenerateColumns is off and
            ' the cells are written by index.
            DataGridView1.RowCount = intValue
            DataGridView1.ColumnCount = 6
            GroupBox18.Text = strName + "(" + CStr(intValue) + ")"
            For i As Integer = 0 To intValue - 1 Step 1
                DataGridView1(0, i).Value = 1 + i
                DataGridView1(1, i).Value = EventRecord(i).EventType
                DataGridView1(2, i).Value = EventRecord(i).EventItem
                DataGridView1(3, i).Value = EventRecord(i).Remark
                DataGridView1(4, i).Value = EventRecord(i).EventDate
                DataGridView1(5, i).Value = EventRecord(i).EventTime
            Next
        End If
    End Sub
    ''' <summary>
    ''' Runs after the device log has been cleared. It restores the plain title, empties the grid
    ''' and re-enables the read button.
    ''' </summary>
    Public Sub ClearDatagridView()
        Button1.Enabled = True
        GroupBox18.Text = strName
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        '清除报警记录
        If MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录提示), MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, Info(ParaSet_HPM6_PPU.info_Text.警告)) = MsgBoxResult.Ok Then
            ComCmd.ClrEventLog = True
            ComCmd.ReadWhichLog = False
        End If


    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim lineNo As Integer = 0
        ' The export stops when the grid has no rows or the first row's number cell is blank.
        If DataGridView1.RowCount = 0 OrElse Trim(DataGridView1.Rows(0).Cells(0).Value) = "" Then
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有要保存的内容), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If
        '弹出保存文件的对话框
        Dim sf As New System.Windows.Forms.SaveFileDialog

        If Language = _Language.简体中文 Then
            sf.Filter = "文本文件(.txt)|*.txt"
        ElseIf Language = _Language.繁体中文 Then
            sf.Filter = "文本文件(.txt)|*.txt"
        Else
            sf.Filter = "File(.txt)|*.txt"

        End If

        If sf.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Dim filename As String = sf.FileName
        ' FreeFile returns an unused file number. Output mode creates the file, or overwrites it
        ' if it exists.
        Dim path As Integer = FreeFile()
        FileOpen(path, filename, OpenMode.Output)

        For lineNo = 0 To Me.DataGridView1.Columns.Count - 1 Step 1

            Dim strHead As String = Me.DataGridView1.Columns(lineNo).HeaderText

            ' Widths are counted in bytes under the system default encoding, so a character that
            ' takes two bytes fills two columns. With "序号" encoded as 4 bytes, column 0 pads to 8
            ' - 4 + 2 = 6 characters, which is 8 bytes of width.
            Dim len5 As Integer = System.Text.Encoding.Default.GetBytes(strHead).Length

            ' Column 0 is 8 wide, column 2 is 30 wide, and every other column is 20 wide.
            If lineNo = 0 Then
                Print(path, DataGridView1.Columns(lineNo).HeaderText.PadRight(8 - len5 + Len(strHead)))
            ElseIf lineNo = 2 Then
                Print(path, DataGridView1.Columns(lineNo).HeaderText.PadRight(30 - len5 + Len(strHead)))
            Else
                Print(path, DataGridView1.Columns(lineNo).HeaderText.PadRight(20 - len5 + Len(strHead)))
            End If

        Next
        ' Ends the header line. Print adds no line break of its own.
        Print(path, vbCrLf)


        Dim i, j As Integer

        For i = 0 To Me.DataGridView1.Rows.Count - 1 Step 1
            For j = 0 To Me.DataGridView1.Columns.Count - 1 Step 1
                Dim strValue As String = Me.DataGridView1.Item(j, i).Value.ToString
                Dim value As Integer = System.Text.Encoding.Default.GetBytes(strValue).Length
                If j = 0 Then
                    ' The byte count was taken before the two leading spaces were added, and the
                    ' -2 offsets that. For "12": 8 - 2 + 4 - 2 = 8, giving "  12" padded to 8
                    ' characters.
                    strValue = "  " + strValue
                    Print(path, strValue.PadRight(8 - value + Len(strValue) - 2))
                ElseIf j = 2 Then
                    Print(path, strValue.PadRight(30 - value + Len(strValue)))
                Else
                    Print(path, strValue.PadRight(20 - value + Len(strValue)))
                End If

            Next
            Print(path, vbCrLf)
        Next

        FileClose(path)
        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.保存历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Connection states 1 and 3 of UsbConn, or MainConn, count as connected to the main
        ' controller.
        If UsbConn = 1 Or MainConn = True Or UsbConn = 3 Then
            Panel1.Enabled = True
            ' "HPM6-PPU" is the default, so any model code in RealTimeData(124) that is not listed
            ' is still shown as HPM6-PPU.
            Dim mb_type As String = "HPM6-PPU"
            If RealTimeData(124) = &H1A2C Or RealTimeData(124) = &H1A2D Then 'HPM6-PPU T/U
                mb_type = "HPM6-PPU"
            ElseIf RealTimeData(124) = &H1770 Or RealTimeData(124) = &H19C8 Or RealTimeData(124) = &H19C9 Then 'HPM6 T/U
                mb_type = "HPM6"
            End If
            Label13.Text = mb_type
            ' The register holds tenths, so 23 is shown as "V 2.3".
            Label15.Text = "V " + Format((RealTimeData(128) / 10), "0.0")
            ' Each date field is a two-digit number, and the year gets a "20" prefix.
            Label3.Text = "20" + Format(RealTimeData(129), "00") + "-" + Format(RealTimeData(130), "00") + "-" + Format(RealTimeData(131), "00")
            ' The high byte gives the major part and the low byte the minor part, so &H0203 is
            ' shown as "V 2.3".
            Label6.Text = "V " + CStr((RealTimeData(254) >> 8)) + "." + CStr((RealTimeData(254) And &HFF)) + " Build:" + CStr(ShowBuild2PC)
            ' A nonzero low byte of register 255 adds an "(S0n)" suffix to the software version.
            If (RealTimeData(255) And &HFF) = 0 Then
                Label14.Text = "V " + Format((RealTimeData(127) / 10), "0.0") + " Build:" + CStr(MainBuild)

            Else
                Label14.Text = "V " + Format((RealTimeData(127) / 10), "0.0") + " Build:" + CStr(MainBuild) + "(S0" + CStr((RealTimeData(255) And &HFF)) + ")"
            End If
            ' The four version parts come from the high and low bytes of register 126, then the
            ' high and low bytes of register 125.
            Label16.Text = "V " + CStr((RealTimeData(126) >> 8)) + "." + CStr((RealTimeData(126) And &HFF)) + "." + CStr((RealTimeData(125) >> 8)) + "." + CStr((RealTimeData(125) And &HFF)) + " Build:" + CStr(MainBuild2PC)

            Dim miniVersion As New Version(1, 0, 0, 3)
            Dim myBuildVer1 As New Version((RealTimeData(126) >> 8), (RealTimeData(126) And &HFF), (RealTimeData(125) >> 8), (RealTimeData(125) And &HFF))
            If miniVersion.CompareTo(myBuildVer1) < 0 Then
                Label1.Visible = True
            Else
                Label1.Visible = False
            End If
            ' A PC build older than MainBuild2PC forces the hint on, even when the version check
            ' hid it.
            If PCBuild < MainBuild2PC Then
                Label1.Visible = True
            End If
            ' The temperature register holds tenths of a degree.
            Label5.Text = Format(RealTimeData(218) / 10, "0.0") + "℃"
        Else
            ' When there is no controller connection, the panel is locked and every controller
            ' field shows a placeholder.
            Panel1.Enabled = False
            Label13.Text = "- - -"
            Label14.Text = "- - -"
            Label6.Text = "- - -"
            Label15.Text = "- - -"
            Label3.Text = "- - -"
            Label16.Text = "- - -"
            Label5.Text = "- - -"
        End If
        ' The display module fields come from ConfigList entries 25 to 35, using the same tenths,
        ' byte-split and suffix rules as the controller fields above.
        If ShowConn Or UsbConn = 2 Or UsbConn = 4 Then
            Label11.Text = "V " + Format(BigConfig_2700.ConfigList(26).ModValue / 10, "0.0")
            If (BigConfig_2700.ConfigList(33).ModValue And &HFF) = 0 Then
                Label12.Text = "V " + Format(BigConfig_2700.ConfigList(25).ModValue / 10, "0.0") + " Build:" + CStr(BigConfig_2700.ConfigList(34).ModValue)

            Else
                Label12.Text = "V " + Format(BigConfig_2700.ConfigList(25).ModValue / 10, "0.0") + " Build:" + CStr(BigConfig_2700.ConfigList(34).ModValue) + "(S0" + CStr((BigConfig_2700.ConfigList(33).ModValue And &HFF)) + ")"
            End If

            Label24.Text = "20" + Format(BigConfig_2700.ConfigList(27).ModValue, "00") + "-" + Format(BigConfig_2700.ConfigList(28).ModValue, "00") + "-" + Format(BigConfig_2700.ConfigList(29).ModValue, "00")
            Label22.Text = "V " + CStr((BigConfig_2700.ConfigList(31).ModValue >> 8)) + "." + CStr((BigConfig_2700.ConfigList(31).ModValue And &HFF)) + "." + CStr((BigConfig_2700.ConfigList(30).ModValue >> 8)) + "." + CStr((BigConfig_2700.ConfigList(30).ModValue And &HFF)) + " Build:" + CStr(BigConfig_2700.ConfigList(35).ModValue)

            Dim miniVersion As New Version(1, 0, 0, 3)
            Dim myBuildVer1 As New Version((BigConfig_2700.ConfigList(31).ModValue >> 8), (BigConfig_2700.ConfigList(31).ModValue And &HFF), (BigConfig_2700.ConfigList(30).ModValue >> 8), (BigConfig_2700.ConfigList(30).ModValue And &HFF))
            If miniVersion.CompareTo(myBuildVer1) < 0 Then

                Label10.Visible = True
            Else
                Label10.Visible = False
            End If
            ' As with the controller, a newer display build than PCBuild forces the upgrade hint
            ' on.
            If PCBuild < BigConfig_2700.ConfigList(35).ModValue Then
                Label10.Visible = True
            End If
        Else
            ' When the display is not connected, its fields show placeholders.
            Label8.Text = "- - -"
            Label22.Text = "- - -"
            Label11.Text = "- - -"
            Label12.Text = "- - -"
            Label24.Text = "- - -"
        End If
    End Sub

    ''' <summary>
    ''' Sets all captions and grid headers for the current Language. Any value other than the two
    ''' Chinese options falls through to English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            GroupBox18.Text = " " + "报警记录"
            With Me.DataGridView1
                .Columns(0).HeaderText = "序号"
                .Columns(1).HeaderText = "类型"
                .Columns(2).HeaderText = "项目"
                .Columns(3).HeaderText = "数据"
                .Columns(4).HeaderText = "日期"
                .Columns(5).HeaderText = "时间"

            End With
            Button1.Text = "读记录"
            Button3.Text = "清除记录"
            Button2.Text = "导出到文本"
            GroupBox12.Text = "模块信息"
            Label116.Text = "控制器型号"
            Label18.Text = "控制器硬件版本"
            Label17.Text = "控制器软件版本"
            Label7.Text = "对应显示模块版本"
            Label89.Text = "对应上位机"
            Label2.Text = "发布日期"
            Label1.Text = "建议升级到最新版本"
            Label4.Text = "MCU"
            GroupBox1.Text = "主控"
            GroupBox2.Text = "显示"
            Label20.Text = "硬件版本"
            Label21.Text = "软件版本"
            Label9.Text = "对应主控版本"
            Label19.Text = "对应上位机"
            Label10.Text = "建议升级到最新版本"
            Label23.Text = "发布日期"
        ElseIf Language = _Language.繁体中文 Then
            GroupBox18.Text = " " + "报警記錄"
            With Me.DataGridView1
                .Columns(0).HeaderText = "序號"
                .Columns(1).HeaderText = "报警"
                .Columns(2).HeaderText = "项目"
                .Columns(3).HeaderText = "数据"
                .Columns(4).HeaderText = "日期"
                .Columns(5).HeaderText = "時間"
            End With
            Button1.Text = "讀記錄"
            Button3.Text = "清除記錄"
            Button2.Text = "導出到文本"
            GroupBox12.Text = "模塊信息"
            Label116.Text = "控制器型號"
            Label18.Text = "控制器硬件版本"
            Label17.Text = "控制器軟件版本"
            Label7.Text = "對應顯示模塊版本"
            Label89.Text = "對應上位機"
            Label2.Text = "發布日期"
            Label1.Text = "建議升級到最新版本"
            Label4.Text = "MCU"
            GroupBox1.Text = "主控"
            GroupBox2.Text = "顯示"
            Label20.Text = "硬件版本"
            Label21.Text = "軟件版本"
            Label9.Text = "對應主控軟件版本"
            Label19.Text = "對應控制器版本"
            Label10.Text = "建議升級到最新版本"
            Label23.Text = "發布日期"

        Else
            GroupBox18.Text = " " + "Alarm Log"
            With Me.DataGridView1
                .Columns(0).HeaderText = "No."
                .Columns(1).HeaderText = "Alarm"
                .Columns(2).HeaderText = "Type"
                .Columns(3).HeaderText = "Value"
                .Columns(4).HeaderText = "Date"
                .Columns(5).HeaderText = "Time"
            End With
            Button1.Text = "Read Log"
            Button3.Text = "Clear"
            Button2.Text = "Export to Txt"
            GroupBox12.Text = "Module Info"
            Label116.Text = "Module Type"
            Label18.Text = "Software Version"
            Label17.Text = "Host Hardware"
            Label7.Text = "Corresponding Slave Version"
            Label89.Text = "Corresponding PC Software"
            Label2.Text = "Issue"
            Label1.Text = "Suggest Upgrade to Recent Version"
            Label4.Text = "MCU"
            GroupBox1.Text = "Host"
            GroupBox2.Text = "Slave"
            Label20.Text = "Hardware Version"
            Label21.Text = "Software Version"
            Label9.Text = "Corresponding Host Version"
            Label19.Text = "Corresponding PC Software"
            Label10.Text = "Suggest Upgrade to Recent Version"
            Label23.Text = "Issue"
        End If
    End Sub
End Class
