' Password dialog that raises the shared permission level. The typed text is left-padded with
' zeros to five characters and matched against the operator, technician and engineer passwords, in
' that order. A match sets UserQX to 1, 2 or 9, stores the padded text in InputPassword and
' refreshes the limit display. Each failure goes through RemainingAdd1, which keeps a failure
' count in NorleNix.Common that persists across openings of the dialog. The load handler reads
' that count with LockOperateTime to refuse or unlock, and Linguister picks captions by the shared
' language setting.
Imports HPM6_PPU.Common_HPM6_PPU.Common_HPM6_PPU
Imports HPM6_PPU.Define_HPM6_PPU

Public Class InPW2
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Empty input, or more than five characters, is rejected before any comparison, because
        ' padding only widens text to five characters and cannot shorten longer input. These
        ' rejections count as failures too.
        If ((Me.PasswordTextBox.Text.Length = 0) Or (Me.PasswordTextBox.Text.Length > 5)) Then
            Call RemainingAdd1()
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.密码错误或无权操作), 64, Info(ParaSet_HPM6_PPU.info_Text.提示))
            Me.PasswordTextBox.Focus()
            Me.PasswordTextBox.SelectAll()
            Exit Sub
        End If
        ' Padding makes leading zeros optional: typing 123 becomes 00123 and matches a stored
        ' 00123, just as typing 00123 does. The checks run in order, so if two roles share one
        ' password the lower role wins.
        If (OperatorPwd = Me.PasswordTextBox.Text.PadLeft(5, "0")) Then
            NorleNix.Common.UserQX = 1
            NorleNix.Common.RemainingTimesLocked = 0 '密码输入正确，将允许操作次数变0
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ElseIf (TechnicianPwd = Me.PasswordTextBox.Text.PadLeft(5, "0")) Then
            NorleNix.Common.UserQX = 2
            NorleNix.Common.RemainingTimesLocked = 0 '密码输入正确，将允许操作次数变0
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ElseIf (ModPassword = Me.PasswordTextBox.Text.PadLeft(5, "0")) Then
            NorleNix.Common.UserQX = 9
            NorleNix.Common.RemainingTimesLocked = 0 '密码输入正确，将允许操作次数变0
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            ' A wrong but well-formed password is counted the same way as a rejected length.
            Call RemainingAdd1()
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.密码错误或无权操作), 64, Info(ParaSet_HPM6_PPU.info_Text.提示))
            Me.PasswordTextBox.Focus()
            Me.PasswordTextBox.SelectAll()
            Exit Sub
        End If
        ' Only reached on a match. The padded form is kept, so anything later comparing against
        ' InputPassword sees 00123 rather than 123.
        InputPassword = Me.PasswordTextBox.Text.PadLeft(5, "0")
        Call NorleNix.SharedFun.ChangeLimitDisplay()
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub InPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before any new login, so the identity caption reflects the role held when the
        ' dialog opens.
        Call Linguister()
        Me.PasswordTextBox.Text = ""
        Me.PasswordTextBox.Focus()

        ' A lock lasts 20 seconds from LockOperateTime. Reopening within that window closes the
        ' dialog at once. Opening after a lock has run out clears the failure count; failures
        ' that have not yet reached a lock carry over to the next opening.
        If ((NorleNix.Common.RemainingTimesLocked >= 5) And (DateTime.Now.Subtract(NorleNix.Common.LockOperateTime).TotalSeconds < 20)) Then
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.密码锁定), 64, Info(ParaSet_HPM6_PPU.info_Text.提示)) '密码锁定，按确定后退出！
            Me.Close()
        ElseIf (NorleNix.Common.RemainingTimesLocked >= 6) Then
            NorleNix.Common.RemainingTimesLocked = 0  '解锁
        End If

    End Sub

    Private Sub Linguister()
        If (NorleNix.Common.Language = NorleNix.Common._Language.简体中文) Then
            Me.PasswordLabel.Text = "输入密码"
            Me.OK.Text = "确定(&O)"
            Me.Cancel.Text = "取消(&C)"
            Me.Text = "输入密码"
            ' Shows the current role: 9 and 2 have their own captions, and 1 or any other value
            ' falls to the operator caption.
            Select Case NorleNix.Common.UserQX
                Case 9
                    Me.UsernameLabel.Text = "当前身份为：工程师"
                Case 2
                    Me.UsernameLabel.Text = "当前身份为：技术员"
                Case Else
                    Me.UsernameLabel.Text = "当前身份为：操作员"
            End Select
        ElseIf (NorleNix.Common.Language = NorleNix.Common._Language.繁体中文) Then
            Me.PasswordLabel.Text = "輸入密碼"
            Me.OK.Text = "確定(&O)"
            Me.Cancel.Text = "取消(&C)"
            Me.Text = "輸入密碼"
            Select Case NorleNix.Common.UserQX
                Case 9
                    Me.UsernameLabel.Text = "當前身份為：工程師"
                Case 2
                    Me.UsernameLabel.Text = "當前身份為：技術員"
                Case Else
                    Me.UsernameLabel.Text = "當前身份為：操作員"
            End Select
        Else
            Me.PasswordLabel.Text = "Input Password"
            Me.OK.Text = "Ok(&O)"
            Me.Cancel.Text = "Cancel(&C)"
            Me.Text = "Input Password"
            Select Case NorleNix.Common.UserQX
                Case 9
                    Me.UsernameLabel.Text = "Engineer"
                Case 2
                    Me.UsernameLabel.Text = "Technician"
                Case Else
                    Me.UsernameLabel.Text = "Operator"
            End Select
        End If
    End Sub

    Private Sub RemainingAdd1()

        ' The count lives in shared state, so it accumulates across openings of the dialog until a
        ' correct password or an expired lock resets it. Starting from 0, the sixth straight
        ' failure brings it to 6, stamps LockOperateTime and closes the dialog.
        NorleNix.Common.RemainingTimesLocked = NorleNix.Common.RemainingTimesLocked + 1
        If NorleNix.Common.RemainingTimesLocked >= 6 Then
            NorleNix.Common.LockOperateTime = DateTime.Now
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.密码锁定), 64, Info(ParaSet_HPM6_PPU.info_Text.提示)) '密码锁定，按确定后退出！
            Me.Close()
        End If
    End Sub

End Class
