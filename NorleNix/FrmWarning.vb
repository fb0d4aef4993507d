''' <summary>
''' 报警提示窗体：Common.AlarmType 有报警时由主窗体显示，报警解除后自行隐藏。
''' 用户关闭时只隐藏，窗体留给主窗体再次显示。
''' </summary>
''' <remarks></remarks>
Public Class FrmWarning

    ''' <summary>
    ''' Each show or hide records this instance and its visibility in Common, and runs the timer
    ''' only while the form is visible.
    ''' </summary>
    Private Sub FrmWarning_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Common.warnFrm = Me
        Common.warnFrmShow = Me.Visible
        Timer1.Enabled = Me.Visible
        If Me.Visible Then ShowAlarm()
    End Sub

    Private Sub FrmWarning_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close by the user becomes a hide, so other close reasons still close the form.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Hiding here raises VisibleChanged, which also stops the timer.
        If Common.AlarmType = Common._AlarmType.无报警 Then
            Me.Hide()
        Else
            ShowAlarm()
        End If
    End Sub

    ''' <summary>
    ''' 按当前语言显示报警类型
    ''' </summary>
    Private Sub ShowAlarm()
        ' The value indexes the arrays below, so their order must follow _AlarmType: for example,
        ' 閉鎖 is 4.
        Dim index As Integer = Common.AlarmType
        Select Case Common.Language
            Case Common._Language.简体中文
                Me.Text = "警告"
                ' The enum member names are the Chinese captions themselves.
                Label1.Text = Common.AlarmType.ToString()
            Case Common._Language.繁体中文
                Me.Text = "警告"
                Label1.Text = {"跳閘停機報警", "跳閘報警", "安全跳閘停機報警", "安全跳閘報警", "閉鎖", "警告", "指示", "無報警"}(index)
            Case Else
                Me.Text = "Warning"
                Label1.Text = {"Trip and stop alarm", "Trip alarm", "Safety trip and stop alarm", "Safety trip alarm", "Block", "Warning", "Indication", "No alarm"}(index)
        End Select
    End Sub

End Class
