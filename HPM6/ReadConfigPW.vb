Imports NorleNix.Common
Imports NorleNix.SharedFun

Partial Public Class ReadConfigPW
    ''' <summary>
    ''' Tracks whether the password is currently revealed; PictureBox1_Click flips it and picks the
    ''' eye icon and mask character from it.
    ''' </summary>
    Dim isOpen As Boolean = False
    ''' <summary>
    ''' Checks the typed password against the stored password for the role chosen in ComboBox1, then
    ''' requires the InYZM dialog to return OK before the role takes effect; the caller learns the
    ''' outcome from DialogResult.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim ji As InYZM
        ' Empty input, or input longer than five characters, can never equal a five-character
        ' stored password, so it is rejected early and still counts toward the lockout.
        If PasswordTextBox.Text.Length = 0 Or PasswordTextBox.Text.Length > 5 Then
            RemainingAdd1()
            MsgBox(Common_HPM6.Info(ParaSet_HPM6.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Common_HPM6.Info(ParaSet_HPM6.info_Text.提示))
            PasswordTextBox.Focus()
            PasswordTextBox.SelectAll()
            Exit Sub
        End If
        ' Input is left-padded with zeros to five characters, so "12" is compared as "00012"; each
        ' password only matches together with its own ComboBox1 index.
        If (Define_HPM6.OperatorPwd = PasswordTextBox.Text.PadLeft(5, "0"c)) And ComboBox1.SelectedIndex = 0 Then
            ' A match resets the failure counter and stamps LostOperateTime before InYZM is shown,
            ' so cancelling InYZM afterwards does not bring the count back.
            UserQX = 1
            RemainingTimesLocked = 0
            LostOperateTime = DateTime.Now
        ElseIf (Define_HPM6.TechnicianPwd = PasswordTextBox.Text.PadLeft(5, "0"c)) And ComboBox1.SelectedIndex = 1 Then
            UserQX = 2
            RemainingTimesLocked = 0
            LostOperateTime = DateTime.Now
        ElseIf (Define_HPM6.ModPassword = PasswordTextBox.Text.PadLeft(5, "0"c)) And ComboBox1.SelectedIndex = 2 Then '缺省密码 - User
            UserQX = 9
            RemainingTimesLocked = 0
            LostOperateTime = DateTime.Now
        Else
            RemainingAdd1()
            MsgBox(Common_HPM6.Info(ParaSet_HPM6.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Common_HPM6.Info(ParaSet_HPM6.info_Text.提示))
            PasswordTextBox.Focus()
            PasswordTextBox.SelectAll()
            Exit Sub
        End If
        ji = New InYZM
        ' The padded password is stored and the limit display refreshed only after InYZM returns
        ' OK; any other result closes this dialog with No.
        If ji.ShowDialog() = DialogResult.OK Then
            Define_HPM6.InputPassword = PasswordTextBox.Text.PadLeft(5, "0"c)
            ChangeLimitDisplay()
            ComCmd.DialogShow = False
            ' The caller sees OK only when UserQX is still nonzero after the display refresh.
            If UserQX = 0 Then
                Me.DialogResult = System.Windows.Forms.DialogResult.No
                Me.Close()
            Else
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.No
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Clears the DialogShow flag set in Load, as the successful OK path does.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ComCmd.DialogShow = False
        Me.Close()
    End Sub

    Private Sub InPW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        PasswordTextBox.Text = ""
        ' The item order must match the indexes 0, 1 and 2 tested in OK_Click; index 2 is
        ' preselected.
        Common_HPM6.AddComboItem(ComboBox1, ParaSet_HPM6.User_C, ParaSet_HPM6.User_TW, ParaSet_HPM6.User_E)
        ComboBox1.SelectedIndex = 2
        ' Stays set while the dialog is open; OK and Cancel clear it again.
        ComCmd.DialogShow = True
    End Sub
    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls back to English.
        If Language = _Language.简体中文 Then
            PasswordLabel.Text = "输入密码"
            UsernameLabel.Text = "选择用户"
            OK.Text = "确定(&O)"
            Cancel.Text = "取消(&C)"
            Text = "输入密码"
        ElseIf Language = _Language.繁体中文 Then
            PasswordLabel.Text = "輸入密碼"
            UsernameLabel.Text = "選擇用戶"
            OK.Text = "確定(&O)"
            Cancel.Text = "取消(&C)"
            Text = "輸入密碼"
        Else
            PasswordLabel.Text = "Input Password"
            UsernameLabel.Text = "Select Username"
            OK.Text = "Ok(&O)"
            Cancel.Text = "Cancel(&C)"
            Text = "Input Password"
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If isOpen Then
            isOpen = False
            PictureBox1.Image = My.Resources.闭眼
            PasswordTextBox.PasswordChar = "*"c
        Else
            isOpen = True
            PictureBox1.Image = My.Resources.睁眼
            PasswordTextBox.PasswordChar = ""
        End If
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' An alpha of 10 gives only a faint tint as hover feedback; MouseLeave restores the text
        ' box colour so the icon blends in again.
        PictureBox1.BackColor = Color.FromArgb(10, 249, 207, 148)
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackColor = PasswordTextBox.BackColor
    End Sub
    ''' <summary>
    ''' Counts one failed attempt in the shared RemainingTimesLocked, which a successful match
    ''' resets. On the sixth consecutive failure, after five earlier wrong entries, it records
    ''' LockOperateTime, shows the lock message and closes the dialog.
    ''' </summary>
    Private Sub RemainingAdd1()
        RemainingTimesLocked = RemainingTimesLocked + 1
        If RemainingTimesLocked >= 6 Then
            LockOperateTime = DateTime.Now
            MsgBox(Common_HPM6.Info(ParaSet_HPM6.info_Text.密码锁定), MsgBoxStyle.Information, Common_HPM6.Info(ParaSet_HPM6.info_Text.提示))
            Me.Close()
            Exit Sub
        End If
    End Sub
End Class
