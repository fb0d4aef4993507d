' Shows the device's event log in a grid and lets the user read, clear and export it. Button1 and
' Button3 only set request flags on Common.ComCmd. When Common_HPM6_PPU later raises
' ReadOverEventLog, ReadLog copies Define_HPM6_PPU.EventRecord into the grid, and a Clear_EventLog
' event makes ClearDatagridView empty it. Both handlers are attached in Load and detached in
' FormClosed, so the shared events stop calling into a closed form. Export writes the grid to a
' text file with fixed-width columns, and a timer enables the command panel only while a
' connection flag is set.
Imports NorleNix
Imports System.Text
Public Class Frm_EventLog
    ''' <summary>
    ''' Holds the localized group box caption without a count, so ReadLog and ClearDatagridView can
    ''' rebuild the title instead of appending one count after another.
    ''' </summary>
    Dim strName As String
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    '调用窗体本身进行事件响应，不使用窗体创建函数
    Private Sub Frm_EventLog_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
   
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        ' These subscriptions pair with the RemoveHandler calls in FormClosed; shared events keep
        ' subscribed forms referenced until they are removed.
        AddHandler Common_HPM6_PPU.ReadOverEventLog, AddressOf ReadLog
        AddHandler Common_HPM6_PPU.Clear_EventLog, AddressOf ClearDatagridView
        Linguister()
        ' Must run after Linguister so the saved base caption is in the current language.
        strName = GroupBox18.Text
        Timer1.Enabled = True
        ' Sets the panel's starting state from the communication error flag; each Timer1 tick then
        ' resets it from the connection flags.
        If Common.ComData_Err Then
            Panel1.Enabled = False
        Else
            Panel1.Enabled = True
        End If
    End Sub

    Private Sub Frm_EventLog_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        RemoveHandler Common_HPM6_PPU.ReadOverEventLog, AddressOf ReadLog
        RemoveHandler Common_HPM6_PPU.Clear_EventLog, AddressOf ClearDatagridView
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button1.Click

        ' Old rows are cleared only when the grid holds two or more rows.
        If DataGridView1.RowCount > 2 Or DataGridView1.RowCount >= 2 Then
            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()
        End If
        ' Button1 stays disabled until ReadLog runs at the end of the read and enables it again.
        Button1.Enabled = False
        ' The read is only requested here; its result arrives later through the ReadOverEventLog
        ' event.
        Common.ComCmd.ReadEventLog = True
        Common.ComCmd.ReadWhichLog = True
        Common.ProgressBar.Visible = True
        Common.ProgressBar.Value = 10
    End Sub

    Public Sub ReadLog()
        Button1.Enabled = True
        ' The row count comes from the shared record array; with no records the caption is reset
        ' but rows already in the grid are left as they are.
        Dim N As Integer = Define_HPM6_PPU.EventRecord.GetLength(0)
        If N <= 0 Then
            GroupBox18.Text = strName
            Return
        End If
        DataGridView1.RowCount = N
        DataGridView1.ColumnCount = 5
        ' For example, three records give the caption " Event Log(3)" and rows numbered 1 to 3.
        GroupBox18.Text = strName & "(" & N & ")"
        For I As Integer = 0 To N - 1
            DataGridView1(0, I).Value = I + 1
            DataGridView1(1, I).Value = Define_HPM6_PPU.EventRecord(I).EventType
            DataGridView1(2, I).Value = Define_HPM6_PPU.EventRecord(I).EventDate
            DataGridView1(3, I).Value = Define_HPM6_PPU.EventRecord(I).EventTime
            ' A missing remark becomes an empty string, so each cell holds a value when Button2
            ' calls ToString on it during export.
            DataGridView1(4, I).Value = IIf(Define_HPM6_PPU.EventRecord(I).Remark Is Nothing, "", Define_HPM6_PPU.EventRecord(I).Remark)
        Next
    End Sub

    Public Sub ClearDatagridView()
        GroupBox18.Text = strName
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button3.Click

        If MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.清除历史记录提示), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.警告)) = MsgBoxResult.Ok Then
            Common.ComCmd.ClrEventLog = True
            Common.ComCmd.ReadWhichLog = True
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button2.Click
        Dim i As Integer = 0
        ' An empty grid, or a blank serial number in the first row, means there is nothing to
        ' save.
        If DataGridView1.Rows.Count = 0 OrElse Trim(DataGridView1.Rows(0).Cells(0).Value) = "" Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.没有要保存的内容), MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Return
        End If
        Const gENG_FILTER As String = "File(.txt)|*.txt"
        Dim SaveFileDialog1 As New SaveFileDialog
        If Common.Language = Common._Language.简体中文 Then
            SaveFileDialog1.Filter = "文本文件(.txt)|*.txt"
        ElseIf Common.Language = Common._Language.简体中文 Then
            SaveFileDialog1.Filter = "文本文件(.txt)|*.txt"
        Else
            SaveFileDialog1.Filter = gENG_FILTER
        End If
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Dim FilePathName As String
        FilePathName = SaveFileDialog1.FileName
        ' FreeFile supplies an unused file number, and Output mode creates the file or overwrites
        ' it.
        Dim DataFile As Integer = FreeFile()
        FileOpen(DataFile, FilePathName, OpenMode.Output)
        For i = 0 To DataGridView1.Columns.Count - 1
            Dim tStr As String = DataGridView1.Columns(i).HeaderText
            ' Num is the byte length in the system default encoding, so padding to width minus Num
            ' plus Len makes the byte width equal the column width. For example, "序号" under a
            ' double-byte code page has Len 2 and Num 4, so PadRight(6) gives 8 bytes.
            Dim Num As Integer = Encoding.Default.GetBytes(tStr).Length
            If i = 0 Then
                ' The column widths are 8 for column 0, 30 for column 2 and 20 for every other
                ' column.
                Print(DataFile, (DataGridView1.Columns(i).HeaderText).PadRight(8 - Num + Len(tStr)))
            ElseIf i = 2 Then
                Print(DataFile, (DataGridView1.Columns(i).HeaderText).PadRight(30 - Num + Len(tStr)))
            Else
                Print(DataFile, (DataGridView1.Columns(i).HeaderText).PadRight(20 - Num + Len(tStr)))
            End If
        Next
        ' Print adds no line break itself, so each line is ended explicitly.
        Print(DataFile, vbCrLf)

        For i = 0 To DataGridView1.Rows.Count - 1
            For j As Integer = 0 To DataGridView1.Columns.Count - 1
                Dim tStr As String = DataGridView1.Item(j, i).Value.ToString
                Dim Num As Integer = Encoding.Default.GetBytes(tStr).Length
                If j = 0 Then
                    ' Num was measured before the two-space prefix, so subtracting 2 keeps the
                    ' width at 8. For example, "12" has Num 2, becomes "  12" with Len 4, and
                    ' PadRight(8-2+4-2) pads it to 8.
                    tStr = "  " & tStr
                    Print(DataFile, (tStr).PadRight(8 - Num + Len(tStr) - 2))
                ElseIf j = 2 Then
                    Print(DataFile, (tStr).PadRight(30 - Num + Len(tStr)))
                Else
                    Print(DataFile, (tStr).PadRight(20 - Num + Len(tStr)))
                End If
            Next
            Print(DataFile, vbCrLf)
        Next
        FileClose(DataFile)
        MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.保存历史记录成功), MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' The panel is enabled when UsbConn is 1 or 3, or when MainConn is set.
        If Common.UsbConn = 1 Or Common.MainConn Or Common.UsbConn = 3 Then
            Me.Panel1.Enabled = True
        Else
            Me.Panel1.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Sets the group box caption, column headers and button labels from Common.Language. The first
    ''' branch that matches wins, and any language not matched gets English.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            GroupBox18.Text = " 事件记录"
            With DataGridView1
                .Columns(0).HeaderText = "序号"
                .Columns(1).HeaderText = "事件"
                .Columns(2).HeaderText = "日期"
                .Columns(3).HeaderText = "时间"
                .Columns(4).HeaderText = "备注"
            End With
            Button1.Text = "读记录"
            Button3.Text = "清除记录"
            Button2.Text = "导出到文本"
        ElseIf Common.Language = Common._Language.简体中文 Then
            GroupBox18.Text = " 事件記錄"
            With DataGridView1
                .Columns(0).HeaderText = "序號"
                .Columns(1).HeaderText = "事件"
                .Columns(2).HeaderText = "日期"
                .Columns(3).HeaderText = "時間"
                .Columns(4).HeaderText = "備注"
            End With
            Button1.Text = "讀記錄"
            Button3.Text = "清除記錄"
            Button2.Text = "導出到文本"
        Else
            GroupBox18.Text = " Event Log"
            With DataGridView1
                .Columns(0).HeaderText = "No."
                .Columns(1).HeaderText = "Event"
                .Columns(2).HeaderText = "Date"
                .Columns(3).HeaderText = "Time"
                .Columns(4).HeaderText = "Remark"
            End With
            Button1.Text = "Read Log"
            Button3.Text = "Clear"
            Button2.Text = "Export to Txt"
        End If
    End Sub
End Class
