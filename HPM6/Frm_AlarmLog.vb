''' <summary>
''' The page of the controller's logs: the alarm log or the event log (ComCmd.ReadWhichLog), read
''' with Button1 and cleared with Button2 through the work cycle.
''' </summary>
Public Class Frm_AlarmLog
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioAlarm As New RadioButton
    Friend WithEvents RadioEvent As New RadioButton
    Friend WithEvents Button1 As New Button
    Friend WithEvents Button2 As New Button
    Friend WithEvents ListView1 As New ListView

    Public Sub New()
        Me.ClientSize = New Size(640, 420)
        RadioAlarm.SetBounds(12, 12, 120, 24)
        ' The alarm log is selected at start, so Read or Clear without touching the radios sends
        ' ReadWhichLog as False.
        RadioAlarm.Checked = True
        RadioEvent.SetBounds(140, 12, 120, 24)
        Button1.SetBounds(400, 10, 100, 26)
        Button2.SetBounds(510, 10, 100, 26)
        ListView1.SetBounds(12, 46, 616, 362)
        ListView1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ListView1.View = View.Details
        ListView1.FullRowSelect = True
        ' Column 0 holds the 1-based row number. The other headers stay blank until Load fills
        ' them in the current language.
        ListView1.Columns.Add("#", 40)
        ListView1.Columns.Add("", 300)
        ListView1.Columns.Add("", 120)
        ListView1.Columns.Add("", 100)
        Controls.AddRange(New Control() {RadioAlarm, RadioEvent, Button1, Button2, ListView1})
        ' Both events call ShowRecords to redraw from EventRecord. FormClosed removes the same two
        ' handlers; without that, the event sources would keep calling ShowRecords on a closed
        ' form.
        AddHandler Common_HPM6.ReadOverEvent, AddressOf ShowRecords
        AddHandler Common_HPM6.Clear_Event, AddressOf ShowRecords
    End Sub

    Private Sub Frm_AlarmLog_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = GetLanString(0, {"历史记录"}, {"歷史記錄"}, {"Logs"})
        RadioAlarm.Text = GetLanString(0, {"报警记录"}, {"報警記錄"}, {"Alarm log"})
        RadioEvent.Text = GetLanString(0, {"事件记录"}, {"事件記錄"}, {"Event log"})
        Button1.Text = GetLanString(0, {"读取"}, {"讀取"}, {"Read"})
        Button2.Text = GetLanString(0, {"清除"}, {"清除"}, {"Clear"})
        ListView1.Columns(1).Text = GetLanString(0, {"事件"}, {"事件"}, {"Event"})
        ListView1.Columns(2).Text = GetLanString(0, {"日期"}, {"日期"}, {"Date"})
        ListView1.Columns(3).Text = GetLanString(0, {"时间"}, {"時間"}, {"Time"})
        ' The list starts from whatever EventRecord already holds from an earlier read.
        ShowRecords()
    End Sub

    Private Sub Frm_AlarmLog_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler Common_HPM6.ReadOverEvent, AddressOf ShowRecords
        RemoveHandler Common_HPM6.Clear_Event, AddressOf ShowRecords
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' The click only sets request flags and returns at once, and the list changes when
        ' ReadOverEvent calls ShowRecords. ReadWhichLog is False for the alarm log and True for
        ' the event log.
        NorleNix.Common.ComCmd.ReadWhichLog = RadioEvent.Checked
        NorleNix.Common.ComCmd.ReadEventLog = True
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' Anything but OK in the confirmation returns before either flag is set.
        If MsgBox(Info(info_Text.确定删除吗), MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Info(info_Text.提示)) <> MsgBoxResult.Ok Then Exit Sub
        NorleNix.Common.ComCmd.ReadWhichLog = RadioEvent.Checked
        NorleNix.Common.ComCmd.ClrEventLog = True
    End Sub

    ''' <summary>Shows EventRecord, one row a record.</summary>
    Public Sub ShowRecords()
        ' Clearing before the Nothing check means a Nothing EventRecord leaves an empty list
        ' rather than stale rows. EventItem and Remark are not shown.
        ListView1.Items.Clear()
        If EventRecord Is Nothing Then Exit Sub
        For i As Integer = 0 To EventRecord.Length - 1
            Dim it As New ListViewItem(CStr(i + 1))
            it.SubItems.Add(EventRecord(i).EventType)
            it.SubItems.Add(EventRecord(i).EventDate)
            it.SubItems.Add(EventRecord(i).EventTime)
            ListView1.Items.Add(it)
        Next
    End Sub
End Class
